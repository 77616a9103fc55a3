''' <summary>
''' Drives the background-capture link on TabPage4 with real mouse clicks, queuing answers with
''' WhenDialogs before each click so the Ui timer answers the modal dialogs in the order they open.
''' The first test goes through the prompt, the save dialog and the confirmation, then checks the
''' saved PNG, the image path box and the reloaded setting. The second cancels under Japanese
''' culture and checks that no path was set and the window stays shown.
''' </summary>
Public Class CaptureTests
    Inherits FormTests

    <Fact>
    Public Sub LinkCapturesTheScreenIntoThePngThatBecomesTheBackground()
        Stored.Background = 0
        Dim form As Thlips4D.Form2 = OpenForm2()
        form.TabControl3.SelectedTab = form.TabPage4
        ' Taken before the capture, so the same screen point in the PNG can show that the window
        ' was gone.
        Dim buttonFace As Color = Snap(form.Button1).GetPixel(5, 5)
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Dim seen As New List(Of String)
        Dim offered As New List(Of String)
        ' Answers go in opening order; seen collects three messages, so seen(2) holds the fourth
        ' dialog's text.
        WhenDialogs(Press("OK", seen), Press("OK", seen), ChooseFile(path, offered), Press("OK", seen))
        MoveTo(form.LinkLabel1, 20, form.LinkLabel1.Height \ 2)
        Xdo("click 1")
        Assert.True(AllAnswered())
        Assert.Equal("Minimize all windows without this and click [OK] to make the background image.", seen(0))
        Assert.Matches("^\w{8}\.\w{3}\.png$", offered(0))
        Assert.Equal("It was saved. Restart Thlips4D.", seen(2))
        Using capture As New Bitmap(path)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, capture.Size)
            ' The window was hidden while the screen was captured.
            Dim pt As Point = form.Button1.PointToScreen(New Point(5, 5))
            Assert.NotEqual(buttonFace.ToArgb(), capture.GetPixel(pt.X, pt.Y).ToArgb())
        End Using
        Assert.Equal(path, form.textBgImage.Text)
        Stored.Reload()
        Assert.Equal(path, Stored.BgImage)
    End Sub

    <Fact>
    Public Sub CancelCapturesNothingAndThePromptIsJapaneseOutsideEnglish()
        Stored.Background = 0
        Dim form As Thlips4D.Form2 = OpenForm2("ja-JP")
        form.TabControl3.SelectedTab = form.TabPage4
        Dim seen As New List(Of String)
        WhenDialogs(Press("Cancel", seen))
        MoveTo(form.LinkLabel1, 20, form.LinkLabel1.Height \ 2)
        Xdo("click 1")
        Pump(1500)
        Assert.Equal(Thlips4D.My.Resources.EnhFlip3D, seen.Single())
        Assert.Contains("OK", seen(0))
        Assert.DoesNotContain("Minimize", seen(0))
        Assert.Empty(Unexpected)
        Assert.Equal("", form.textBgImage.Text)
        Assert.True(form.Visible)
    End Sub
End Class
