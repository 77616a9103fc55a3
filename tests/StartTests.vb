Public Class StartTests
    Inherits FormTests

    <Fact>
    Public Sub ProgramShowsStoredSettingsAndButton1EndsIt()
        Stored.TextureFilter = "Anisotropic"
        Stored.Dist = 12.5
        Stored.Save()
        Dim form As Thlips4D.Form2 = Thlips4D.My.MyProject.Forms.Form2
        Dim shown As String = Nothing
        AddHandler form.Shown, Sub()
                                   shown = form.comboTextureFilter.Text & " " & form.numericDist.Text
                                   ' The click is left to the program's own message loop, which ends once the window closes.
                                   Dim pt As Point = form.Button1.PointToScreen(New Point(10, 10))
                                   Process.Start("xdotool", String.Format("sleep 0.5 mousemove {0} {1} click 1", pt.X, pt.Y))
                               End Sub
        ' Should Button1 fail to close the window, it is closed after a while and the test fails.
        Dim stuck As Boolean = False
        Dim guard As New Timer With {.Interval = 10000}
        AddHandler guard.Tick, Sub()
                                   stuck = True
                                   form.Close()
                               End Sub
        guard.Start()
        ' The program's own Main, which returns once the window is closed.
        GetType(Thlips4D.Form2).GetMethod("Main", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)
        Assert.Equal("Anisotropic 12.50", shown)
        guard.Dispose()
        Assert.False(stuck)
    End Sub
End Class
