Namespace clickGame
    
    Public Class gameForm
        
        ''' <summary>
        ''' Counts clicks since this form was created; it is never reset.
        ''' </summary>
        Private score As Integer
        
        Private Sub clickButton_Click(sender As Object, e As EventArgs) Handles clickButton.Click
            ' Each click adds one and rewrites the label, so two clicks show "Score: 2".
            score += 1
            scoreLabel.Text = "Score: " & score
        End Sub
    End Class
End Namespace
