<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NyTakstkode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NyTakstkode))
        Me.txtBeskrivelse = New Telerik.WinControls.UI.RadTextBox()
        Me.txtHonorar = New Telerik.WinControls.UI.RadSpinEditor()
        Me.txtReffusjon = New Telerik.WinControls.UI.RadSpinEditor()
        Me.txtEgenandel = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.txtTakstkode = New Telerik.WinControls.UI.RadTextBox()
        Me.txtGyldigFra = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.cmdLagre = New Telerik.WinControls.UI.RadButton()
        Me.cmdLukk = New Telerik.WinControls.UI.RadButton()
        Me.lblLagreMelding = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.txtTid = New Telerik.WinControls.UI.RadSpinEditor()
        Me.cmdNyKode = New Telerik.WinControls.UI.RadButton()
        Me.txtUgyldingeKomb = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.txtGyldigeKomb = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRep = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.chkKunEnGangPrHenvisning = New Telerik.WinControls.UI.RadCheckBox()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.txtKreverTakstkoder = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.txtFullBeskrivelse = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.txtMerknadsgrupper = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.cmdMerknadsGrupper = New Telerik.WinControls.UI.RadButton()
        Me.chkIkkeHelfo = New System.Windows.Forms.CheckBox()
        CType(Me.txtBeskrivelse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHonorar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReffusjon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEgenandel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTakstkode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGyldigFra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdLagre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdLukk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLagreMelding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdNyKode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUgyldingeKomb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGyldigeKomb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKunEnGangPrHenvisning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKreverTakstkoder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullBeskrivelse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMerknadsgrupper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMerknadsGrupper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBeskrivelse
        '
        Me.txtBeskrivelse.Location = New System.Drawing.Point(119, 46)
        Me.txtBeskrivelse.MaxLength = 50
        Me.txtBeskrivelse.Name = "txtBeskrivelse"
        Me.txtBeskrivelse.NullText = "<skriv inn takstbeskrivelse her>"
        Me.txtBeskrivelse.Size = New System.Drawing.Size(246, 20)
        Me.txtBeskrivelse.TabIndex = 1
        Me.txtBeskrivelse.TabStop = False
        '
        'txtHonorar
        '
        Me.txtHonorar.DecimalPlaces = 2
        Me.txtHonorar.Location = New System.Drawing.Point(119, 72)
        Me.txtHonorar.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txtHonorar.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.txtHonorar.Name = "txtHonorar"
        '
        '
        '
        Me.txtHonorar.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.txtHonorar.Size = New System.Drawing.Size(79, 20)
        Me.txtHonorar.TabIndex = 2
        Me.txtHonorar.TabStop = False
        Me.txtHonorar.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtReffusjon
        '
        Me.txtReffusjon.DecimalPlaces = 2
        Me.txtReffusjon.Location = New System.Drawing.Point(119, 98)
        Me.txtReffusjon.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txtReffusjon.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.txtReffusjon.Name = "txtReffusjon"
        '
        '
        '
        Me.txtReffusjon.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.txtReffusjon.Size = New System.Drawing.Size(79, 20)
        Me.txtReffusjon.TabIndex = 3
        Me.txtReffusjon.TabStop = False
        Me.txtReffusjon.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEgenandel
        '
        Me.txtEgenandel.DecimalPlaces = 2
        Me.txtEgenandel.Location = New System.Drawing.Point(119, 124)
        Me.txtEgenandel.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txtEgenandel.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.txtEgenandel.Name = "txtEgenandel"
        '
        '
        '
        Me.txtEgenandel.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.txtEgenandel.Size = New System.Drawing.Size(79, 20)
        Me.txtEgenandel.TabIndex = 4
        Me.txtEgenandel.TabStop = False
        Me.txtEgenandel.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(30, 48)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(61, 18)
        Me.RadLabel1.TabIndex = 1
        Me.RadLabel1.Text = "Beskrivelse"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(30, 76)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(48, 18)
        Me.RadLabel2.TabIndex = 0
        Me.RadLabel2.Text = "Honorar"
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(30, 102)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(53, 18)
        Me.RadLabel3.TabIndex = 0
        Me.RadLabel3.Text = "Reffusjon"
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(30, 128)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(58, 18)
        Me.RadLabel4.TabIndex = 0
        Me.RadLabel4.Text = "Egenandel"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(30, 26)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(57, 18)
        Me.RadLabel5.TabIndex = 0
        Me.RadLabel5.Text = "Takstkode"
        '
        'txtTakstkode
        '
        Me.txtTakstkode.Location = New System.Drawing.Point(119, 22)
        Me.txtTakstkode.MaxLength = 7
        Me.txtTakstkode.Name = "txtTakstkode"
        Me.txtTakstkode.NullText = "<takstkode>"
        Me.txtTakstkode.Size = New System.Drawing.Size(79, 20)
        Me.txtTakstkode.TabIndex = 0
        Me.txtTakstkode.TabStop = False
        '
        'txtGyldigFra
        '
        Me.txtGyldigFra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtGyldigFra.Location = New System.Drawing.Point(119, 178)
        Me.txtGyldigFra.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.txtGyldigFra.Name = "txtGyldigFra"
        Me.txtGyldigFra.NullDate = New Date(2003, 7, 1, 0, 0, 0, 0)
        Me.txtGyldigFra.Size = New System.Drawing.Size(79, 20)
        Me.txtGyldigFra.TabIndex = 6
        Me.txtGyldigFra.TabStop = False
        Me.txtGyldigFra.Text = "09.06.2011"
        Me.txtGyldigFra.Value = New Date(2011, 6, 9, 11, 5, 14, 227)
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(30, 182)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(81, 18)
        Me.RadLabel6.TabIndex = 2
        Me.RadLabel6.Text = "Gyldig fra dato"
        '
        'cmdLagre
        '
        Me.cmdLagre.Location = New System.Drawing.Point(391, 52)
        Me.cmdLagre.Name = "cmdLagre"
        Me.cmdLagre.Size = New System.Drawing.Size(110, 24)
        Me.cmdLagre.TabIndex = 8
        Me.cmdLagre.Text = "&Lagre"
        '
        'cmdLukk
        '
        Me.cmdLukk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdLukk.Location = New System.Drawing.Point(391, 82)
        Me.cmdLukk.Name = "cmdLukk"
        Me.cmdLukk.Size = New System.Drawing.Size(110, 24)
        Me.cmdLukk.TabIndex = 9
        Me.cmdLukk.Text = "L&ukk"
        '
        'lblLagreMelding
        '
        Me.lblLagreMelding.ForeColor = System.Drawing.Color.Red
        Me.lblLagreMelding.Location = New System.Drawing.Point(278, 22)
        Me.lblLagreMelding.Name = "lblLagreMelding"
        Me.lblLagreMelding.Size = New System.Drawing.Size(87, 18)
        Me.lblLagreMelding.TabIndex = 6
        Me.lblLagreMelding.Text = "Endringer lagret"
        Me.lblLagreMelding.Visible = False
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(30, 155)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.Size = New System.Drawing.Size(73, 18)
        Me.RadLabel7.TabIndex = 1
        Me.RadLabel7.Text = "Tid i minutter"
        '
        'txtTid
        '
        Me.txtTid.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtTid.Location = New System.Drawing.Point(119, 151)
        Me.txtTid.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtTid.Name = "txtTid"
        '
        '
        '
        Me.txtTid.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.txtTid.Size = New System.Drawing.Size(79, 20)
        Me.txtTid.TabIndex = 5
        Me.txtTid.TabStop = False
        Me.txtTid.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdNyKode
        '
        Me.cmdNyKode.Location = New System.Drawing.Point(391, 22)
        Me.cmdNyKode.Name = "cmdNyKode"
        Me.cmdNyKode.Size = New System.Drawing.Size(110, 24)
        Me.cmdNyKode.TabIndex = 7
        Me.cmdNyKode.Text = "&Ny takstkode"
        '
        'txtUgyldingeKomb
        '
        Me.txtUgyldingeKomb.Location = New System.Drawing.Point(165, 257)
        Me.txtUgyldingeKomb.MaxLength = 50
        Me.txtUgyldingeKomb.Name = "txtUgyldingeKomb"
        Me.txtUgyldingeKomb.NullText = "<""Alle"",blank(ingen) eller takstkoder adskilt med komma>"
        Me.txtUgyldingeKomb.Size = New System.Drawing.Size(336, 20)
        Me.txtUgyldingeKomb.TabIndex = 2
        Me.txtUgyldingeKomb.TabStop = False
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(30, 257)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(122, 18)
        Me.RadLabel8.TabIndex = 3
        Me.RadLabel8.Text = "Ugyldig kombinasjoner"
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(30, 283)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(115, 18)
        Me.RadLabel9.TabIndex = 5
        Me.RadLabel9.Text = "Gyldig kombinasjoner"
        '
        'txtGyldigeKomb
        '
        Me.txtGyldigeKomb.Location = New System.Drawing.Point(165, 283)
        Me.txtGyldigeKomb.MaxLength = 50
        Me.txtGyldigeKomb.Name = "txtGyldigeKomb"
        Me.txtGyldigeKomb.NullText = "<""Alle"",blank(Alle) eller takstkoder adskilt med komma>"
        Me.txtGyldigeKomb.Size = New System.Drawing.Size(336, 20)
        Me.txtGyldigeKomb.TabIndex = 4
        Me.txtGyldigeKomb.TabStop = False
        '
        'txtRep
        '
        Me.txtRep.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtRep.Location = New System.Drawing.Point(165, 309)
        Me.txtRep.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtRep.Name = "txtRep"
        '
        '
        '
        Me.txtRep.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.txtRep.Size = New System.Drawing.Size(79, 20)
        Me.txtRep.TabIndex = 7
        Me.txtRep.TabStop = False
        Me.txtRep.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(30, 311)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(108, 18)
        Me.RadLabel10.TabIndex = 6
        Me.RadLabel10.Text = "Repitisjoner (pr beh)"
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(257, 311)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(196, 18)
        Me.RadLabel11.TabIndex = 7
        Me.RadLabel11.Text = "( 0 = Ingen repitisjoner. Kun en gang )"
        '
        'chkKunEnGangPrHenvisning
        '
        Me.chkKunEnGangPrHenvisning.Location = New System.Drawing.Point(165, 335)
        Me.chkKunEnGangPrHenvisning.Name = "chkKunEnGangPrHenvisning"
        Me.chkKunEnGangPrHenvisning.Size = New System.Drawing.Size(226, 18)
        Me.chkKunEnGangPrHenvisning.TabIndex = 10
        Me.chkKunEnGangPrHenvisning.Text = "Kan repeteres flere ganger pr. henvisning"
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(30, 359)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(108, 18)
        Me.RadLabel12.TabIndex = 5
        Me.RadLabel12.Text = "Krever takst for bruk"
        '
        'txtKreverTakstkoder
        '
        Me.txtKreverTakstkoder.Location = New System.Drawing.Point(165, 359)
        Me.txtKreverTakstkoder.MaxLength = 50
        Me.txtKreverTakstkoder.Name = "txtKreverTakstkoder"
        Me.txtKreverTakstkoder.NullText = "<Takstkoder adskilt med komma>"
        Me.txtKreverTakstkoder.Size = New System.Drawing.Size(336, 20)
        Me.txtKreverTakstkoder.TabIndex = 4
        Me.txtKreverTakstkoder.TabStop = False
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(30, 385)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.Size = New System.Drawing.Size(81, 18)
        Me.RadLabel13.TabIndex = 7
        Me.RadLabel13.Text = "Full beskrivelse"
        '
        'txtFullBeskrivelse
        '
        Me.txtFullBeskrivelse.AutoSize = False
        Me.txtFullBeskrivelse.Location = New System.Drawing.Point(165, 385)
        Me.txtFullBeskrivelse.MaxLength = 50
        Me.txtFullBeskrivelse.Multiline = True
        Me.txtFullBeskrivelse.Name = "txtFullBeskrivelse"
        Me.txtFullBeskrivelse.Size = New System.Drawing.Size(336, 114)
        Me.txtFullBeskrivelse.TabIndex = 6
        Me.txtFullBeskrivelse.TabStop = False
        '
        'RadLabel14
        '
        Me.RadLabel14.AutoSize = False
        Me.RadLabel14.Location = New System.Drawing.Point(309, 155)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.Size = New System.Drawing.Size(192, 70)
        Me.RadLabel14.TabIndex = 4
        Me.RadLabel14.Text = "Ugyldig kombinasjoner kan defineres ""Alle"" samtidig som det er definert takstkoder " & _
            "i feltet Gyldige takstkoder. (Ugyldige med unntak av Gyldige)"
        '
        'txtMerknadsgrupper
        '
        Me.txtMerknadsgrupper.Location = New System.Drawing.Point(165, 231)
        Me.txtMerknadsgrupper.MaxLength = 50
        Me.txtMerknadsgrupper.Name = "txtMerknadsgrupper"
        Me.txtMerknadsgrupper.NullText = "<Grupper adskilt med komma>"
        Me.txtMerknadsgrupper.Size = New System.Drawing.Size(182, 20)
        Me.txtMerknadsgrupper.TabIndex = 2
        Me.txtMerknadsgrupper.TabStop = False
        '
        'RadLabel15
        '
        Me.RadLabel15.Location = New System.Drawing.Point(53, 233)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.Size = New System.Drawing.Size(99, 18)
        Me.RadLabel15.TabIndex = 3
        Me.RadLabel15.Text = "Merknads grupper"
        '
        'cmdMerknadsGrupper
        '
        Me.cmdMerknadsGrupper.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdMerknadsGrupper.Location = New System.Drawing.Point(353, 227)
        Me.cmdMerknadsGrupper.Name = "cmdMerknadsGrupper"
        Me.cmdMerknadsGrupper.Size = New System.Drawing.Size(110, 24)
        Me.cmdMerknadsGrupper.TabIndex = 10
        Me.cmdMerknadsGrupper.Text = "Vis..."
        '
        'chkIkkeHelfo
        '
        Me.chkIkkeHelfo.AutoSize = True
        Me.chkIkkeHelfo.Location = New System.Drawing.Point(119, 204)
        Me.chkIkkeHelfo.Name = "chkIkkeHelfo"
        Me.chkIkkeHelfo.Size = New System.Drawing.Size(164, 17)
        Me.chkIkkeHelfo.TabIndex = 11
        Me.chkIkkeHelfo.Text = "Ikke krev refusjon fra HELFO"
        Me.chkIkkeHelfo.UseVisualStyleBackColor = True
        '
        'NyTakstkode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdLukk
        Me.ClientSize = New System.Drawing.Size(522, 514)
        Me.Controls.Add(Me.chkIkkeHelfo)
        Me.Controls.Add(Me.cmdMerknadsGrupper)
        Me.Controls.Add(Me.txtMerknadsgrupper)
        Me.Controls.Add(Me.RadLabel15)
        Me.Controls.Add(Me.RadLabel14)
        Me.Controls.Add(Me.RadLabel13)
        Me.Controls.Add(Me.RadLabel12)
        Me.Controls.Add(Me.txtFullBeskrivelse)
        Me.Controls.Add(Me.chkKunEnGangPrHenvisning)
        Me.Controls.Add(Me.txtKreverTakstkoder)
        Me.Controls.Add(Me.RadLabel11)
        Me.Controls.Add(Me.txtRep)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.RadLabel9)
        Me.Controls.Add(Me.RadLabel8)
        Me.Controls.Add(Me.txtGyldigeKomb)
        Me.Controls.Add(Me.txtUgyldingeKomb)
        Me.Controls.Add(Me.cmdNyKode)
        Me.Controls.Add(Me.txtTid)
        Me.Controls.Add(Me.lblLagreMelding)
        Me.Controls.Add(Me.RadLabel7)
        Me.Controls.Add(Me.cmdLukk)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.cmdLagre)
        Me.Controls.Add(Me.txtTakstkode)
        Me.Controls.Add(Me.txtGyldigFra)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.txtBeskrivelse)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.txtEgenandel)
        Me.Controls.Add(Me.txtReffusjon)
        Me.Controls.Add(Me.txtHonorar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NyTakstkode"
        Me.Text = "Registrer ny takstkode"
        CType(Me.txtBeskrivelse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHonorar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReffusjon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEgenandel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTakstkode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyldigFra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdLagre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdLukk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLagreMelding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdNyKode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUgyldingeKomb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyldigeKomb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKunEnGangPrHenvisning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKreverTakstkoder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullBeskrivelse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMerknadsgrupper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdMerknadsGrupper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBeskrivelse As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtHonorar As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents txtReffusjon As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents txtEgenandel As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtTakstkode As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtGyldigFra As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmdLagre As Telerik.WinControls.UI.RadButton
    Friend WithEvents cmdLukk As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblLagreMelding As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtTid As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents cmdNyKode As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtUgyldingeKomb As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtGyldigeKomb As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRep As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkKunEnGangPrHenvisning As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtKreverTakstkoder As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtFullBeskrivelse As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtMerknadsgrupper As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmdMerknadsGrupper As Telerik.WinControls.UI.RadButton
    Friend WithEvents chkIkkeHelfo As CheckBox
End Class
