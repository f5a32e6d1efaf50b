<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabelJobber = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonModus = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ListViewEnheter = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabSikkerhetskopiering = New System.Windows.Forms.TabPage
        Me.btnOpenFolder = New System.Windows.Forms.Button
        Me.btnLagKopi = New System.Windows.Forms.Button
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.chkDatoBane = New System.Windows.Forms.CheckBox
        Me.btnBlaGjennomSikkerhetskopi = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSikkerhetskopi = New System.Windows.Forms.TextBox
        Me.tabGjenoppretting = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnGjenopprettData = New System.Windows.Forms.Button
        Me.btnBlaGjennomGjenopprett = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtGjenopprett = New System.Windows.Forms.TextBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxSkopiSett = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valgt = New System.Windows.Forms.DataGridViewImageColumn
        Me.HandlingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaskinnavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BeskrivelseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LokasjonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AlraVioKatalogDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.velg = New System.Windows.Forms.DataGridViewButtonColumn
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InstillingerDS1 = New Sikkerhetskopi.Data.InstillingerDS
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabSikkerhetskopiering.SuspendLayout()
        Me.tabGjenoppretting.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstillingerDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelJobber})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 390)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(734, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelJobber
        '
        Me.ToolStripStatusLabelJobber.Image = CType(resources.GetObject("ToolStripStatusLabelJobber.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabelJobber.Name = "ToolStripStatusLabelJobber"
        Me.ToolStripStatusLabelJobber.Size = New System.Drawing.Size(141, 17)
        Me.ToolStripStatusLabelJobber.Text = "Jobber, vennligst vent."
        Me.ToolStripStatusLabelJobber.Visible = False
        '
        'ToolStripMain
        '
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonModus, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator3, Me.ToolStripButton2})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.Size = New System.Drawing.Size(734, 25)
        Me.ToolStripMain.TabIndex = 1
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'ToolStripButtonModus
        '
        Me.ToolStripButtonModus.Image = CType(resources.GetObject("ToolStripButtonModus.Image"), System.Drawing.Image)
        Me.ToolStripButtonModus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonModus.Name = "ToolStripButtonModus"
        Me.ToolStripButtonModus.Size = New System.Drawing.Size(55, 22)
        Me.ToolStripButtonModus.Text = "Enkel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripButton1.Text = "Instillinger"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripButton2.Text = "Om"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(734, 365)
        Me.SplitContainer1.SplitterDistance = 90
        Me.SplitContainer1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ListViewEnheter)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(90, 365)
        Me.Panel1.TabIndex = 1
        '
        'ListViewEnheter
        '
        Me.ListViewEnheter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewEnheter.LargeImageList = Me.ImageList1
        Me.ListViewEnheter.Location = New System.Drawing.Point(0, 0)
        Me.ListViewEnheter.Name = "ListViewEnheter"
        Me.ListViewEnheter.Size = New System.Drawing.Size(90, 365)
        Me.ListViewEnheter.TabIndex = 1
        Me.ListViewEnheter.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "emd.ico")
        Me.ImageList1.Images.SetKeyName(1, "3.5_Disk_Drive.ico")
        Me.ImageList1.Images.SetKeyName(2, "CD_Drive.ico")
        Me.ImageList1.Images.SetKeyName(3, "CPU.ico")
        Me.ImageList1.Images.SetKeyName(4, "Hard_Drive.ico")
        Me.ImageList1.Images.SetKeyName(5, "UnknownDrive.ico")
        Me.ImageList1.Images.SetKeyName(6, "ram.ico")
        Me.ImageList1.Images.SetKeyName(7, "Network_Drive.ico")
        Me.ImageList1.Images.SetKeyName(8, "005_Task.ico")
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SplitContainer2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 365)
        Me.Panel2.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(640, 365)
        Me.SplitContainer2.SplitterDistance = 176
        Me.SplitContainer2.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabSikkerhetskopiering)
        Me.TabControl1.Controls.Add(Me.tabGjenoppretting)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.ImageList2
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(640, 176)
        Me.TabControl1.TabIndex = 3
        '
        'tabSikkerhetskopiering
        '
        Me.tabSikkerhetskopiering.Controls.Add(Me.btnOpenFolder)
        Me.tabSikkerhetskopiering.Controls.Add(Me.btnLagKopi)
        Me.tabSikkerhetskopiering.Controls.Add(Me.chkDatoBane)
        Me.tabSikkerhetskopiering.Controls.Add(Me.btnBlaGjennomSikkerhetskopi)
        Me.tabSikkerhetskopiering.Controls.Add(Me.Label3)
        Me.tabSikkerhetskopiering.Controls.Add(Me.txtSikkerhetskopi)
        Me.tabSikkerhetskopiering.ImageIndex = 3
        Me.tabSikkerhetskopiering.Location = New System.Drawing.Point(4, 23)
        Me.tabSikkerhetskopiering.Name = "tabSikkerhetskopiering"
        Me.tabSikkerhetskopiering.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSikkerhetskopiering.Size = New System.Drawing.Size(632, 149)
        Me.tabSikkerhetskopiering.TabIndex = 0
        Me.tabSikkerhetskopiering.Text = "Sikkerhetskopiering"
        Me.tabSikkerhetskopiering.UseVisualStyleBackColor = True
        '
        'btnOpenFolder
        '
        Me.btnOpenFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpenFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenFolder.Location = New System.Drawing.Point(462, 118)
        Me.btnOpenFolder.Name = "btnOpenFolder"
        Me.btnOpenFolder.Size = New System.Drawing.Size(137, 23)
        Me.btnOpenFolder.TabIndex = 5
        Me.btnOpenFolder.Text = "Vis sikkerhetskopi"
        Me.btnOpenFolder.UseVisualStyleBackColor = True
        Me.btnOpenFolder.Visible = False
        '
        'btnLagKopi
        '
        Me.btnLagKopi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLagKopi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLagKopi.ImageIndex = 3
        Me.btnLagKopi.ImageList = Me.ImageList2
        Me.btnLagKopi.Location = New System.Drawing.Point(462, 89)
        Me.btnLagKopi.Name = "btnLagKopi"
        Me.btnLagKopi.Size = New System.Drawing.Size(139, 23)
        Me.btnLagKopi.TabIndex = 4
        Me.btnLagKopi.Text = "&Lag sikkerhetskopi"
        Me.btnLagKopi.UseVisualStyleBackColor = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "112_Tick_Green.ico")
        Me.ImageList2.Images.SetKeyName(1, "112_Tick_Orange.ico")
        Me.ImageList2.Images.SetKeyName(2, "112_LeftArrowLong_Orange_16x16_72.png")
        Me.ImageList2.Images.SetKeyName(3, "112_RightArrowLong_Green_16x16_72.png")
        Me.ImageList2.Images.SetKeyName(4, "112_LeftArrowLong_Green_16x16_72.png")
        Me.ImageList2.Images.SetKeyName(5, "1409_Monitor_16x16.png")
        Me.ImageList2.Images.SetKeyName(6, "138_PushPin_16x16_72.png")
        '
        'chkDatoBane
        '
        Me.chkDatoBane.AutoSize = True
        Me.chkDatoBane.Checked = Global.Sikkerhetskopi.My.MySettings.Default.DatoBane
        Me.chkDatoBane.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDatoBane.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Sikkerhetskopi.My.MySettings.Default, "DatoBane", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkDatoBane.Location = New System.Drawing.Point(59, 89)
        Me.chkDatoBane.Name = "chkDatoBane"
        Me.chkDatoBane.Size = New System.Drawing.Size(316, 17)
        Me.chkDatoBane.TabIndex = 3
        Me.chkDatoBane.Text = "Lag datobane for sikkerhetskopi (f.eks. ..\backup\19012004)"
        Me.chkDatoBane.UseVisualStyleBackColor = True
        '
        'btnBlaGjennomSikkerhetskopi
        '
        Me.btnBlaGjennomSikkerhetskopi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBlaGjennomSikkerhetskopi.Location = New System.Drawing.Point(557, 52)
        Me.btnBlaGjennomSikkerhetskopi.Name = "btnBlaGjennomSikkerhetskopi"
        Me.btnBlaGjennomSikkerhetskopi.Size = New System.Drawing.Size(44, 20)
        Me.btnBlaGjennomSikkerhetskopi.TabIndex = 2
        Me.btnBlaGjennomSikkerhetskopi.Text = "..."
        Me.btnBlaGjennomSikkerhetskopi.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(53, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Bestem plassering av sikkerhetskopi"
        '
        'txtSikkerhetskopi
        '
        Me.txtSikkerhetskopi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSikkerhetskopi.Location = New System.Drawing.Point(56, 52)
        Me.txtSikkerhetskopi.Name = "txtSikkerhetskopi"
        Me.txtSikkerhetskopi.Size = New System.Drawing.Size(495, 20)
        Me.txtSikkerhetskopi.TabIndex = 0
        '
        'tabGjenoppretting
        '
        Me.tabGjenoppretting.Controls.Add(Me.Label4)
        Me.tabGjenoppretting.Controls.Add(Me.btnGjenopprettData)
        Me.tabGjenoppretting.Controls.Add(Me.btnBlaGjennomGjenopprett)
        Me.tabGjenoppretting.Controls.Add(Me.Label5)
        Me.tabGjenoppretting.Controls.Add(Me.txtGjenopprett)
        Me.tabGjenoppretting.ImageIndex = 2
        Me.tabGjenoppretting.Location = New System.Drawing.Point(4, 23)
        Me.tabGjenoppretting.Name = "tabGjenoppretting"
        Me.tabGjenoppretting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGjenoppretting.Size = New System.Drawing.Size(632, 149)
        Me.tabGjenoppretting.TabIndex = 1
        Me.tabGjenoppretting.Text = "Gjenoppretting"
        Me.tabGjenoppretting.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(53, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(178, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Bestem plassering av sikkerhetskopi"
        '
        'btnGjenopprettData
        '
        Me.btnGjenopprettData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGjenopprettData.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGjenopprettData.ImageIndex = 2
        Me.btnGjenopprettData.ImageList = Me.ImageList2
        Me.btnGjenopprettData.Location = New System.Drawing.Point(462, 90)
        Me.btnGjenopprettData.Name = "btnGjenopprettData"
        Me.btnGjenopprettData.Size = New System.Drawing.Size(139, 23)
        Me.btnGjenopprettData.TabIndex = 5
        Me.btnGjenopprettData.Text = "&Gjenopprett data"
        Me.btnGjenopprettData.UseVisualStyleBackColor = True
        '
        'btnBlaGjennomGjenopprett
        '
        Me.btnBlaGjennomGjenopprett.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBlaGjennomGjenopprett.Location = New System.Drawing.Point(557, 52)
        Me.btnBlaGjennomGjenopprett.Name = "btnBlaGjennomGjenopprett"
        Me.btnBlaGjennomGjenopprett.Size = New System.Drawing.Size(44, 20)
        Me.btnBlaGjennomGjenopprett.TabIndex = 3
        Me.btnBlaGjennomGjenopprett.Text = "..."
        Me.btnBlaGjennomGjenopprett.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(40, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(353, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "ADVARSEL !       Dette vil slette eksisterende program-data !"
        '
        'txtGjenopprett
        '
        Me.txtGjenopprett.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGjenopprett.Location = New System.Drawing.Point(56, 52)
        Me.txtGjenopprett.Name = "txtGjenopprett"
        Me.txtGjenopprett.Size = New System.Drawing.Size(495, 20)
        Me.txtGjenopprett.TabIndex = 1
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ComboBoxSkopiSett)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer3.Size = New System.Drawing.Size(640, 185)
        Me.SplitContainer3.SplitterDistance = 25
        Me.SplitContainer3.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(429, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Trykk på Velg knappen for å gjenopprette."
        '
        'ComboBoxSkopiSett
        '
        Me.ComboBoxSkopiSett.FormattingEnabled = True
        Me.ComboBoxSkopiSett.Location = New System.Drawing.Point(106, 3)
        Me.ComboBoxSkopiSett.Name = "ComboBoxSkopiSett"
        Me.ComboBoxSkopiSett.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxSkopiSett.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sikkerhetskopi sett"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatoDataGridViewTextBoxColumn, Me.valgt, Me.HandlingDataGridViewTextBoxColumn, Me.MaskinnavnDataGridViewTextBoxColumn, Me.BeskrivelseDataGridViewTextBoxColumn, Me.LokasjonDataGridViewTextBoxColumn, Me.AlraVioKatalogDataGridViewTextBoxColumn, Me.velg})
        Me.DataGridView1.DataSource = Me.BindingSource1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(640, 156)
        Me.DataGridView1.TabIndex = 0
        '
        'DatoDataGridViewTextBoxColumn
        '
        Me.DatoDataGridViewTextBoxColumn.DataPropertyName = "Dato"
        Me.DatoDataGridViewTextBoxColumn.HeaderText = "Dato"
        Me.DatoDataGridViewTextBoxColumn.Name = "DatoDataGridViewTextBoxColumn"
        Me.DatoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'valgt
        '
        Me.valgt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.valgt.DataPropertyName = "Handling"
        Me.valgt.FillWeight = 30.0!
        Me.valgt.HeaderText = ""
        Me.valgt.MinimumWidth = 30
        Me.valgt.Name = "valgt"
        Me.valgt.ReadOnly = True
        Me.valgt.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.valgt.Width = 30
        '
        'HandlingDataGridViewTextBoxColumn
        '
        Me.HandlingDataGridViewTextBoxColumn.DataPropertyName = "Handling"
        Me.HandlingDataGridViewTextBoxColumn.HeaderText = "Handling"
        Me.HandlingDataGridViewTextBoxColumn.Name = "HandlingDataGridViewTextBoxColumn"
        Me.HandlingDataGridViewTextBoxColumn.ReadOnly = True
        Me.HandlingDataGridViewTextBoxColumn.Width = 90
        '
        'MaskinnavnDataGridViewTextBoxColumn
        '
        Me.MaskinnavnDataGridViewTextBoxColumn.DataPropertyName = "Maskinnavn"
        Me.MaskinnavnDataGridViewTextBoxColumn.HeaderText = "Maskin navn"
        Me.MaskinnavnDataGridViewTextBoxColumn.Name = "MaskinnavnDataGridViewTextBoxColumn"
        Me.MaskinnavnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BeskrivelseDataGridViewTextBoxColumn
        '
        Me.BeskrivelseDataGridViewTextBoxColumn.DataPropertyName = "Beskrivelse"
        Me.BeskrivelseDataGridViewTextBoxColumn.HeaderText = "Skopi sett"
        Me.BeskrivelseDataGridViewTextBoxColumn.Name = "BeskrivelseDataGridViewTextBoxColumn"
        Me.BeskrivelseDataGridViewTextBoxColumn.ReadOnly = True
        Me.BeskrivelseDataGridViewTextBoxColumn.Visible = False
        '
        'LokasjonDataGridViewTextBoxColumn
        '
        Me.LokasjonDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LokasjonDataGridViewTextBoxColumn.DataPropertyName = "Lokasjon"
        Me.LokasjonDataGridViewTextBoxColumn.HeaderText = "Sikkerhetskopi katalog"
        Me.LokasjonDataGridViewTextBoxColumn.Name = "LokasjonDataGridViewTextBoxColumn"
        Me.LokasjonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AlraVioKatalogDataGridViewTextBoxColumn
        '
        Me.AlraVioKatalogDataGridViewTextBoxColumn.DataPropertyName = "AlraVioKatalog"
        Me.AlraVioKatalogDataGridViewTextBoxColumn.HeaderText = "AlraVio katalog"
        Me.AlraVioKatalogDataGridViewTextBoxColumn.Name = "AlraVioKatalogDataGridViewTextBoxColumn"
        Me.AlraVioKatalogDataGridViewTextBoxColumn.ReadOnly = True
        '
        'velg
        '
        Me.velg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.velg.FillWeight = 40.0!
        Me.velg.HeaderText = "velg"
        Me.velg.Name = "velg"
        Me.velg.ReadOnly = True
        Me.velg.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.velg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.velg.Width = 40
        '
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = False
        Me.BindingSource1.DataMember = "PinneHistorikk"
        Me.BindingSource1.DataSource = Me.InstillingerDS1
        '
        'InstillingerDS1
        '
        Me.InstillingerDS1.DataSetName = "InstillingerDS"
        Me.InstillingerDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 412)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sikkerhetskopiering og Gjenoppretting av data i AlraVio"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabSikkerhetskopiering.ResumeLayout(False)
        Me.tabSikkerhetskopiering.PerformLayout()
        Me.tabGjenoppretting.ResumeLayout(False)
        Me.tabGjenoppretting.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstillingerDS1, System.ComponentModel.ISupportInitialize).EndInit()
        ' The history's sort order comes after EndInit: Mono's BindingSource refuses a sort before its list is bound.
        Me.BindingSource1.Sort = "Dato DESC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents InstillingerDS1 As Sikkerhetskopi.Data.InstillingerDS
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSkopiSett As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabSikkerhetskopiering As System.Windows.Forms.TabPage
    Friend WithEvents btnOpenFolder As System.Windows.Forms.Button
    Friend WithEvents btnLagKopi As System.Windows.Forms.Button
    Friend WithEvents chkDatoBane As System.Windows.Forms.CheckBox
    Friend WithEvents btnBlaGjennomSikkerhetskopi As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSikkerhetskopi As System.Windows.Forms.TextBox
    Friend WithEvents tabGjenoppretting As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnGjenopprettData As System.Windows.Forms.Button
    Friend WithEvents btnBlaGjennomGjenopprett As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtGjenopprett As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ListViewEnheter As System.Windows.Forms.ListView
    Friend WithEvents ToolStripButtonModus As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valgt As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HandlingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaskinnavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeskrivelseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LokasjonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlraVioKatalogDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents velg As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolStripStatusLabelJobber As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
