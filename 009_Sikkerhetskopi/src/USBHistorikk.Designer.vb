<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class USBHistorikk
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(USBHistorikk))
        Me.InstillingerDS1 = New Sikkerhetskopi.Data.InstillingerDS()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnSikkerhetskopier = New System.Windows.Forms.Button()
        Me.btnAvbryt = New System.Windows.Forms.Button()
        Me.btnInstillinger = New System.Windows.Forms.Button()
        Me.btnGjenopprett = New System.Windows.Forms.Button()
        Me.chkFiltrerEtterMaskinNavnInstilling = New System.Windows.Forms.CheckBox()
        Me.InstillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAlraVioKatalog = New System.Windows.Forms.Label()
        Me.lblSisteSkopiKatalog = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkFiltrerEtterBeskrivelseInstilling = New System.Windows.Forms.CheckBox()
        Me.lblSikkerhetskopiKatalog = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblNyMelding = New System.Windows.Forms.Label()
        Me.DatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaskinnavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeskrivelseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlraVioKatalogDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LokasjonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HandlingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.InstillingerDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InstillingerDS1
        '
        Me.InstillingerDS1.DataSetName = "InstillingerDS"
        Me.InstillingerDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = False
        Me.BindingSource1.DataMember = "PinneHistorikk"
        Me.BindingSource1.DataSource = Me.InstillingerDS1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatoDataGridViewTextBoxColumn, Me.MaskinnavnDataGridViewTextBoxColumn, Me.BeskrivelseDataGridViewTextBoxColumn, Me.AlraVioKatalogDataGridViewTextBoxColumn, Me.LokasjonDataGridViewTextBoxColumn, Me.HandlingDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(3, 128)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(671, 274)
        Me.DataGridView1.TabIndex = 0
        '
        'btnSikkerhetskopier
        '
        Me.btnSikkerhetskopier.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSikkerhetskopier.Location = New System.Drawing.Point(548, 12)
        Me.btnSikkerhetskopier.Name = "btnSikkerhetskopier"
        Me.btnSikkerhetskopier.Size = New System.Drawing.Size(116, 23)
        Me.btnSikkerhetskopier.TabIndex = 1
        Me.btnSikkerhetskopier.Text = "Lag Sikkerhetskopi"
        Me.btnSikkerhetskopier.UseVisualStyleBackColor = True
        '
        'btnAvbryt
        '
        Me.btnAvbryt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvbryt.Location = New System.Drawing.Point(548, 70)
        Me.btnAvbryt.Name = "btnAvbryt"
        Me.btnAvbryt.Size = New System.Drawing.Size(116, 23)
        Me.btnAvbryt.TabIndex = 2
        Me.btnAvbryt.Text = "Avbryt"
        Me.btnAvbryt.UseVisualStyleBackColor = True
        '
        'btnInstillinger
        '
        Me.btnInstillinger.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInstillinger.Location = New System.Drawing.Point(548, 99)
        Me.btnInstillinger.Name = "btnInstillinger"
        Me.btnInstillinger.Size = New System.Drawing.Size(116, 23)
        Me.btnInstillinger.TabIndex = 3
        Me.btnInstillinger.Text = "Instillinger..."
        Me.btnInstillinger.UseVisualStyleBackColor = True
        '
        'btnGjenopprett
        '
        Me.btnGjenopprett.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGjenopprett.Location = New System.Drawing.Point(548, 41)
        Me.btnGjenopprett.Name = "btnGjenopprett"
        Me.btnGjenopprett.Size = New System.Drawing.Size(116, 23)
        Me.btnGjenopprett.TabIndex = 4
        Me.btnGjenopprett.Text = "Gjenopprett data"
        Me.btnGjenopprett.UseVisualStyleBackColor = True
        '
        'chkFiltrerEtterMaskinNavnInstilling
        '
        Me.chkFiltrerEtterMaskinNavnInstilling.AutoSize = True
        Me.chkFiltrerEtterMaskinNavnInstilling.Location = New System.Drawing.Point(15, 87)
        Me.chkFiltrerEtterMaskinNavnInstilling.Name = "chkFiltrerEtterMaskinNavnInstilling"
        Me.chkFiltrerEtterMaskinNavnInstilling.Size = New System.Drawing.Size(252, 17)
        Me.chkFiltrerEtterMaskinNavnInstilling.TabIndex = 5
        Me.chkFiltrerEtterMaskinNavnInstilling.Text = "Filtrer logg etter ""Maskin navn"" fra valgt instilling"
        Me.chkFiltrerEtterMaskinNavnInstilling.UseVisualStyleBackColor = True
        '
        'InstillingBindingSource
        '
        Me.InstillingBindingSource.AllowNew = False
        Me.InstillingBindingSource.DataMember = "PinneInstillinger"
        Me.InstillingBindingSource.DataSource = Me.InstillingerDS1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Valgt instilling"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.DataSource = Me.InstillingBindingSource
        Me.ComboBox1.DisplayMember = "NavnOgBeskrivelse"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(88, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(445, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "AlraVio katalog"
        '
        'lblAlraVioKatalog
        '
        Me.lblAlraVioKatalog.AutoSize = True
        Me.lblAlraVioKatalog.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InstillingBindingSource, "AlraVioKatalog", True))
        Me.lblAlraVioKatalog.Location = New System.Drawing.Point(133, 41)
        Me.lblAlraVioKatalog.Name = "lblAlraVioKatalog"
        Me.lblAlraVioKatalog.Size = New System.Drawing.Size(57, 13)
        Me.lblAlraVioKatalog.TabIndex = 9
        Me.lblAlraVioKatalog.Text = "ingen data"
        '
        'lblSisteSkopiKatalog
        '
        Me.lblSisteSkopiKatalog.AutoSize = True
        Me.lblSisteSkopiKatalog.Location = New System.Drawing.Point(133, 67)
        Me.lblSisteSkopiKatalog.Name = "lblSisteSkopiKatalog"
        Me.lblSisteSkopiKatalog.Size = New System.Drawing.Size(57, 13)
        Me.lblSisteSkopiKatalog.TabIndex = 11
        Me.lblSisteSkopiKatalog.Text = "ingen data"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Siste sikkerhetskopi"
        '
        'chkFiltrerEtterBeskrivelseInstilling
        '
        Me.chkFiltrerEtterBeskrivelseInstilling.AutoSize = True
        Me.chkFiltrerEtterBeskrivelseInstilling.Checked = True
        Me.chkFiltrerEtterBeskrivelseInstilling.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFiltrerEtterBeskrivelseInstilling.Location = New System.Drawing.Point(15, 105)
        Me.chkFiltrerEtterBeskrivelseInstilling.Name = "chkFiltrerEtterBeskrivelseInstilling"
        Me.chkFiltrerEtterBeskrivelseInstilling.Size = New System.Drawing.Size(281, 17)
        Me.chkFiltrerEtterBeskrivelseInstilling.TabIndex = 12
        Me.chkFiltrerEtterBeskrivelseInstilling.Text = "Filtrer logg etter ""Sikkerhetskopi sett"" fra valgt instilling"
        Me.chkFiltrerEtterBeskrivelseInstilling.UseVisualStyleBackColor = True
        '
        'lblSikkerhetskopiKatalog
        '
        Me.lblSikkerhetskopiKatalog.AutoSize = True
        Me.lblSikkerhetskopiKatalog.Location = New System.Drawing.Point(133, 54)
        Me.lblSikkerhetskopiKatalog.Name = "lblSikkerhetskopiKatalog"
        Me.lblSikkerhetskopiKatalog.Size = New System.Drawing.Size(57, 13)
        Me.lblSikkerhetskopiKatalog.TabIndex = 14
        Me.lblSikkerhetskopiKatalog.Text = "ingen data"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Sikkerhetskopi katalog"
        '
        'lblNyMelding
        '
        Me.lblNyMelding.Location = New System.Drawing.Point(291, 75)
        Me.lblNyMelding.Name = "lblNyMelding"
        Me.lblNyMelding.Size = New System.Drawing.Size(251, 34)
        Me.lblNyMelding.TabIndex = 15
        Me.lblNyMelding.Text = "Ingen historikk registrert. Trykk Lag Sikkerhetskopi for å lage en sikkerhetskopi" & _
            "."
        Me.lblNyMelding.Visible = False
        '
        'DatoDataGridViewTextBoxColumn
        '
        Me.DatoDataGridViewTextBoxColumn.DataPropertyName = "Dato"
        DataGridViewCellStyle1.Format = "g"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DatoDataGridViewTextBoxColumn.HeaderText = "Dato"
        Me.DatoDataGridViewTextBoxColumn.Name = "DatoDataGridViewTextBoxColumn"
        Me.DatoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MaskinnavnDataGridViewTextBoxColumn
        '
        Me.MaskinnavnDataGridViewTextBoxColumn.DataPropertyName = "Maskinnavn"
        Me.MaskinnavnDataGridViewTextBoxColumn.HeaderText = "Maskin navn"
        Me.MaskinnavnDataGridViewTextBoxColumn.Name = "MaskinnavnDataGridViewTextBoxColumn"
        Me.MaskinnavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaskinnavnDataGridViewTextBoxColumn.Width = 80
        '
        'BeskrivelseDataGridViewTextBoxColumn
        '
        Me.BeskrivelseDataGridViewTextBoxColumn.DataPropertyName = "Beskrivelse"
        Me.BeskrivelseDataGridViewTextBoxColumn.HeaderText = "Skopi sett"
        Me.BeskrivelseDataGridViewTextBoxColumn.Name = "BeskrivelseDataGridViewTextBoxColumn"
        Me.BeskrivelseDataGridViewTextBoxColumn.ReadOnly = True
        Me.BeskrivelseDataGridViewTextBoxColumn.Width = 80
        '
        'AlraVioKatalogDataGridViewTextBoxColumn
        '
        Me.AlraVioKatalogDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AlraVioKatalogDataGridViewTextBoxColumn.DataPropertyName = "AlraVioKatalog"
        Me.AlraVioKatalogDataGridViewTextBoxColumn.HeaderText = "AlraVio katalog"
        Me.AlraVioKatalogDataGridViewTextBoxColumn.Name = "AlraVioKatalogDataGridViewTextBoxColumn"
        Me.AlraVioKatalogDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LokasjonDataGridViewTextBoxColumn
        '
        Me.LokasjonDataGridViewTextBoxColumn.DataPropertyName = "Lokasjon"
        Me.LokasjonDataGridViewTextBoxColumn.HeaderText = "Sikkerhetskopi katalog"
        Me.LokasjonDataGridViewTextBoxColumn.Name = "LokasjonDataGridViewTextBoxColumn"
        Me.LokasjonDataGridViewTextBoxColumn.ReadOnly = True
        Me.LokasjonDataGridViewTextBoxColumn.Width = 160
        '
        'HandlingDataGridViewTextBoxColumn
        '
        Me.HandlingDataGridViewTextBoxColumn.DataPropertyName = "Handling"
        Me.HandlingDataGridViewTextBoxColumn.HeaderText = "Handling"
        Me.HandlingDataGridViewTextBoxColumn.Name = "HandlingDataGridViewTextBoxColumn"
        Me.HandlingDataGridViewTextBoxColumn.ReadOnly = True
        Me.HandlingDataGridViewTextBoxColumn.Width = 90
        '
        'USBHistorikk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 404)
        Me.Controls.Add(Me.lblNyMelding)
        Me.Controls.Add(Me.lblSikkerhetskopiKatalog)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.chkFiltrerEtterBeskrivelseInstilling)
        Me.Controls.Add(Me.lblSisteSkopiKatalog)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblAlraVioKatalog)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkFiltrerEtterMaskinNavnInstilling)
        Me.Controls.Add(Me.btnGjenopprett)
        Me.Controls.Add(Me.btnInstillinger)
        Me.Controls.Add(Me.btnAvbryt)
        Me.Controls.Add(Me.btnSikkerhetskopier)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "USBHistorikk"
        Me.Text = "Sikkerhetskopiering og gjenopprettings historikk for denne stasjonen"
        CType(Me.InstillingerDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' The sort orders come after EndInit: Mono's BindingSource refuses a sort before its list is bound.
        Me.BindingSource1.Sort = "Dato DESC"
        Me.InstillingBindingSource.Sort = "Beskrivelse"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InstillingerDS1 As Sikkerhetskopi.Data.InstillingerDS
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnSikkerhetskopier As System.Windows.Forms.Button
    Friend WithEvents btnAvbryt As System.Windows.Forms.Button
    Friend WithEvents btnInstillinger As System.Windows.Forms.Button
    Friend WithEvents btnGjenopprett As System.Windows.Forms.Button
    Friend WithEvents chkFiltrerEtterMaskinNavnInstilling As System.Windows.Forms.CheckBox
    Friend WithEvents InstillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAlraVioKatalog As System.Windows.Forms.Label
    Friend WithEvents lblSisteSkopiKatalog As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkFiltrerEtterBeskrivelseInstilling As System.Windows.Forms.CheckBox
    Friend WithEvents lblSikkerhetskopiKatalog As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblNyMelding As System.Windows.Forms.Label
    Friend WithEvents DatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaskinnavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeskrivelseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlraVioKatalogDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LokasjonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HandlingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
