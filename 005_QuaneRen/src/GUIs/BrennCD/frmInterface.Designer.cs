namespace QuaneRen.GUIs.BrennCD
{
    partial class frmInterface
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.LabelStasjonFunnet = new System.Windows.Forms.Label();
            this.LabelMelding = new System.Windows.Forms.Label();
            this.lblVersjon = new System.Windows.Forms.Label();
            this.LabelCDstasjon = new System.Windows.Forms.Label();
            this.lblFramework = new System.Windows.Forms.Label();
            this.ButtonEject = new System.Windows.Forms.Button();
            this.ButtonBurn = new System.Windows.Forms.Button();
            this.ButtonClose = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // LabelStasjonFunnet
            // 
            this.LabelStasjonFunnet.AutoSize = true;
            this.LabelStasjonFunnet.Location = new System.Drawing.Point(12, 20);
            this.LabelStasjonFunnet.Name = "LabelStasjonFunnet";
            this.LabelStasjonFunnet.Size = new System.Drawing.Size(94, 13);
            this.LabelStasjonFunnet.TabIndex = 0;
            this.LabelStasjonFunnet.Text = "CD stasjon funnet:";
            // 
            // LabelMelding
            // 
            this.LabelMelding.AutoSize = true;
            this.LabelMelding.Location = new System.Drawing.Point(12, 45);
            this.LabelMelding.Name = "LabelMelding";
            this.LabelMelding.Size = new System.Drawing.Size(35, 13);
            this.LabelMelding.TabIndex = 1;
            this.LabelMelding.Text = "label2";
            // 
            // lblVersjon
            // 
            this.lblVersjon.AutoSize = true;
            this.lblVersjon.Location = new System.Drawing.Point(12, 102);
            this.lblVersjon.Name = "lblVersjon";
            this.lblVersjon.Size = new System.Drawing.Size(42, 13);
            this.lblVersjon.TabIndex = 2;
            this.lblVersjon.Text = "Versjon";
            // 
            // LabelCDstasjon
            // 
            this.LabelCDstasjon.AutoSize = true;
            this.LabelCDstasjon.Location = new System.Drawing.Point(145, 20);
            this.LabelCDstasjon.Name = "LabelCDstasjon";
            this.LabelCDstasjon.Size = new System.Drawing.Size(22, 13);
            this.LabelCDstasjon.TabIndex = 3;
            this.LabelCDstasjon.Text = "C:\\";
            // 
            // lblFramework
            // 
            this.lblFramework.AutoSize = true;
            this.lblFramework.Location = new System.Drawing.Point(145, 102);
            this.lblFramework.Name = "lblFramework";
            this.lblFramework.Size = new System.Drawing.Size(59, 13);
            this.lblFramework.TabIndex = 4;
            this.lblFramework.Text = "Framework";
            // 
            // ButtonEject
            // 
            this.ButtonEject.Location = new System.Drawing.Point(383, 15);
            this.ButtonEject.Name = "ButtonEject";
            this.ButtonEject.Size = new System.Drawing.Size(75, 23);
            this.ButtonEject.TabIndex = 5;
            this.ButtonEject.Text = "Løs ut";
            this.ButtonEject.UseVisualStyleBackColor = true;
            this.ButtonEject.Click += new System.EventHandler(ButtonEject_Click);
            // 
            // ButtonBurn
            // 
            this.ButtonBurn.Location = new System.Drawing.Point(383, 45);
            this.ButtonBurn.Name = "ButtonBurn";
            this.ButtonBurn.Size = new System.Drawing.Size(75, 23);
            this.ButtonBurn.TabIndex = 6;
            this.ButtonBurn.Text = "Brenn CD";
            this.ButtonBurn.UseVisualStyleBackColor = true;
            this.ButtonBurn.Click += new System.EventHandler(ButtonBurn_Click);
            // 
            // ButtonClose
            // 
            this.ButtonClose.Location = new System.Drawing.Point(383, 75);
            this.ButtonClose.Name = "ButtonClose";
            this.ButtonClose.Size = new System.Drawing.Size(75, 23);
            this.ButtonClose.TabIndex = 7;
            this.ButtonClose.Text = "Lukk";
            this.ButtonClose.UseVisualStyleBackColor = true;
            this.ButtonClose.Click += new System.EventHandler(ButtonClose_Click);
            // 
            // frmInterface
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(470, 131);
            this.Controls.Add(this.ButtonClose);
            this.Controls.Add(this.ButtonBurn);
            this.Controls.Add(this.ButtonEject);
            this.Controls.Add(this.lblFramework);
            this.Controls.Add(this.LabelCDstasjon);
            this.Controls.Add(this.lblVersjon);
            this.Controls.Add(this.LabelMelding);
            this.Controls.Add(this.LabelStasjonFunnet);
            this.Name = "frmInterface";
            this.Text = "Brenn oppgjørsfil til CD";
            this.Load += new System.EventHandler(this.frmInterface_Load);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.Label LabelStasjonFunnet;
        private System.Windows.Forms.Label LabelMelding;
        private System.Windows.Forms.Label lblVersjon;
        private System.Windows.Forms.Label LabelCDstasjon;
        private System.Windows.Forms.Label lblFramework;
        private System.Windows.Forms.Button ButtonEject;
        private System.Windows.Forms.Button ButtonBurn;
        private System.Windows.Forms.Button ButtonClose;
    }
}
