<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Merknader
    Inherits System.Windows.Forms.Form

    'Form overrider dispose for å rydde opp i komponentlisten.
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

    'Kreves av Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'MERK: Følgende prosedyre er påkrevd av Windows Form Designer
    'Den kan endres i Windows Form Designer.  
    'Ikke endre den i kodeeditoren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Merknader))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.txtValgt = New System.Windows.Forms.TextBox()
        Me.txtBrukerGruppe = New System.Windows.Forms.TextBox()
        Me.txtDato = New System.Windows.Forms.TextBox()
        Me.cmdLukk = New Telerik.WinControls.UI.RadButton()
        Me.cmdLagre = New Telerik.WinControls.UI.RadButton()
        Me.txtMerknad = New Telerik.WinControls.UI.RadTextBox()
        Me.chkMerknad = New System.Windows.Forms.CheckedListBox()
        Me.Tbl_BehandlingsSerie_Takstregister_MTableAdapter1 = New TakstregisterEditor.TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_Takstregister_MTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        CType(Me.cmdLukk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdLagre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMerknad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 429)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(634, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label2)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtValgt)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtBrukerGruppe)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtDato)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.cmdLukk)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.cmdLagre)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtMerknad)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.chkMerknad)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(634, 429)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(634, 429)
        Me.ToolStripContainer1.TabIndex = 3
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        Me.ToolStripContainer1.TopToolStripPanelVisible = False
        '
        'txtValgt
        '
        Me.txtValgt.Location = New System.Drawing.Point(195, 13)
        Me.txtValgt.Name = "txtValgt"
        Me.txtValgt.Size = New System.Drawing.Size(18, 20)
        Me.txtValgt.TabIndex = 4
        Me.txtValgt.Visible = False
        '
        'txtBrukerGruppe
        '
        Me.txtBrukerGruppe.Location = New System.Drawing.Point(169, 38)
        Me.txtBrukerGruppe.Name = "txtBrukerGruppe"
        Me.txtBrukerGruppe.Size = New System.Drawing.Size(20, 20)
        Me.txtBrukerGruppe.TabIndex = 3
        Me.txtBrukerGruppe.Visible = False
        '
        'txtDato
        '
        Me.txtDato.Location = New System.Drawing.Point(169, 12)
        Me.txtDato.Name = "txtDato"
        Me.txtDato.Size = New System.Drawing.Size(20, 20)
        Me.txtDato.TabIndex = 2
        Me.txtDato.Visible = False
        '
        'cmdLukk
        '
        Me.cmdLukk.Location = New System.Drawing.Point(512, 42)
        Me.cmdLukk.Name = "cmdLukk"
        Me.cmdLukk.Size = New System.Drawing.Size(110, 24)
        Me.cmdLukk.TabIndex = 1
        Me.cmdLukk.Text = "L&ukk"
        '
        'cmdLagre
        '
        Me.cmdLagre.Location = New System.Drawing.Point(512, 12)
        Me.cmdLagre.Name = "cmdLagre"
        Me.cmdLagre.Size = New System.Drawing.Size(110, 24)
        Me.cmdLagre.TabIndex = 1
        Me.cmdLagre.Text = "&Lagre"
        '
        'txtMerknad
        '
        Me.txtMerknad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMerknad.AutoSize = False
        Me.txtMerknad.Location = New System.Drawing.Point(137, 85)
        Me.txtMerknad.Multiline = True
        Me.txtMerknad.Name = "txtMerknad"
        Me.txtMerknad.Size = New System.Drawing.Size(494, 341)
        Me.txtMerknad.TabIndex = 1
        Me.txtMerknad.TabStop = False
        '
        'chkMerknad
        '
        Me.chkMerknad.FormattingEnabled = True
        Me.chkMerknad.Location = New System.Drawing.Point(3, 32)
        Me.chkMerknad.Name = "chkMerknad"
        Me.chkMerknad.Size = New System.Drawing.Size(128, 394)
        Me.chkMerknad.TabIndex = 0
        '
        'Tbl_BehandlingsSerie_Takstregister_MTableAdapter1
        '
        Me.Tbl_BehandlingsSerie_Takstregister_MTableAdapter1.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Grupper"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(137, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Merknad"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(360, 17)
        Me.ToolStripStatusLabel1.Text = "Trykk på gruppen for å lese merknad. Trykk en gang til for å merke."
        '
        'Merknader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 451)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Merknader"
        Me.Text = "Merknader"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        CType(Me.cmdLukk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdLagre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMerknad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents chkMerknad As System.Windows.Forms.CheckedListBox
    Friend WithEvents txtMerknad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents cmdLukk As Telerik.WinControls.UI.RadButton
    Friend WithEvents cmdLagre As Telerik.WinControls.UI.RadButton
    Friend WithEvents Tbl_BehandlingsSerie_Takstregister_MTableAdapter1 As TakstregisterDataSetTableAdapters.tbl_BehandlingsSerie_Takstregister_MTableAdapter
    Friend WithEvents txtBrukerGruppe As System.Windows.Forms.TextBox
    Friend WithEvents txtDato As System.Windows.Forms.TextBox
    Friend WithEvents txtValgt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
