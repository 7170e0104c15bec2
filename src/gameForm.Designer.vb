Namespace clickGame
    
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>  _
    Partial Class gameForm
        Inherits System.Windows.Forms.Form
        
        <System.Diagnostics.DebuggerStepThrough()>  _
        Private Sub InitializeComponent()
            Me.scoreLabel = New System.Windows.Forms.Label()
            Me.clickButton = New System.Windows.Forms.Button()
            Me.SuspendLayout()
            '
            'scoreLabel
            '
            Me.scoreLabel.AutoSize = True
            Me.scoreLabel.Location = New System.Drawing.Point(12, 12)
            Me.scoreLabel.Name = "scoreLabel"
            Me.scoreLabel.Text = "Score: 0"
            '
            'clickButton
            '
            Me.clickButton.Location = New System.Drawing.Point(12, 40)
            Me.clickButton.Name = "clickButton"
            Me.clickButton.Size = New System.Drawing.Size(120, 40)
            Me.clickButton.Text = "Click me"
            '
            'gameForm
            '
            Me.ClientSize = New System.Drawing.Size(240, 100)
            Me.Controls.Add(Me.scoreLabel)
            Me.Controls.Add(Me.clickButton)
            Me.Name = "gameForm"
            Me.Text = "clickGame"
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub
        
        Friend WithEvents scoreLabel As System.Windows.Forms.Label
        Friend WithEvents clickButton As System.Windows.Forms.Button
    End Class
End Namespace
