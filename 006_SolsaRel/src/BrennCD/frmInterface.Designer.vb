Namespace BrennCD
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInterface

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInterface))
        Me.LabelStasjonFunnet = New System.Windows.Forms.Label()
        Me.LabelCDstasjon = New System.Windows.Forms.Label()
        Me.ButtonEject = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonBurn = New System.Windows.Forms.Button()
        Me.LabelMelding = New System.Windows.Forms.Label()
        Me.lblVersjon = New System.Windows.Forms.Label()
        Me.lblFramework = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelStasjonFunnet
        '
        Me.LabelStasjonFunnet.AutoSize = True
        Me.LabelStasjonFunnet.Location = New System.Drawing.Point(30, 17)
        Me.LabelStasjonFunnet.Name = "LabelStasjonFunnet"
        Me.LabelStasjonFunnet.Size = New System.Drawing.Size(94, 13)
        Me.LabelStasjonFunnet.TabIndex = 0
        Me.LabelStasjonFunnet.Text = "CD stasjon funnet:"
        '
        'LabelCDstasjon
        '
        Me.LabelCDstasjon.AutoSize = True
        Me.LabelCDstasjon.Location = New System.Drawing.Point(174, 17)
        Me.LabelCDstasjon.Name = "LabelCDstasjon"
        Me.LabelCDstasjon.Size = New System.Drawing.Size(22, 13)
        Me.LabelCDstasjon.TabIndex = 1
        Me.LabelCDstasjon.Text = "C:\"
        '
        'ButtonEject
        '
        Me.ButtonEject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEject.Location = New System.Drawing.Point(314, 12)
        Me.ButtonEject.Name = "ButtonEject"
        Me.ButtonEject.Size = New System.Drawing.Size(75, 23)
        Me.ButtonEject.TabIndex = 2
        Me.ButtonEject.Text = "Løs ut"
        Me.ButtonEject.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.Location = New System.Drawing.Point(314, 70)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 3
        Me.ButtonClose.Text = "Lukk"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonBurn
        '
        Me.ButtonBurn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBurn.Location = New System.Drawing.Point(314, 41)
        Me.ButtonBurn.Name = "ButtonBurn"
        Me.ButtonBurn.Size = New System.Drawing.Size(75, 23)
        Me.ButtonBurn.TabIndex = 4
        Me.ButtonBurn.Text = "Brenn CD"
        Me.ButtonBurn.UseVisualStyleBackColor = True
        '
        'LabelMelding
        '
        Me.LabelMelding.AutoSize = True
        Me.LabelMelding.Location = New System.Drawing.Point(30, 41)
        Me.LabelMelding.Name = "LabelMelding"
        Me.LabelMelding.Size = New System.Drawing.Size(39, 13)
        Me.LabelMelding.TabIndex = 5
        Me.LabelMelding.Text = "Label1"
        Me.LabelMelding.Visible = False
        '
        'lblVersjon
        '
        Me.lblVersjon.AutoSize = True
        Me.lblVersjon.Location = New System.Drawing.Point(33, 92)
        Me.lblVersjon.Name = "lblVersjon"
        Me.lblVersjon.Size = New System.Drawing.Size(42, 13)
        Me.lblVersjon.TabIndex = 6
        Me.lblVersjon.Text = "Versjon"
        '
        'lblFramework
        '
        Me.lblFramework.AutoSize = True
        Me.lblFramework.Location = New System.Drawing.Point(174, 92)
        Me.lblFramework.Name = "lblFramework"
        Me.lblFramework.Size = New System.Drawing.Size(59, 13)
        Me.lblFramework.TabIndex = 7
        Me.lblFramework.Text = "Framework"
        '
        'frmInterface
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 122)
        Me.Controls.Add(Me.lblFramework)
        Me.Controls.Add(Me.lblVersjon)
        Me.Controls.Add(Me.LabelMelding)
        Me.Controls.Add(Me.ButtonBurn)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonEject)
        Me.Controls.Add(Me.LabelCDstasjon)
        Me.Controls.Add(Me.LabelStasjonFunnet)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInterface"
        Me.Text = "Brenn oppgjørsfil til CD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelStasjonFunnet As System.Windows.Forms.Label
    Friend WithEvents LabelCDstasjon As System.Windows.Forms.Label
    Friend WithEvents ButtonEject As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonBurn As System.Windows.Forms.Button
    Friend WithEvents LabelMelding As System.Windows.Forms.Label
    Friend WithEvents lblVersjon As Label
    Friend WithEvents lblFramework As Label

End Class
End Namespace
