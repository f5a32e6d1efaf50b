namespace AlveTro
{
    partial class Configuration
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
            this.chkSjekk = new System.Windows.Forms.CheckBox();
            this.lblIntervall = new System.Windows.Forms.Label();
            this.numIntervall = new System.Windows.Forms.NumericUpDown();
            this.chkStartMedWindows = new System.Windows.Forms.CheckBox();
            this.btnLagre = new System.Windows.Forms.Button();
            this.btnAvbryt = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.numIntervall)).BeginInit();
            this.SuspendLayout();
            // 
            // chkSjekk
            // 
            this.chkSjekk.AutoSize = true;
            this.chkSjekk.Location = new System.Drawing.Point(12, 12);
            this.chkSjekk.Name = "chkSjekk";
            this.chkSjekk.Size = new System.Drawing.Size(200, 17);
            this.chkSjekk.TabIndex = 0;
            this.chkSjekk.Text = "Se etter nye versjoner";
            // 
            // lblIntervall
            // 
            this.lblIntervall.AutoSize = true;
            this.lblIntervall.Location = new System.Drawing.Point(12, 42);
            this.lblIntervall.Name = "lblIntervall";
            this.lblIntervall.Size = new System.Drawing.Size(110, 13);
            this.lblIntervall.TabIndex = 1;
            this.lblIntervall.Text = "Intervall (sekunder)";
            // 
            // numIntervall
            // 
            this.numIntervall.Location = new System.Drawing.Point(150, 40);
            this.numIntervall.Maximum = new decimal(new int[] { 86400, 0, 0, 0 });
            this.numIntervall.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            this.numIntervall.Name = "numIntervall";
            this.numIntervall.Size = new System.Drawing.Size(80, 20);
            this.numIntervall.TabIndex = 2;
            this.numIntervall.Value = new decimal(new int[] { 2700, 0, 0, 0 });
            // 
            // chkStartMedWindows
            // 
            this.chkStartMedWindows.AutoSize = true;
            this.chkStartMedWindows.Location = new System.Drawing.Point(12, 72);
            this.chkStartMedWindows.Name = "chkStartMedWindows";
            this.chkStartMedWindows.Size = new System.Drawing.Size(200, 17);
            this.chkStartMedWindows.TabIndex = 3;
            this.chkStartMedWindows.Text = "Start med Windows";
            // 
            // btnLagre
            // 
            this.btnLagre.Location = new System.Drawing.Point(74, 104);
            this.btnLagre.Name = "btnLagre";
            this.btnLagre.Size = new System.Drawing.Size(75, 23);
            this.btnLagre.TabIndex = 4;
            this.btnLagre.Text = "Lagre";
            this.btnLagre.Click += new System.EventHandler(this.btnLagre_Click);
            // 
            // btnAvbryt
            // 
            this.btnAvbryt.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.btnAvbryt.Location = new System.Drawing.Point(155, 104);
            this.btnAvbryt.Name = "btnAvbryt";
            this.btnAvbryt.Size = new System.Drawing.Size(75, 23);
            this.btnAvbryt.TabIndex = 5;
            this.btnAvbryt.Text = "Avbryt";
            // 
            // Configuration
            // 
            this.AcceptButton = this.btnLagre;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.btnAvbryt;
            this.ClientSize = new System.Drawing.Size(244, 139);
            this.Controls.Add(this.chkSjekk);
            this.Controls.Add(this.lblIntervall);
            this.Controls.Add(this.numIntervall);
            this.Controls.Add(this.chkStartMedWindows);
            this.Controls.Add(this.btnLagre);
            this.Controls.Add(this.btnAvbryt);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "Configuration";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "AlraVio - Innstillinger";
            ((System.ComponentModel.ISupportInitialize)(this.numIntervall)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private System.Windows.Forms.CheckBox chkSjekk;
        private System.Windows.Forms.Label lblIntervall;
        private System.Windows.Forms.NumericUpDown numIntervall;
        private System.Windows.Forms.CheckBox chkStartMedWindows;
        private System.Windows.Forms.Button btnLagre;
        private System.Windows.Forms.Button btnAvbryt;
    }
}
