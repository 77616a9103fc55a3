''' <summary>
''' Checks that the settings window keeps its values across a reopen, enables and disables dependent
''' controls from its check boxes and background mode, and resets to defaults only after a confirmed
''' prompt. Each test sets fields directly or through Stored, then reads back both the form and
''' Stored after Reload, so a pass shows the value reached the saved settings as well as the screen.
''' </summary>
Public Class SettingsTests
    Inherits FormTests

    <Fact>
    Public Sub ChangesOnEveryTabAreThereAfterRestart()
        Dim form As Thlips4D.Form2 = OpenForm2()
        form.comboTextureFilter.SelectedItem = "GaussianQuad"
        form.checkUpdate.Checked = False
        form.scrollOpacity.Value = 100
        form.scrollBackOpacity.Value = 50
        form.checkTrail.Checked = True
        form.trackTrailPercent.Value = 10
        form.checkSmoothMove.Checked = False
        form.checkStack.Checked = True
        form.checkFasterRotation.Checked = True
        form.numericMainFrames.Value = 7
        form.numericMoveFrames.Value = 8
        form.numericFPS.Value = 9
        form.checkSmoothMain.Checked = False
        form.checkReverse.Checked = True
        form.checkTopDesk.Checked = True
        form.comboModifier.SelectedIndex = 3
        form.numericPosX.Value = 1.5D
        form.numericPosY.Value = -2
        form.numericPosZ.Value = 3
        form.numericCamX.Value = -10
        form.numericCamY.Value = 100
        form.numericDist.Value = 20
        form.numericInterval.Value = 1.25D
        form.numericWindows.Value = 7
        form.numericPov.Value = 60
        form.numericShiftX.Value = 0.5D
        form.numericShiftY.Value = -0.5D
        form.numericShiftXQ.Value = 0.1D
        form.numericShiftYQ.Value = -0.1D
        form.comboThumbnailPos.SelectedItem = "Left"
        form.numericThumbnailSize.Value = 200
        form.checkThumbnailFade.Checked = False
        ' The image path box is filled while mode 0 enables it; switching to mode 2 afterwards
        ' must still keep the path.
        form.comboBackground.SelectedIndex = 0
        form.textBgImage.Text = "/tmp/background.png"
        form.comboBackground.SelectedIndex = 2
        form.trackFBOBlur.Value = 20
        form.trackBrightness.Value = 77
        form.Close()

        Stored.Reload()
        ' The unchecked update box is stored as an interval of 0.
        Assert.Equal(0, Stored.UpdateInterval)
        ' The Windows field showed 7, yet the stored count is 6: the field is one more than the
        ' setting.
        Assert.Equal(6, Stored.Windows)
        ' The position is stored as the DockStyle value, Left here.
        Assert.Equal(CInt(DockStyle.Left), Stored.ThumbnailPos)
        form = OpenForm2()
        ' Gathered into one Object array so a single Equal compares values and their types:
        ' NumericUpDown values are Decimal, scroll and track values Integer.
        Dim shown = {form.comboTextureFilter.Text, form.checkUpdate.Checked, form.scrollOpacity.Value, form.scrollBackOpacity.Value,
                     form.checkTrail.Checked, form.trackTrailPercent.Value, form.checkStack.Checked, form.checkFasterRotation.Checked,
                     form.numericMainFrames.Value, form.numericMoveFrames.Value, form.numericFPS.Value, form.checkSmoothMain.Checked,
                     form.checkSmoothMove.Checked, form.checkReverse.Checked, form.checkTopDesk.Checked, form.comboModifier.SelectedIndex,
                     form.numericPosX.Value, form.numericPosY.Value, form.numericPosZ.Value, form.numericCamX.Value, form.numericCamY.Value,
                     form.numericDist.Value, form.numericInterval.Value, form.numericWindows.Value, form.numericPov.Value,
                     form.numericShiftX.Value, form.numericShiftY.Value, form.numericShiftXQ.Value, form.numericShiftYQ.Value,
                     form.checkThumbnail.Checked, form.comboThumbnailPos.Text, form.numericThumbnailSize.Value, form.checkThumbnailFade.Checked,
                     form.comboBackground.SelectedIndex, form.textBgImage.Text, form.trackFBOBlur.Value, form.trackBrightness.Value}
        ' checkThumbnail was never touched, yet comes back checked alongside the stored Left
        ' position.
        Assert.Equal(New Object() {"GaussianQuad", False, 100, 50, True, 10, True, True, 7D, 8D, 9D, False, False, True, True, 3,
                                   1.5D, -2D, 3D, -10D, 100D, 20D, 1.25D, 7D, 60D, 0.5D, -0.5D, 0.1D, -0.1D,
                                   True, "Left", 200D, False, 2, "/tmp/background.png", 20, 77}, shown)
    End Sub

    <Fact>
    Public Sub BoxesAndBackgroundModeTurnTheirControlsOnAndOff()
        ' With no update interval and no thumbnail position, checkUpdate and checkThumbnail open
        ' unchecked.
        Stored.UpdateInterval = 0
        Stored.ThumbnailPos = DockStyle.None
        Dim form As Thlips4D.Form2 = OpenForm2()
        ' One digit per control, 1 when enabled; checkSmoothMove runs opposite to the others.
        Dim state = Function() String.Join(" ", From c As Control In New Control() {form.checkFasterRotation, form.Label2, form.checkSmoothMove,
                                                 form.Panel1, form.Label12, form.trackTrailPercent, form.TableLayoutPanel7}
                                                 Select If(c.Enabled, 1, 0))
        Assert.Equal("0 0 1 0 0 0 0", state())
        ' Unchecking all four afterwards must return to the opening pattern.
        For Each checked As Boolean In {True, False}
            For Each box As CheckBox In {form.checkStack, form.checkUpdate, form.checkTrail, form.checkThumbnail}
                box.Checked = checked
            Next
            Assert.Equal(If(checked, "1 1 0 1 1 1 1", "0 0 1 0 0 0 0"), state())
        Next
        ' Toggling the boxes leaves the stored interval and position as they were set before
        ' opening.
        Assert.Equal(0, Stored.UpdateInterval)
        Assert.Equal(CInt(DockStyle.None), Stored.ThumbnailPos)

        ' Image, colour, blur, image and colour: Button3, textBgImage, buttonBgColor, Label36, LinkLabel1 shown, Label10, trackFBOBlur.
        form.TabControl3.SelectedTab = form.TabPage4
        Dim modes As New List(Of String)
        For mode As Integer = 0 To 3
            form.comboBackground.SelectedIndex = mode
            modes.Add(String.Join(" ", From c As Control In New Control() {form.Button3, form.textBgImage, form.buttonBgColor, form.Label36}
                                       Select If(c.Enabled, 1, 0)) & If(form.LinkLabel1.Visible, " link ", " - ") &
                      String.Join(" ", From c As Control In New Control() {form.Label10, form.trackFBOBlur} Select If(c.Enabled, 1, 0)))
            ' Raised in blur mode so the next mode can be seen to put it back.
            If mode = 2 Then form.trackFBOBlur.Value = 16
        Next
        ' For example, mode 0 enables Button3 and textBgImage and shows the link, while mode 2
        ' enables only Label10 and trackFBOBlur.
        Assert.Equal({"1 1 0 0 link 0 0", "0 0 1 1 - 0 0", "0 0 0 0 - 1 1", "1 1 1 1 - 0 0"}, modes)
        ' Leaving the blur mode puts the blur back to 1.
        Assert.Equal(1, form.trackFBOBlur.Value)
        Assert.Equal(1, Stored.FBOBlur)
    End Sub

    <Fact>
    Public Sub ResetAsksThenPutsBackEveryDefault()
        Dim form As Thlips4D.Form2 = OpenForm2()
        form.numericDist.Value = 30
        form.checkStack.Checked = True
        form.comboBackground.SelectedIndex = 3
        Dim seen As New List(Of String)

        ' No must leave both the field and the stored Dist at 30.
        WhenDialogs(Press("No", seen))
        Click(form.Button2)
        Assert.Equal(30D, form.numericDist.Value)
        Assert.Equal(30.0F, Stored.Dist)

        ' Escape reaches the reset too.
        WhenDialogs(Press("Yes", seen))
        ' Focuses the window by handle and sends Escape; KeyFilter passes it to the form's buttons
        ' as the real message loop would.
        Xdo("windowfocus " & form.Handle.ToString() & " key Escape")
        Assert.True(AllAnswered())
        ' The No prompt and the Yes prompt.
        Assert.Equal(2, seen.Count)
        Assert.Contains("options will be lost", seen(0))
        ' Defaults: Dist 6, Stack off, background mode 2.
        Assert.Equal(6D, form.numericDist.Value)
        Assert.False(form.checkStack.Checked)
        Assert.Equal(2, form.comboBackground.SelectedIndex)
        Assert.True(form.Visible)
        Stored.Reload()
        Assert.Equal(6.0F, Stored.Dist)
        Assert.False(Stored.Stack)
        Assert.Equal(2, Stored.Background)
    End Sub
End Class
