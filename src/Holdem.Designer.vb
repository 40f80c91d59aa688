<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Holdem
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Blinds_Button = New System.Windows.Forms.Button()
        Me.BlindsLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Blinds_Button
        '
        Me.Blinds_Button.Location = New System.Drawing.Point(12, 12)
        Me.Blinds_Button.Name = "Blinds_Button"
        Me.Blinds_Button.Size = New System.Drawing.Size(75, 23)
        Me.Blinds_Button.TabIndex = 0
        Me.Blinds_Button.Text = "Blinds..."
        '
        'BlindsLabel
        '
        Me.BlindsLabel.AutoSize = True
        Me.BlindsLabel.Location = New System.Drawing.Point(105, 17)
        Me.BlindsLabel.Name = "BlindsLabel"
        Me.BlindsLabel.Size = New System.Drawing.Size(70, 13)
        Me.BlindsLabel.TabIndex = 1
        Me.BlindsLabel.Text = "Blinds: none"
        '
        'Holdem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 60)
        Me.Controls.Add(Me.Blinds_Button)
        Me.Controls.Add(Me.BlindsLabel)
        Me.Name = "Holdem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Holdem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Blinds_Button As System.Windows.Forms.Button
    Friend WithEvents BlindsLabel As System.Windows.Forms.Label
End Class
