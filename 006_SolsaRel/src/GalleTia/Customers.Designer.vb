Namespace GalleTia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Customers
    Inherits System.Windows.Forms.Form

    'Form overrider dispose for å rydde opp i komponentlisten.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Nødvendig for Windows Form-designer
    Private components As System.ComponentModel.IContainer

    'MERK: Den følgende prosedyren er nødvendig for Windows Form-designer.
    'Den kan modifiseres i Windows Form-designer.  
    'Ikke modifiser den i kodeditoren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Customers))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.QuitButton = New System.Windows.Forms.Button()
        Me.CustomersComboBox = New System.Windows.Forms.ComboBox()
        Me.TblPasienterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlraVioDataSet = New AlraVioDataSet()
        Me.ProgramsDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasientIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExorIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProgramNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisProgram = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TblPasientertblExorProgramsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblVersjon = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblFramework = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TblPasienterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlraVioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPasientertblExorProgramsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SaveButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.QuitButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CustomersComboBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ProgramsDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(652, 320)
        Me.SplitContainer1.SplitterDistance = 60
        Me.SplitContainer1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(605, 26)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(434, 5)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(134, 23)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = "Treningsprogrammer..."
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'QuitButton
        '
        Me.QuitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QuitButton.Location = New System.Drawing.Point(574, 5)
        Me.QuitButton.Name = "QuitButton"
        Me.QuitButton.Size = New System.Drawing.Size(75, 23)
        Me.QuitButton.TabIndex = 2
        Me.QuitButton.Text = "Lukk"
        Me.QuitButton.UseVisualStyleBackColor = True
        '
        'CustomersComboBox
        '
        Me.CustomersComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomersComboBox.DataSource = Me.TblPasienterBindingSource
        Me.CustomersComboBox.DisplayMember = "Navn"
        Me.CustomersComboBox.FormattingEnabled = True
        Me.CustomersComboBox.Location = New System.Drawing.Point(4, 5)
        Me.CustomersComboBox.Name = "CustomersComboBox"
        Me.CustomersComboBox.Size = New System.Drawing.Size(424, 21)
        Me.CustomersComboBox.TabIndex = 3
        Me.CustomersComboBox.ValueMember = "ID"
        '
        'TblPasienterBindingSource
        '
        Me.TblPasienterBindingSource.DataMember = "tbl_Pasienter"
        Me.TblPasienterBindingSource.DataSource = Me.AlraVioDataSet
        '
        'AlraVioDataSet
        '
        Me.AlraVioDataSet.DataSetName = "AlraVioDataSet"
        Me.AlraVioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProgramsDataGridView
        '
        Me.ProgramsDataGridView.AllowUserToAddRows = False
        Me.ProgramsDataGridView.AllowUserToDeleteRows = False
        Me.ProgramsDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProgramsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ProgramsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgramsDataGridView.AutoGenerateColumns = False
        Me.ProgramsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProgramsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProgramsDataGridView.CausesValidation = False
        Me.ProgramsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ProgramsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.PasientIDDataGridViewTextBoxColumn, Me.ExorIDDataGridViewTextBoxColumn, Me.RegDateDataGridViewTextBoxColumn, Me.ProgramNameDataGridViewTextBoxColumn, Me.VisProgram})
        Me.ProgramsDataGridView.DataSource = Me.TblPasientertblExorProgramsBindingSource
        Me.ProgramsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProgramsDataGridView.MultiSelect = False
        Me.ProgramsDataGridView.Name = "ProgramsDataGridView"
        Me.ProgramsDataGridView.ReadOnly = True
        Me.ProgramsDataGridView.RowHeadersVisible = False
        Me.ProgramsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProgramsDataGridView.Size = New System.Drawing.Size(652, 234)
        Me.ProgramsDataGridView.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PasientIDDataGridViewTextBoxColumn
        '
        Me.PasientIDDataGridViewTextBoxColumn.DataPropertyName = "PasientID"
        Me.PasientIDDataGridViewTextBoxColumn.HeaderText = "PasientID"
        Me.PasientIDDataGridViewTextBoxColumn.Name = "PasientIDDataGridViewTextBoxColumn"
        Me.PasientIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PasientIDDataGridViewTextBoxColumn.Visible = False
        '
        'ExorIDDataGridViewTextBoxColumn
        '
        Me.ExorIDDataGridViewTextBoxColumn.DataPropertyName = "ExorID"
        Me.ExorIDDataGridViewTextBoxColumn.HeaderText = "ExorID"
        Me.ExorIDDataGridViewTextBoxColumn.Name = "ExorIDDataGridViewTextBoxColumn"
        Me.ExorIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ExorIDDataGridViewTextBoxColumn.Visible = False
        '
        'RegDateDataGridViewTextBoxColumn
        '
        Me.RegDateDataGridViewTextBoxColumn.DataPropertyName = "RegDate"
        Me.RegDateDataGridViewTextBoxColumn.HeaderText = "Registrert dato"
        Me.RegDateDataGridViewTextBoxColumn.Name = "RegDateDataGridViewTextBoxColumn"
        Me.RegDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.RegDateDataGridViewTextBoxColumn.Width = 120
        '
        'ProgramNameDataGridViewTextBoxColumn
        '
        Me.ProgramNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProgramNameDataGridViewTextBoxColumn.DataPropertyName = "ProgramName"
        Me.ProgramNameDataGridViewTextBoxColumn.HeaderText = "Treningsprogram"
        Me.ProgramNameDataGridViewTextBoxColumn.Name = "ProgramNameDataGridViewTextBoxColumn"
        Me.ProgramNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VisProgram
        '
        Me.VisProgram.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.VisProgram.HeaderText = "vis"
        Me.VisProgram.Name = "VisProgram"
        Me.VisProgram.ReadOnly = True
        Me.VisProgram.Text = "vis"
        Me.VisProgram.ToolTipText = "Vis valgt program."
        Me.VisProgram.Width = 30
        '
        'TblPasientertblExorProgramsBindingSource
        '
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.lblVersjon, Me.lblFramework})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 298)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(652, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(545, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "Klar"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersjon
        '
        Me.lblVersjon.Name = "lblVersjon"
        Me.lblVersjon.Size = New System.Drawing.Size(46, 17)
        Me.lblVersjon.Text = "Versjon"
        '
        'lblFramework
        '
        Me.lblFramework.Name = "lblFramework"
        Me.lblFramework.Size = New System.Drawing.Size(46, 17)
        Me.lblFramework.Text = "Versjon"
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.Filter = "output.xml"
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'Customers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 320)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Customers"
        Me.Text = "Treningsprogrammer registrert i Exor"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TblPasienterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlraVioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPasientertblExorProgramsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' The patients' sort order and the programs' binding to the selected patient come after EndInit: Mono's
        ' BindingSource refuses a sort before its list is bound, and binds a relation of another BindingSource only
        ' outside EndInit. The programs' sort order is set in Customers_Load, once a patient is there.
        Me.TblPasienterBindingSource.Sort = "Navn"
        Me.TblPasientertblExorProgramsBindingSource.DataMember = "tbl_Pasienter_tbl_ExorPrograms"
        Me.TblPasientertblExorProgramsBindingSource.DataSource = Me.TblPasienterBindingSource
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlraVioDataSet As AlraVioDataSet
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents QuitButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents CustomersComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TblPasienterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgramsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblPasientertblExorProgramsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasientIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExorIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgramNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VisProgram As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblVersjon As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblFramework As System.Windows.Forms.ToolStripStatusLabel
End Class
End Namespace
