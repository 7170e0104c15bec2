''' <summary>
''' Checks the click game through its real controls: two button presses must change the label from
''' "Score: 0" to "Score: 2", and running the application must show the game form and shut down once
''' that form closes.
''' </summary>
Public Class GameTests
    
    <Fact>
    Public Sub ClicksRaiseTheScore()
        Using form As New clickGame.gameForm()
            form.Show()
            Assert.Equal("Score: 0", form.scoreLabel.Text)
            form.clickButton.PerformClick()
            form.clickButton.PerformClick()
            Assert.Equal("Score: 2", form.scoreLabel.Text)
        End Using
    End Sub
    
    <Fact>
    Public Sub RunOpensGameFormAndEndsWhenItCloses()
        Dim app As New Global.My.MyApplication()
        Dim opened As Form = Nothing
        Dim shutDown As Boolean = False
        ' Only the first idle pass captures and closes the form, because later passes find opened
        ' already set.
        Dim closeIt As EventHandler = Sub() If opened Is Nothing Then opened = app.OpenForms(0) : opened.Close()
        AddHandler Application.Idle, closeIt
        AddHandler app.Shutdown, Sub() shutDown = True
        app.Run(New String() {})
        RemoveHandler Application.Idle, closeIt
        Assert.IsType(Of clickGame.gameForm)(opened)
        Assert.True(shutDown)
    End Sub
End Class
