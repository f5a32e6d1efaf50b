Namespace GalleTia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrowseExorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BrowseExorForm))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnAvbryt = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnBlaGjennom = New System.Windows.Forms.Button()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lblVersjon = New System.Windows.Forms.Label()
        Me.chkExorLive = New System.Windows.Forms.CheckBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.chkExor3 = New System.Windows.Forms.CheckBox()
        Me.lblExorIkkeFunnet = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(426, 263)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(125, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAvbryt
        '
        Me.btnAvbryt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvbryt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAvbryt.Location = New System.Drawing.Point(426, 292)
        Me.btnAvbryt.Name = "btnAvbryt"
        Me.btnAvbryt.Size = New System.Drawing.Size(125, 23)
        Me.btnAvbryt.TabIndex = 1
        Me.btnAvbryt.Text = "Avbryt"
        Me.btnAvbryt.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(35, 265)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(145, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://exorlive.com/no/exor3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(425, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Besøk gjerne hjemmesiden til Exor Live for å laste ned en versjon av treningsprog" &
    "rammet."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Konfigurasjon av Exor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(461, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Exor 3. Lokal installasjon. Trykk på knappen ""Bla gjennom"" for å finne frem progra" &
    "mmet manuelt."
        Me.Label3.Visible = False
        '
        'btnBlaGjennom
        '
        Me.btnBlaGjennom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBlaGjennom.Location = New System.Drawing.Point(426, 187)
        Me.btnBlaGjennom.Name = "btnBlaGjennom"
        Me.btnBlaGjennom.Size = New System.Drawing.Size(125, 23)
        Me.btnBlaGjennom.TabIndex = 7
        Me.btnBlaGjennom.Text = "Bla gjennom..."
        Me.btnBlaGjennom.UseVisualStyleBackColor = True
        Me.btnBlaGjennom.Visible = False
        '
        'txtPath
        '
        Me.txtPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPath.Location = New System.Drawing.Point(38, 187)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(382, 20)
        Me.txtPath.TabIndex = 8
        Me.txtPath.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(558, 32)
        Me.Panel1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.SolsaRel.My.Resources.Resources.Computer
        Me.PictureBox1.Location = New System.Drawing.Point(526, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "exe"
        Me.OpenFileDialog1.FileName = "Exor.exe"
        Me.OpenFileDialog1.InitialDirectory = "C:\Programfiler\Exercise Organizer\"
        Me.OpenFileDialog1.Title = "Hvor ligger programmet Exor.exe?"
        '
        'lblVersjon
        '
        Me.lblVersjon.AutoSize = True
        Me.lblVersjon.Location = New System.Drawing.Point(35, 297)
        Me.lblVersjon.Name = "lblVersjon"
        Me.lblVersjon.Size = New System.Drawing.Size(42, 13)
        Me.lblVersjon.TabIndex = 10
        Me.lblVersjon.Text = "Versjon"
        '
        'chkExorLive
        '
        Me.chkExorLive.AutoSize = True
        Me.chkExorLive.Location = New System.Drawing.Point(38, 74)
        Me.chkExorLive.Name = "chkExorLive"
        Me.chkExorLive.Size = New System.Drawing.Size(219, 17)
        Me.chkExorLive.TabIndex = 11
        Me.chkExorLive.Text = "Exor Live Wrapper funnet. Bruk ExorLive"
        Me.chkExorLive.UseVisualStyleBackColor = True
        Me.chkExorLive.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(35, 225)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(168, 13)
        Me.LinkLabel2.TabIndex = 12
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "https://webwrapper.exorlive.com/"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Installer Exor Live Wrapper"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 250)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Installer Exor 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Hjemmeside ExorLive"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(35, 187)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(114, 13)
        Me.LinkLabel3.TabIndex = 15
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "http://exorlive.com/no"
        '
        'chkExor3
        '
        Me.chkExor3.AutoSize = True
        Me.chkExor3.Location = New System.Drawing.Point(38, 51)
        Me.chkExor3.Name = "chkExor3"
        Me.chkExor3.Size = New System.Drawing.Size(150, 17)
        Me.chkExor3.TabIndex = 17
        Me.chkExor3.Text = "Exor 3 funnet. Bruk Exor 3"
        Me.chkExor3.UseVisualStyleBackColor = True
        Me.chkExor3.Visible = False
        '
        'lblExorIkkeFunnet
        '
        Me.lblExorIkkeFunnet.AutoSize = True
        Me.lblExorIkkeFunnet.Location = New System.Drawing.Point(35, 58)
        Me.lblExorIkkeFunnet.Name = "lblExorIkkeFunnet"
        Me.lblExorIkkeFunnet.Size = New System.Drawing.Size(309, 13)
        Me.lblExorIkkeFunnet.TabIndex = 18
        Me.lblExorIkkeFunnet.Text = "Exor er ikke funnet ved søk i registeret. Er programmet installert?"
        Me.lblExorIkkeFunnet.Visible = False
        '
        'BrowseExorForm
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAvbryt
        Me.ClientSize = New System.Drawing.Size(558, 323)
        Me.Controls.Add(Me.lblExorIkkeFunnet)
        Me.Controls.Add(Me.chkExor3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.chkExorLive)
        Me.Controls.Add(Me.lblVersjon)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.btnBlaGjennom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btnAvbryt)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BrowseExorForm"
        Me.Text = "Exor"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnOK As Button
    Friend WithEvents btnAvbryt As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnBlaGjennom As Button
    Friend WithEvents txtPath As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents lblVersjon As Label
    Friend WithEvents chkExorLive As CheckBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents chkExor3 As CheckBox
    Friend WithEvents lblExorIkkeFunnet As Label
End Class
End Namespace
