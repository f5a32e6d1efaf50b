<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class USBInst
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(USBInst))
    Me.InstillingerDS1 = New Sikkerhetskopi.Data.InstillingerDS()
    Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.DataGridView1 = New System.Windows.Forms.DataGridView()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.lblMaskinnavn = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.txtBeskrivelse = New System.Windows.Forms.TextBox()
    Me.txtAlraVioKatalog = New System.Windows.Forms.TextBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.txtBackupLokasjon = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.chkDatoBane = New System.Windows.Forms.CheckBox()
    Me.btnAlraVioKatalog = New System.Windows.Forms.Button()
    Me.btnBackuplokasjon = New System.Windows.Forms.Button()
    Me.btnLagre = New System.Windows.Forms.Button()
    Me.btnLukk = New System.Windows.Forms.Button()
    Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
    Me.btnNy = New System.Windows.Forms.Button()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.MaskinnavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BeskrivelseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AlraVioKatalogDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BackuplokasjonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DatobaneDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    CType(Me.InstillingerDS1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'InstillingerDS1
    '
    Me.InstillingerDS1.DataSetName = "InstillingerDS"
    Me.InstillingerDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'BindingSource1
    '
    Me.BindingSource1.DataMember = "PinneInstillinger"
    Me.BindingSource1.DataSource = Me.InstillingerDS1
    '
    'DataGridView1
    '
    Me.DataGridView1.AllowUserToAddRows = False
    Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DataGridView1.AutoGenerateColumns = False
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MaskinnavnDataGridViewTextBoxColumn, Me.BeskrivelseDataGridViewTextBoxColumn, Me.AlraVioKatalogDataGridViewTextBoxColumn, Me.BackuplokasjonDataGridViewTextBoxColumn, Me.DatobaneDataGridViewCheckBoxColumn})
    Me.DataGridView1.DataSource = Me.BindingSource1
    Me.DataGridView1.Location = New System.Drawing.Point(0, 40)
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.Size = New System.Drawing.Size(631, 127)
    Me.DataGridView1.TabIndex = 0
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(12, 9)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(338, 17)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "Liste over instillinger funnet for denne datamaskinen"
    '
    'Label2
    '
    Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(12, 170)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(146, 17)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "Rediger valgt instilling"
    '
    'Label3
    '
    Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(15, 195)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(68, 13)
    Me.Label3.TabIndex = 3
    Me.Label3.Text = "Maskin navn"
    '
    'lblMaskinnavn
    '
    Me.lblMaskinnavn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.lblMaskinnavn.AutoSize = True
    Me.lblMaskinnavn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Maskinnavn", True))
    Me.lblMaskinnavn.Location = New System.Drawing.Point(135, 195)
    Me.lblMaskinnavn.Name = "lblMaskinnavn"
    Me.lblMaskinnavn.Size = New System.Drawing.Size(65, 13)
    Me.lblMaskinnavn.TabIndex = 4
    Me.lblMaskinnavn.Text = "Maskinnavn"
    '
    'Label4
    '
    Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(15, 214)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(97, 13)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = "Sikkerhetskopi sett"
    '
    'txtBeskrivelse
    '
    Me.txtBeskrivelse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtBeskrivelse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Beskrivelse", True))
    Me.txtBeskrivelse.Location = New System.Drawing.Point(138, 211)
    Me.txtBeskrivelse.Name = "txtBeskrivelse"
    Me.txtBeskrivelse.Size = New System.Drawing.Size(316, 20)
    Me.txtBeskrivelse.TabIndex = 6
    '
    'txtAlraVioKatalog
    '
    Me.txtAlraVioKatalog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtAlraVioKatalog.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AlraVioKatalog", True))
    Me.txtAlraVioKatalog.Location = New System.Drawing.Point(138, 237)
    Me.txtAlraVioKatalog.Name = "txtAlraVioKatalog"
    Me.txtAlraVioKatalog.Size = New System.Drawing.Size(316, 20)
    Me.txtAlraVioKatalog.TabIndex = 8
    '
    'Label5
    '
    Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(15, 240)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(73, 13)
    Me.Label5.TabIndex = 7
    Me.Label5.Text = "AlraVio katalog"
    '
    'txtBackupLokasjon
    '
    Me.txtBackupLokasjon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtBackupLokasjon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Backuplokasjon", True))
    Me.txtBackupLokasjon.Location = New System.Drawing.Point(138, 263)
    Me.txtBackupLokasjon.Name = "txtBackupLokasjon"
    Me.txtBackupLokasjon.Size = New System.Drawing.Size(316, 20)
    Me.txtBackupLokasjon.TabIndex = 10
    '
    'Label6
    '
    Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(15, 266)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(115, 13)
    Me.Label6.TabIndex = 9
    Me.Label6.Text = "Sikkerhetskopi katalog"
    '
    'chkDatoBane
    '
    Me.chkDatoBane.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.chkDatoBane.AutoSize = True
    Me.chkDatoBane.Checked = True
    Me.chkDatoBane.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkDatoBane.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource1, "Datobane", True))
    Me.chkDatoBane.Location = New System.Drawing.Point(362, 289)
    Me.chkDatoBane.Name = "chkDatoBane"
    Me.chkDatoBane.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkDatoBane.Size = New System.Drawing.Size(92, 17)
    Me.chkDatoBane.TabIndex = 12
    Me.chkDatoBane.Text = "Lag datobane"
    Me.chkDatoBane.UseVisualStyleBackColor = True
    '
    'btnAlraVioKatalog
    '
    Me.btnAlraVioKatalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAlraVioKatalog.Location = New System.Drawing.Point(459, 235)
    Me.btnAlraVioKatalog.Name = "btnAlraVioKatalog"
    Me.btnAlraVioKatalog.Size = New System.Drawing.Size(27, 23)
    Me.btnAlraVioKatalog.TabIndex = 13
    Me.btnAlraVioKatalog.Text = "..."
    Me.btnAlraVioKatalog.UseVisualStyleBackColor = True
    '
    'btnBackuplokasjon
    '
    Me.btnBackuplokasjon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnBackuplokasjon.Location = New System.Drawing.Point(459, 261)
    Me.btnBackuplokasjon.Name = "btnBackuplokasjon"
    Me.btnBackuplokasjon.Size = New System.Drawing.Size(27, 23)
    Me.btnBackuplokasjon.TabIndex = 14
    Me.btnBackuplokasjon.Text = "..."
    Me.btnBackuplokasjon.UseVisualStyleBackColor = True
    '
    'btnLagre
    '
    Me.btnLagre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnLagre.Location = New System.Drawing.Point(505, 278)
    Me.btnLagre.Name = "btnLagre"
    Me.btnLagre.Size = New System.Drawing.Size(115, 23)
    Me.btnLagre.TabIndex = 15
    Me.btnLagre.Text = "Lagre "
    Me.btnLagre.UseVisualStyleBackColor = True
    '
    'btnLukk
    '
    Me.btnLukk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnLukk.Location = New System.Drawing.Point(505, 308)
    Me.btnLukk.Name = "btnLukk"
    Me.btnLukk.Size = New System.Drawing.Size(115, 23)
    Me.btnLukk.TabIndex = 16
    Me.btnLukk.Text = "Lukk"
    Me.btnLukk.UseVisualStyleBackColor = True
    '
    'FolderBrowserDialog1
    '
    Me.FolderBrowserDialog1.Description = "Bruk denne for å bestemme lokasjon"
    '
    'btnNy
    '
    Me.btnNy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnNy.Location = New System.Drawing.Point(505, 253)
    Me.btnNy.Name = "btnNy"
    Me.btnNy.Size = New System.Drawing.Size(115, 23)
    Me.btnNy.TabIndex = 17
    Me.btnNy.Text = "Ny"
    Me.btnNy.UseVisualStyleBackColor = True
    '
    'Label7
    '
    Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label7.Location = New System.Drawing.Point(28, 290)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(322, 49)
    Me.Label7.TabIndex = 18
    Me.Label7.Text = "Sikkerhetskopi katalog benytter seg av ""Sikkerhetskopi sett"" som en ekstra underka" & _
        "talog. Dette gjøres for å kunne opprettholde forskjellige sikkerhetskopier fra fo" & _
        "rskjellige installasjoner."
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
    Me.BeskrivelseDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.BeskrivelseDataGridViewTextBoxColumn.DataPropertyName = "Beskrivelse"
    Me.BeskrivelseDataGridViewTextBoxColumn.HeaderText = "Skopi sett"
    Me.BeskrivelseDataGridViewTextBoxColumn.Name = "BeskrivelseDataGridViewTextBoxColumn"
    Me.BeskrivelseDataGridViewTextBoxColumn.ReadOnly = True
    '
    'AlraVioKatalogDataGridViewTextBoxColumn
    '
    Me.AlraVioKatalogDataGridViewTextBoxColumn.DataPropertyName = "AlraVioKatalog"
    Me.AlraVioKatalogDataGridViewTextBoxColumn.HeaderText = "AlraVio katalog"
    Me.AlraVioKatalogDataGridViewTextBoxColumn.Name = "AlraVioKatalogDataGridViewTextBoxColumn"
    Me.AlraVioKatalogDataGridViewTextBoxColumn.ReadOnly = True
    '
    'BackuplokasjonDataGridViewTextBoxColumn
    '
    Me.BackuplokasjonDataGridViewTextBoxColumn.DataPropertyName = "Backuplokasjon"
    Me.BackuplokasjonDataGridViewTextBoxColumn.HeaderText = "Sikkerhetskopi katalog"
    Me.BackuplokasjonDataGridViewTextBoxColumn.Name = "BackuplokasjonDataGridViewTextBoxColumn"
    Me.BackuplokasjonDataGridViewTextBoxColumn.ReadOnly = True
    '
    'DatobaneDataGridViewCheckBoxColumn
    '
    Me.DatobaneDataGridViewCheckBoxColumn.DataPropertyName = "Datobane"
    Me.DatobaneDataGridViewCheckBoxColumn.HeaderText = "Datobane"
    Me.DatobaneDataGridViewCheckBoxColumn.Name = "DatobaneDataGridViewCheckBoxColumn"
    Me.DatobaneDataGridViewCheckBoxColumn.Width = 70
    '
    'USBInst
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(632, 343)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.btnNy)
    Me.Controls.Add(Me.btnLukk)
    Me.Controls.Add(Me.btnLagre)
    Me.Controls.Add(Me.btnBackuplokasjon)
    Me.Controls.Add(Me.btnAlraVioKatalog)
    Me.Controls.Add(Me.chkDatoBane)
    Me.Controls.Add(Me.txtBackupLokasjon)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.txtAlraVioKatalog)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.txtBeskrivelse)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.lblMaskinnavn)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.DataGridView1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "USBInst"
    Me.Text = "Instillinger for denne USB lagringsenheten"
    CType(Me.InstillingerDS1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents InstillingerDS1 As Sikkerhetskopi.Data.InstillingerDS
  Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents lblMaskinnavn As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents txtBeskrivelse As System.Windows.Forms.TextBox
  Friend WithEvents txtAlraVioKatalog As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents txtBackupLokasjon As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents chkDatoBane As System.Windows.Forms.CheckBox
  Friend WithEvents btnAlraVioKatalog As System.Windows.Forms.Button
  Friend WithEvents btnBackuplokasjon As System.Windows.Forms.Button
  Friend WithEvents btnLagre As System.Windows.Forms.Button
  Friend WithEvents btnLukk As System.Windows.Forms.Button
  Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
  Friend WithEvents btnNy As System.Windows.Forms.Button
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents MaskinnavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BeskrivelseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AlraVioKatalogDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BackuplokasjonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DatobaneDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
