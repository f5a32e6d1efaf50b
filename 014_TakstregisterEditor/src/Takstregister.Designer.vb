<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Takstregister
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
        Me.components = New System.ComponentModel.Container()
        Dim TakstkodeColumn As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TakstbeskrivelseColumn As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim HonorarTakstColumn As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim ReffusjonsTakstColumn As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim TilleggColumn As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim MinutterColumn As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim Refusjon1Column As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim TakstHarEgenandelColumn As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim FraDatoColumn As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim IndBehFormGruppeColumn As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim IkkeHelfoColumn As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Takstregister))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RadGridView1 = New Telerik.WinControls.UI.RadGridView()
        Me.TblBehandlingsSerieTakstregisterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TakstregisterDataSett = New Global.TakstregisterEditor.TakstregisterDataSet()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBoxBrukergruppe = New System.Windows.Forms.ToolStripComboBox()
        Me.FraDatoerGruppertTableAdapter = New Global.TakstregisterEditor.TakstregisterDataSetTableAdapters.FraDatoerGruppertTableAdapter()
        Me.Tbl_BehandlingsSerie_TakstregisterTableAdapter = New Global.TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter()
        Me.ToolStripContainer1.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBehandlingsSerieTakstregisterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TakstregisterDataSett, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanel.Controls.Add(Me.StatusStrip1)
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.RadGridView1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(742, 356)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(742, 403)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(742, 22)
        Me.StatusStrip1.TabIndex = 0
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(279, 17)
        Me.ToolStripStatusLabel1.Text = "Dobbeltklikk til venstre for takstkoden for å redigere"
        '
        'RadGridView1
        '
        Me.RadGridView1.AutoSizeRows = True
        Me.RadGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView1.EnterKeyMode = Telerik.WinControls.UI.RadGridViewEnterKeyMode.EnterMovesToNextCell
        Me.RadGridView1.Location = New System.Drawing.Point(0, 0)
        '
        'RadGridView1.MasterTemplate
        '
        Me.RadGridView1.MasterTemplate.AllowAddNewRow = False
        Me.RadGridView1.MasterTemplate.AllowColumnReorder = False
        Me.RadGridView1.MasterTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        TakstkodeColumn.FieldName = "Takstkode"
        TakstkodeColumn.HeaderText = "Takstkode"
        TakstkodeColumn.IsAutoGenerated = True
        TakstkodeColumn.MaxLength = 7
        TakstkodeColumn.MaxWidth = 45
        TakstkodeColumn.MinWidth = 7
        TakstkodeColumn.Name = "Takstkode"
        TakstkodeColumn.Width = 41
        TakstbeskrivelseColumn.FieldName = "Takst beskrivelse"
        TakstbeskrivelseColumn.HeaderText = "Beskrivelse"
        TakstbeskrivelseColumn.IsAutoGenerated = True
        TakstbeskrivelseColumn.MaxLength = 50
        TakstbeskrivelseColumn.Name = "Takst beskrivelse"
        TakstbeskrivelseColumn.RowSpan = 30
        TakstbeskrivelseColumn.Width = 293
        HonorarTakstColumn.FieldName = "HonorarTakst"
        HonorarTakstColumn.FormatString = "{0:N2}"
        HonorarTakstColumn.HeaderText = "Honorar"
        HonorarTakstColumn.IsAutoGenerated = True
        HonorarTakstColumn.Name = "HonorarTakst"
        HonorarTakstColumn.Width = 99
        ReffusjonsTakstColumn.FieldName = "ReffusjonsTakst"
        ReffusjonsTakstColumn.FormatString = "{0:N2}"
        ReffusjonsTakstColumn.HeaderText = "Reffusjon"
        ReffusjonsTakstColumn.IsAutoGenerated = True
        ReffusjonsTakstColumn.Name = "ReffusjonsTakst"
        ReffusjonsTakstColumn.Width = 101
        TilleggColumn.FieldName = "Tillegg"
        TilleggColumn.FormatString = "{0:N2}"
        TilleggColumn.HeaderText = "Egenandel"
        TilleggColumn.IsAutoGenerated = True
        TilleggColumn.Name = "Tillegg"
        TilleggColumn.Width = 103
        MinutterColumn.DataType = GetType(Short)
        MinutterColumn.DecimalPlaces = 0
        MinutterColumn.FieldName = "Minutter"
        MinutterColumn.HeaderText = "Tid"
        MinutterColumn.IsAutoGenerated = True
        MinutterColumn.Name = "Minutter"
        MinutterColumn.Width = 42
        Refusjon1Column.FieldName = "Refusjon1"
        Refusjon1Column.HeaderText = "Refusjon1"
        Refusjon1Column.IsAutoGenerated = True
        Refusjon1Column.IsVisible = False
        Refusjon1Column.Name = "Refusjon1"
        TakstHarEgenandelColumn.FieldName = "TakstHarEgenandel"
        TakstHarEgenandelColumn.HeaderText = "TakstHarEgenandel"
        TakstHarEgenandelColumn.IsAutoGenerated = True
        TakstHarEgenandelColumn.IsVisible = False
        TakstHarEgenandelColumn.Name = "TakstHarEgenandel"
        FraDatoColumn.FieldName = "FraDato"
        FraDatoColumn.HeaderText = "FraDato"
        FraDatoColumn.IsAutoGenerated = True
        FraDatoColumn.IsVisible = False
        FraDatoColumn.Name = "FraDato"
        IndBehFormGruppeColumn.DataType = GetType(Integer)
        IndBehFormGruppeColumn.FieldName = "IndBehFormGruppe"
        IndBehFormGruppeColumn.HeaderText = "IndBehFormGruppe"
        IndBehFormGruppeColumn.IsAutoGenerated = True
        IndBehFormGruppeColumn.IsVisible = False
        IndBehFormGruppeColumn.Name = "IndBehFormGruppe"
        IkkeHelfoColumn.FieldName = "IkkeHelfo"
        IkkeHelfoColumn.HeaderText = "Ikke HELFO"
        IkkeHelfoColumn.Name = "IkkeHelfo"
        IkkeHelfoColumn.Width = 48
        Me.RadGridView1.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {TakstkodeColumn, TakstbeskrivelseColumn, HonorarTakstColumn, ReffusjonsTakstColumn, TilleggColumn, MinutterColumn, Refusjon1Column, TakstHarEgenandelColumn, FraDatoColumn, IndBehFormGruppeColumn, IkkeHelfoColumn})
        Me.RadGridView1.MasterTemplate.DataSource = Me.TblBehandlingsSerieTakstregisterBindingSource
        Me.RadGridView1.MasterTemplate.EnableGrouping = False
        Me.RadGridView1.Name = "RadGridView1"
        Me.RadGridView1.Size = New System.Drawing.Size(742, 356)
        Me.RadGridView1.TabIndex = 0
        Me.RadGridView1.Text = "RadGridView1"
        '
        'TblBehandlingsSerieTakstregisterBindingSource
        '
        Me.TblBehandlingsSerieTakstregisterBindingSource.DataMember = "tbl_BehandlingsSerie Takstregister"
        Me.TblBehandlingsSerieTakstregisterBindingSource.DataSource = Me.TakstregisterDataSett
        '
        'TakstregisterDataSett
        '
        Me.TakstregisterDataSett.DataSetName = "TakstregisterDataSett"
        Me.TakstregisterDataSett.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.SaveToolStripButton, Me.toolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripLabel2, Me.ToolStripComboBoxBrukergruppe})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(682, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(96, 22)
        Me.NewToolStripButton.Text = "&Ny takstkode"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(110, 22)
        Me.SaveToolStripButton.Text = "&Lagre endringer"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripLabel1.Text = "Vis takstkoder gyldig fra"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(79, 22)
        Me.ToolStripLabel2.Text = "Brukergruppe"
        '
        'ToolStripComboBoxBrukergruppe
        '
        Me.ToolStripComboBoxBrukergruppe.Name = "ToolStripComboBoxBrukergruppe"
        Me.ToolStripComboBoxBrukergruppe.Size = New System.Drawing.Size(121, 25)
        '
        'FraDatoerGruppertTableAdapter
        '
        Me.FraDatoerGruppertTableAdapter.ClearBeforeFill = True
        '
        'Tbl_BehandlingsSerie_TakstregisterTableAdapter
        '
        Me.Tbl_BehandlingsSerie_TakstregisterTableAdapter.ClearBeforeFill = True
        '
        'Takstregister
        '
        Me.ClientSize = New System.Drawing.Size(742, 403)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Takstregister"
        Me.Text = "Takstregister"
        Me.ToolStripContainer1.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.RadGridView1.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBehandlingsSerieTakstregisterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TakstregisterDataSett, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents TakstregisterDataSett As Global.TakstregisterEditor.TakstregisterDataSet
    Friend WithEvents FraDatoerGruppertTableAdapter As Global.TakstregisterEditor.TakstregisterDataSetTableAdapters.FraDatoerGruppertTableAdapter
    Friend WithEvents TblBehandlingsSerieTakstregisterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_BehandlingsSerie_TakstregisterTableAdapter As Global.TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_TakstregisterTableAdapter
    Private WithEvents RadGridView1 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents ToolStripComboBoxBrukergruppe As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

End Class
