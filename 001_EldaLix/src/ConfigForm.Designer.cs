namespace EldaLix
{
    partial class ConfigForm
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.labelAccess = new System.Windows.Forms.Label();
            this.listBoxAccess = new System.Windows.Forms.ListBox();
            this.textBoxAccess = new System.Windows.Forms.TextBox();
            this.buttonBla = new System.Windows.Forms.Button();
            this.buttonStart = new System.Windows.Forms.Button();
            this.buttonAvbryt = new System.Windows.Forms.Button();
            this.openFileDialogAccess = new System.Windows.Forms.OpenFileDialog();
            this.labelDataFil = new System.Windows.Forms.Label();
            this.textBoxDataFil = new System.Windows.Forms.TextBox();
            this.buttonBlaDataFil = new System.Windows.Forms.Button();
            this.openFileDialogDataFil = new System.Windows.Forms.OpenFileDialog();
            this.SuspendLayout();
            // 
            // labelAccess
            // 
            this.labelAccess.AutoSize = true;
            this.labelAccess.Location = new System.Drawing.Point(12, 12);
            this.labelAccess.Name = "labelAccess";
            this.labelAccess.Text = "Access-program:";
            // 
            // listBoxAccess
            // 
            this.listBoxAccess.Location = new System.Drawing.Point(12, 32);
            this.listBoxAccess.Name = "listBoxAccess";
            this.listBoxAccess.Size = new System.Drawing.Size(460, 82);
            this.listBoxAccess.SelectedIndexChanged += new System.EventHandler(this.listBoxAccess_SelectedIndexChanged);
            // 
            // textBoxAccess
            // 
            this.textBoxAccess.Location = new System.Drawing.Point(12, 124);
            this.textBoxAccess.Name = "textBoxAccess";
            this.textBoxAccess.Size = new System.Drawing.Size(354, 20);
            // 
            // buttonBla
            // 
            this.buttonBla.Location = new System.Drawing.Point(372, 122);
            this.buttonBla.Name = "buttonBla";
            this.buttonBla.Size = new System.Drawing.Size(100, 23);
            this.buttonBla.Text = "Bla gjennom...";
            this.buttonBla.Click += new System.EventHandler(this.buttonBla_Click);
            // 
            // labelDataFil
            // 
            this.labelDataFil.AutoSize = true;
            this.labelDataFil.Location = new System.Drawing.Point(12, 156);
            this.labelDataFil.Name = "labelDataFil";
            this.labelDataFil.Text = "Datafil:";
            // 
            // textBoxDataFil
            // 
            this.textBoxDataFil.Location = new System.Drawing.Point(12, 176);
            this.textBoxDataFil.Name = "textBoxDataFil";
            this.textBoxDataFil.Size = new System.Drawing.Size(354, 20);
            // 
            // buttonBlaDataFil
            // 
            this.buttonBlaDataFil.Location = new System.Drawing.Point(372, 174);
            this.buttonBlaDataFil.Name = "buttonBlaDataFil";
            this.buttonBlaDataFil.Size = new System.Drawing.Size(100, 23);
            this.buttonBlaDataFil.Text = "Bla gjennom...";
            this.buttonBlaDataFil.Click += new System.EventHandler(this.buttonBlaDataFil_Click);
            // 
            // openFileDialogDataFil
            // 
            this.openFileDialogDataFil.Filter = "Access-databaser (*.mdb)|*.mdb";
            // 
            // buttonStart
            // 
            this.buttonStart.Location = new System.Drawing.Point(266, 212);
            this.buttonStart.Name = "buttonStart";
            this.buttonStart.Size = new System.Drawing.Size(100, 23);
            this.buttonStart.Text = "Lagre og start";
            this.buttonStart.Click += new System.EventHandler(this.buttonStart_Click);
            // 
            // buttonAvbryt
            // 
            this.buttonAvbryt.Location = new System.Drawing.Point(372, 212);
            this.buttonAvbryt.Name = "buttonAvbryt";
            this.buttonAvbryt.Size = new System.Drawing.Size(100, 23);
            this.buttonAvbryt.Text = "Avbryt";
            this.buttonAvbryt.Click += new System.EventHandler(this.buttonAvbryt_Click);
            // 
            // openFileDialogAccess
            // 
            this.openFileDialogAccess.FileName = "MSACCESS.EXE";
            this.openFileDialogAccess.Filter = "Access (MSACCESS.EXE)|MSACCESS.EXE|Programmer (*.exe)|*.exe";
            // 
            // ConfigForm
            // 
            this.AcceptButton = this.buttonStart;
            this.CancelButton = this.buttonAvbryt;
            this.ClientSize = new System.Drawing.Size(484, 247);
            this.Controls.Add(this.labelAccess);
            this.Controls.Add(this.listBoxAccess);
            this.Controls.Add(this.textBoxAccess);
            this.Controls.Add(this.buttonBla);
            this.Controls.Add(this.labelDataFil);
            this.Controls.Add(this.textBoxDataFil);
            this.Controls.Add(this.buttonBlaDataFil);
            this.Controls.Add(this.buttonStart);
            this.Controls.Add(this.buttonAvbryt);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.Name = "ConfigForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "AlraVio Terapeut - innstillinger";
            this.Load += new System.EventHandler(this.ConfigForm_Load);
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private System.Windows.Forms.Label labelAccess;
        private System.Windows.Forms.ListBox listBoxAccess;
        private System.Windows.Forms.TextBox textBoxAccess;
        private System.Windows.Forms.Button buttonBla;
        private System.Windows.Forms.Button buttonStart;
        private System.Windows.Forms.Button buttonAvbryt;
        private System.Windows.Forms.OpenFileDialog openFileDialogAccess;
        private System.Windows.Forms.Label labelDataFil;
        private System.Windows.Forms.TextBox textBoxDataFil;
        private System.Windows.Forms.Button buttonBlaDataFil;
        private System.Windows.Forms.OpenFileDialog openFileDialogDataFil;
    }
}
