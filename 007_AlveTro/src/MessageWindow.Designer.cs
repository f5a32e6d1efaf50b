namespace AlveTro
{
    partial class MessageWindow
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
            this.lblInstallert = new System.Windows.Forms.Label();
            this.lblSiste = new System.Windows.Forms.Label();
            this.lblStatus = new System.Windows.Forms.Label();
            this.btnLastNed = new System.Windows.Forms.Button();
            this.btnLukk = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // lblInstallert
            // 
            this.lblInstallert.AutoSize = true;
            this.lblInstallert.Location = new System.Drawing.Point(12, 12);
            this.lblInstallert.Name = "lblInstallert";
            this.lblInstallert.Size = new System.Drawing.Size(100, 13);
            this.lblInstallert.TabIndex = 0;
            this.lblInstallert.Text = "Installert versjon:";
            // 
            // lblSiste
            // 
            this.lblSiste.AutoSize = true;
            this.lblSiste.Location = new System.Drawing.Point(12, 34);
            this.lblSiste.Name = "lblSiste";
            this.lblSiste.Size = new System.Drawing.Size(100, 13);
            this.lblSiste.TabIndex = 1;
            this.lblSiste.Text = "Siste versjon:";
            // 
            // lblStatus
            // 
            this.lblStatus.Location = new System.Drawing.Point(12, 60);
            this.lblStatus.Name = "lblStatus";
            this.lblStatus.Size = new System.Drawing.Size(390, 40);
            this.lblStatus.TabIndex = 2;
            // 
            // btnLastNed
            // 
            this.btnLastNed.Location = new System.Drawing.Point(246, 108);
            this.btnLastNed.Name = "btnLastNed";
            this.btnLastNed.Size = new System.Drawing.Size(75, 23);
            this.btnLastNed.TabIndex = 3;
            this.btnLastNed.Text = "Last ned";
            this.btnLastNed.Click += new System.EventHandler(this.btnLastNed_Click);
            // 
            // btnLukk
            // 
            this.btnLukk.Location = new System.Drawing.Point(327, 108);
            this.btnLukk.Name = "btnLukk";
            this.btnLukk.Size = new System.Drawing.Size(75, 23);
            this.btnLukk.TabIndex = 4;
            this.btnLukk.Text = "Lukk";
            this.btnLukk.Click += new System.EventHandler(this.btnLukk_Click);
            // 
            // MessageWindow
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(414, 143);
            this.Controls.Add(this.lblInstallert);
            this.Controls.Add(this.lblSiste);
            this.Controls.Add(this.lblStatus);
            this.Controls.Add(this.btnLastNed);
            this.Controls.Add(this.btnLukk);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "MessageWindow";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "AlraVio Terapeut - siste versjon";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private System.Windows.Forms.Label lblInstallert;
        private System.Windows.Forms.Label lblSiste;
        private System.Windows.Forms.Label lblStatus;
        private System.Windows.Forms.Button btnLastNed;
        private System.Windows.Forms.Button btnLukk;
    }
}
