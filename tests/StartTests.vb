''' <summary>
''' Checks that running the application opens Form1, disposes it, and raises Shutdown once it
''' closes.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub RunOpensForm1AndShutsDownWhenItCloses()
        Dim settings = MySettingsProperty.Settings
        Dim form = MyProject.Forms.Form1
        Dim shutDown = False
        ' Closing the form as soon as it is shown lets Run return without user input.
        AddHandler form.Shown, Sub() form.Close()
        AddHandler MyProject.Application.Shutdown, Sub() shutDown = True
        MyProject.Application.Run(New String() {})
        Assert.True(form.IsDisposed)
        Assert.True(shutDown)
    End Sub

End Class
