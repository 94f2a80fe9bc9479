''' <summary>
''' Starts the application as its entry point does with My.Application.Run, and inspects the window
''' through a handler on Application.Idle. The handler removes itself first, so it runs only on the
''' first idle pass. It then passes the first open form to the caller's function, keeps the result
''' in a captured local and closes the window so that Run can return. The button test expects 60
''' image buttons inside the form's first control, one of them captioned VolumeUp. The settings test
''' records SettingsSaving and requires it to be unfired while the window is open and fired once Run
''' has returned.
''' </summary>
Public Class StartTests

    'Runs the program as its Sub Main does; once its window is up, reads it with look and closes it.
    Private Shared Function RunAndClose(Of T)(ByVal look As Func(Of Form, T)) As T
        Dim seen As T
        Dim closing As EventHandler = Nothing
        closing = Sub(sender, e)
                      RemoveHandler Application.Idle, closing
                      Dim window = My.Application.OpenForms(0)
                      seen = look(window)
                      window.Close()
                  End Sub
        AddHandler Application.Idle, closing
        My.Application.Run(New String() {})
        Return seen
    End Function

    <Fact>
    Public Sub StartOpensMainFormWithEveryButton()
        Dim buttons = RunAndClose(Function(window) If(TypeOf window Is MainForm, window.Controls(0).Controls.OfType(Of Button)().ToArray(), Nothing))
        Assert.Equal(60, buttons.Length)
        Assert.All(buttons, Sub(b) Assert.IsType(Of Bitmap)(b.Image))
        Assert.Contains(buttons, Function(b) b.Text = "VolumeUp")
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesTheSettings()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        Assert.False(RunAndClose(Function(window) saved))
        Assert.True(saved)
    End Sub
End Class
