<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogViewer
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
        Dim Node1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim NodeVellykket1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim NodeMislykket1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim NodeTilgang1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim Node2 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim PasientHendelserNode1 As Telerik.WinControls.UI.RadTreeNode = New Telerik.WinControls.UI.RadTreeNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LogViewer))
        Me.RadSplitContainer1 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel1 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadSplitContainer2 = New Telerik.WinControls.UI.RadSplitContainer()
        Me.SplitPanel3 = New Telerik.WinControls.UI.SplitPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePickerTOM = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerFOM = New System.Windows.Forms.DateTimePicker()
        Me.SplitPanel4 = New Telerik.WinControls.UI.SplitPanel()
        Me.RadTreeView1 = New Telerik.WinControls.UI.RadTreeView()
        Me.SplitPanel2 = New Telerik.WinControls.UI.SplitPanel()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAvslutt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOm = New System.Windows.Forms.ToolStripButton()
        Me.TilgangsRapport1 = New LogReports.TilgangsRapport()
        Me.MislykketRapport1 = New LogReports.MislykketRapport()
        Me.VellykketRapport1 = New LogReports.VellykketRapport()
        Me.PasientRapport1 = New LogReports.PasientRapport()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPasientNr = New System.Windows.Forms.TextBox()
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer1.SuspendLayout()
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel1.SuspendLayout()
        CType(Me.RadSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadSplitContainer2.SuspendLayout()
        CType(Me.SplitPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel3.SuspendLayout()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel4.SuspendLayout()
        CType(Me.RadTreeView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitPanel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TilgangsRapport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MislykketRapport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VellykketRapport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasientRapport1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadSplitContainer1
        '
        Me.RadSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel1)
        Me.RadSplitContainer1.Controls.Add(Me.SplitPanel2)
        Me.RadSplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.RadSplitContainer1.Name = "RadSplitContainer1"
        '
        '
        '
        Me.RadSplitContainer1.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.RadSplitContainer1.Size = New System.Drawing.Size(964, 526)
        Me.RadSplitContainer1.TabIndex = 0
        Me.RadSplitContainer1.TabStop = False
        Me.RadSplitContainer1.Text = "RadSplitContainer1"
        '
        'SplitPanel1
        '
        Me.SplitPanel1.Controls.Add(Me.RadSplitContainer2)
        Me.SplitPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel1.Name = "SplitPanel1"
        '
        '
        '
        Me.SplitPanel1.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.SplitPanel1.Size = New System.Drawing.Size(190, 526)
        Me.SplitPanel1.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(-0.3018328!, 0.0!)
        Me.SplitPanel1.SizeInfo.SplitterCorrection = New System.Drawing.Size(-263, 0)
        Me.SplitPanel1.TabIndex = 0
        Me.SplitPanel1.TabStop = False
        Me.SplitPanel1.Text = "SplitPanel1"
        '
        'RadSplitContainer2
        '
        Me.RadSplitContainer2.Controls.Add(Me.SplitPanel3)
        Me.RadSplitContainer2.Controls.Add(Me.SplitPanel4)
        Me.RadSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.RadSplitContainer2.Name = "RadSplitContainer2"
        Me.RadSplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.RadSplitContainer2.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.RadSplitContainer2.Size = New System.Drawing.Size(190, 526)
        Me.RadSplitContainer2.TabIndex = 0
        Me.RadSplitContainer2.TabStop = False
        Me.RadSplitContainer2.Text = "RadSplitContainer2"
        '
        'SplitPanel3
        '
        Me.SplitPanel3.Controls.Add(Me.txtPasientNr)
        Me.SplitPanel3.Controls.Add(Me.Label3)
        Me.SplitPanel3.Controls.Add(Me.Label2)
        Me.SplitPanel3.Controls.Add(Me.Label1)
        Me.SplitPanel3.Controls.Add(Me.DateTimePickerTOM)
        Me.SplitPanel3.Controls.Add(Me.DateTimePickerFOM)
        Me.SplitPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SplitPanel3.Name = "SplitPanel3"
        '
        '
        '
        Me.SplitPanel3.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.SplitPanel3.Size = New System.Drawing.Size(190, 97)
        Me.SplitPanel3.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, -0.3145315!)
        Me.SplitPanel3.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, -120)
        Me.SplitPanel3.TabIndex = 0
        Me.SplitPanel3.TabStop = False
        Me.SplitPanel3.Text = "SplitPanel3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Til og med"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fra og med"
        '
        'DateTimePickerTOM
        '
        Me.DateTimePickerTOM.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerTOM.Location = New System.Drawing.Point(78, 34)
        Me.DateTimePickerTOM.Name = "DateTimePickerTOM"
        Me.DateTimePickerTOM.Size = New System.Drawing.Size(76, 22)
        Me.DateTimePickerTOM.TabIndex = 1
        '
        'DateTimePickerFOM
        '
        Me.DateTimePickerFOM.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerFOM.Location = New System.Drawing.Point(78, 8)
        Me.DateTimePickerFOM.Name = "DateTimePickerFOM"
        Me.DateTimePickerFOM.Size = New System.Drawing.Size(76, 22)
        Me.DateTimePickerFOM.TabIndex = 0
        '
        'SplitPanel4
        '
        Me.SplitPanel4.Controls.Add(Me.RadTreeView1)
        Me.SplitPanel4.Location = New System.Drawing.Point(0, 100)
        Me.SplitPanel4.Name = "SplitPanel4"
        '
        '
        '
        Me.SplitPanel4.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.SplitPanel4.Size = New System.Drawing.Size(190, 426)
        Me.SplitPanel4.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.0!, 0.3145315!)
        Me.SplitPanel4.SizeInfo.SplitterCorrection = New System.Drawing.Size(0, 120)
        Me.SplitPanel4.TabIndex = 1
        Me.SplitPanel4.TabStop = False
        Me.SplitPanel4.Text = "SplitPanel4"
        '
        'RadTreeView1
        '
        Me.RadTreeView1.BackColor = System.Drawing.SystemColors.Control
        Me.RadTreeView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadTreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadTreeView1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.RadTreeView1.ForeColor = System.Drawing.Color.Black
        Me.RadTreeView1.Location = New System.Drawing.Point(0, 0)
        Me.RadTreeView1.Name = "RadTreeView1"
        Node1.Expanded = True
        Node1.Name = "Node1"
        NodeVellykket1.Name = "NodeVellykket"
        NodeVellykket1.Text = "Vellykket"
        NodeMislykket1.Name = "NodeMislykket"
        NodeMislykket1.Text = "Mislykket"
        NodeTilgang1.Name = "NodeTilgang"
        NodeTilgang1.Text = "Alle tilgangs hendelser"
        Node1.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {NodeVellykket1, NodeMislykket1, NodeTilgang1})
        Node1.Text = "Tilgangs Rapporter"
        Node2.Expanded = True
        Node2.Name = "Node5"
        PasientHendelserNode1.Name = "PasientHendelserNode"
        PasientHendelserNode1.Text = "Pasient hendelser"
        Node2.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {PasientHendelserNode1})
        Node2.Text = "Pasient hendelser"
        Me.RadTreeView1.Nodes.AddRange(New Telerik.WinControls.UI.RadTreeNode() {Node1, Node2})
        Me.RadTreeView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadTreeView1.RootElement.ForeColor = System.Drawing.Color.Black
        Me.RadTreeView1.ShowRootLines = False
        Me.RadTreeView1.Size = New System.Drawing.Size(190, 426)
        Me.RadTreeView1.TabIndex = 0
        Me.RadTreeView1.Text = "RadTreeView1"
        Me.RadTreeView1.TreeIndent = 10
        '
        'SplitPanel2
        '
        Me.SplitPanel2.Controls.Add(Me.ReportViewer1)
        Me.SplitPanel2.Location = New System.Drawing.Point(193, 0)
        Me.SplitPanel2.Name = "SplitPanel2"
        '
        '
        '
        Me.SplitPanel2.RootElement.MinSize = New System.Drawing.Size(25, 25)
        Me.SplitPanel2.Size = New System.Drawing.Size(771, 526)
        Me.SplitPanel2.SizeInfo.AutoSizeScale = New System.Drawing.SizeF(0.3018327!, 0.0!)
        Me.SplitPanel2.SizeInfo.SplitterCorrection = New System.Drawing.Size(263, 0)
        Me.SplitPanel2.TabIndex = 1
        Me.SplitPanel2.TabStop = False
        Me.SplitPanel2.Text = "SplitPanel2"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(771, 526)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportBook1
        '
        Me.ReportBook1.Reports.AddRange(New Telerik.Reporting.Report() {Me.TilgangsRapport1, Me.MislykketRapport1, Me.VellykketRapport1, Me.PasientRapport1})
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 551)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(964, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAvslutt, Me.ToolStripButtonOm})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(964, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonAvslutt
        '
        Me.ToolStripButtonAvslutt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonAvslutt.Image = CType(resources.GetObject("ToolStripButtonAvslutt.Image"), System.Drawing.Image)
        Me.ToolStripButtonAvslutt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAvslutt.Name = "ToolStripButtonAvslutt"
        Me.ToolStripButtonAvslutt.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButtonAvslutt.Text = "Avslutt"
        '
        'ToolStripButtonOm
        '
        Me.ToolStripButtonOm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonOm.Image = CType(resources.GetObject("ToolStripButtonOm.Image"), System.Drawing.Image)
        Me.ToolStripButtonOm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonOm.Name = "ToolStripButtonOm"
        Me.ToolStripButtonOm.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripButtonOm.Text = "Om"
        '
        'TilgangsRapport1
        '
        Me.TilgangsRapport1.Name = "TilgangsRapport1"
        '
        'MislykketRapport1
        '
        Me.MislykketRapport1.Name = "MislykketRapport1"
        '
        'VellykketRapport1
        '
        Me.VellykketRapport1.Name = "VellykketRapport1"
        '
        'PasientRapport1
        '
        Me.PasientRapport1.Name = "PasientRapport1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Pasient nr"
        '
        'txtPasientNr
        '
        Me.txtPasientNr.Location = New System.Drawing.Point(78, 63)
        Me.txtPasientNr.Name = "txtPasientNr"
        Me.txtPasientNr.Size = New System.Drawing.Size(76, 22)
        Me.txtPasientNr.TabIndex = 5
        Me.txtPasientNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LogViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 573)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.RadSplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LogViewer"
        Me.Text = "Hendelses logg"
        CType(Me.RadSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer1.ResumeLayout(False)
        CType(Me.SplitPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel1.ResumeLayout(False)
        CType(Me.RadSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadSplitContainer2.ResumeLayout(False)
        CType(Me.SplitPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel3.ResumeLayout(False)
        Me.SplitPanel3.PerformLayout()
        CType(Me.SplitPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel4.ResumeLayout(False)
        CType(Me.RadTreeView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitPanel2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TilgangsRapport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MislykketRapport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VellykketRapport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasientRapport1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadSplitContainer1 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel1 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel2 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents RadSplitContainer2 As Telerik.WinControls.UI.RadSplitContainer
    Friend WithEvents SplitPanel3 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents SplitPanel4 As Telerik.WinControls.UI.SplitPanel
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents DateTimePickerFOM As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerTOM As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadTreeView1 As Telerik.WinControls.UI.RadTreeView
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents TilgangsRapport1 As LogReports.TilgangsRapport
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonAvslutt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOm As System.Windows.Forms.ToolStripButton
    Friend WithEvents MislykketRapport1 As LogReports.MislykketRapport
    Friend WithEvents VellykketRapport1 As LogReports.VellykketRapport
    Friend WithEvents PasientRapport1 As LogReports.PasientRapport
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPasientNr As System.Windows.Forms.TextBox

End Class
