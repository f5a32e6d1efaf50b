<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instillinger
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Instillinger))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnAvbryt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkDatoBane = New System.Windows.Forms.CheckBox()
        Me.txtSikkerhetskopiSett = New System.Windows.Forms.TextBox()
        Me.chkNyMappe = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(388, 135)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(98, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAvbryt
        '
        Me.btnAvbryt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvbryt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAvbryt.Location = New System.Drawing.Point(388, 164)
        Me.btnAvbryt.Name = "btnAvbryt"
        Me.btnAvbryt.Size = New System.Drawing.Size(98, 23)
        Me.btnAvbryt.TabIndex = 1
        Me.btnAvbryt.Text = "Avbryt"
        Me.btnAvbryt.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Sikkerhetskopi sett"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(449, 32)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Ved kopiering på minnepenn og en har flere sikkerhetskopier fra andre installasjo" & _
    "ner på denne pennen, kan disse skilles ved hjelp av navn på sikkerhetskopi sett."
        '
        'chkDatoBane
        '
        Me.chkDatoBane.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDatoBane.Checked = Global.Sikkerhetskopi.My.MySettings.Default.DatoBane
        Me.chkDatoBane.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDatoBane.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Sikkerhetskopi.My.MySettings.Default, "DatoBane", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkDatoBane.Location = New System.Drawing.Point(117, 82)
        Me.chkDatoBane.Name = "chkDatoBane"
        Me.chkDatoBane.Size = New System.Drawing.Size(225, 46)
        Me.chkDatoBane.TabIndex = 6
        Me.chkDatoBane.Text = "Lag datobane ved sikkerhetskopiering. (for eksempel: ..\Skopi\31.10.2011\)"
        Me.chkDatoBane.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDatoBane.UseVisualStyleBackColor = True
        '
        'txtSikkerhetskopiSett
        '
        Me.txtSikkerhetskopiSett.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSikkerhetskopiSett.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Sikkerhetskopi.My.MySettings.Default, "SikkerhetskopiNavn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSikkerhetskopiSett.Location = New System.Drawing.Point(114, 49)
        Me.txtSikkerhetskopiSett.Name = "txtSikkerhetskopiSett"
        Me.txtSikkerhetskopiSett.Size = New System.Drawing.Size(228, 20)
        Me.txtSikkerhetskopiSett.TabIndex = 5
        Me.txtSikkerhetskopiSett.Text = Global.Sikkerhetskopi.My.MySettings.Default.SikkerhetskopiNavn
        '
        'chkNyMappe
        '
        Me.chkNyMappe.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkNyMappe.Checked = Global.Sikkerhetskopi.My.MySettings.Default.LagNyMappe
        Me.chkNyMappe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNyMappe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Sikkerhetskopi.My.MySettings.Default, "LagNyMappe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkNyMappe.Location = New System.Drawing.Point(139, 134)
        Me.chkNyMappe.Name = "chkNyMappe"
        Me.chkNyMappe.Size = New System.Drawing.Size(203, 53)
        Me.chkNyMappe.TabIndex = 2
        Me.chkNyMappe.Text = "Ved sikkerhetskopiering og det eksisterer en sikkerhetskopi på valgt plassering, " & _
    "lag ny unik mappe."
        Me.chkNyMappe.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkNyMappe.UseVisualStyleBackColor = True
        '
        'Instillinger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAvbryt
        Me.ClientSize = New System.Drawing.Size(498, 199)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkDatoBane)
        Me.Controls.Add(Me.txtSikkerhetskopiSett)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkNyMappe)
        Me.Controls.Add(Me.btnAvbryt)
        Me.Controls.Add(Me.btnOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Instillinger"
        Me.Text = "Instillinger"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAvbryt As System.Windows.Forms.Button
    Friend WithEvents chkNyMappe As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSikkerhetskopiSett As System.Windows.Forms.TextBox
    Friend WithEvents chkDatoBane As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
