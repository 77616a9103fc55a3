' A settings form that copies My.Settings into its controls and writes control changes straight
' back. LoadSettings fills the controls. Nearly every change handler then calls SaveSettings,
' which copies all controls back into My.Settings and saves them. The loaded flag makes
' SaveSettings do nothing while the controls are being filled, so the events raised during filling
' cannot overwrite stored values. The 3D tab draws a layout preview on Panel3 with Update3D and
' Project3D, which read My.Settings rather than the controls. Dragging on that panel writes camera
' angles straight into My.Settings, and the controls are reloaded when the mouse is released.
Partial Public Class Form2
    ''' <summary>
    ''' Load and display the settings
    ''' </summary>
    Public Sub LoadSettings()
        comboTextureFilter.SelectedItem = My.Settings.TextureFilter
        buttonColorKey.BackColor = My.Settings.ColorKey
        ' An UpdateInterval of 0 means updating is off. In that case the box shows 500 as a
        ' starting value; SaveSettings stores 0 again for as long as checkUpdate stays clear.
        If My.Settings.UpdateInterval = 0 Then
            checkUpdate.Checked = False
            numericUpdateInterval.Value = 500
        Else
            checkUpdate.Checked = True
            numericUpdateInterval.Value = My.Settings.UpdateInterval
        End If

        scrollOpacity.Value = My.Settings.Opacity
        scrollBackOpacity.Value = My.Settings.BackOpacity
        checkTrail.Checked = My.Settings.Trail
        trackTrailPercent.Value = My.Settings.TrailPercent
        trackFBOBlur.Value = My.Settings.FBOBlur

        checkStack.Checked = My.Settings.Stack
        checkFasterRotation.Checked = My.Settings.FasterRotation
        numericMainFrames.Value = My.Settings.MainFrames
        numericMoveFrames.Value = My.Settings.MoveFrames
        numericFPS.Value = My.Settings.FPS
        checkSmoothMain.Checked = My.Settings.SmoothMain
        checkSmoothMove.Checked = My.Settings.SmoothMove
        checkReverse.Checked = My.Settings.Reverse
        comboModifier.SelectedIndex = My.Settings.Modifier

        numericPosX.Value = My.Settings.PosX
        numericPosY.Value = My.Settings.PosY
        numericPosZ.Value = My.Settings.PosZ
        numericCamX.Value = My.Settings.CamX
        numericCamY.Value = My.Settings.CamY
        numericDist.Value = My.Settings.Dist
        numericInterval.Value = My.Settings.Interval
        ' Windows is stored as a count minus one, so a stored 2 shows as 3. SaveSettings subtracts
        ' the 1 again, and Update3D loops 0 To Windows, which draws three frames in that case.
        numericWindows.Value = My.Settings.Windows + 1
        numericPov.Value = My.Settings.Pov
        numericShiftX.Value = My.Settings.ShiftX
        numericShiftY.Value = My.Settings.ShiftY
        numericShiftXQ.Value = My.Settings.ShiftXQ
        numericShiftYQ.Value = My.Settings.ShiftYQ
        checkTopDesk.Checked = My.Settings.TopDesk

        ' DockStyle.None stands for "no thumbnail". The combo items must be DockStyle names,
        ' because SaveSettings parses the selected text back with Enum.Parse. When the thumbnail
        ' is off, "Bottom" is preselected so that turning it on has a valid position.
        checkThumbnail.Checked = My.Settings.ThumbnailPos <> DockStyle.None
        comboThumbnailPos.SelectedItem = IIf(My.Settings.ThumbnailPos <> DockStyle.None, CType(My.Settings.ThumbnailPos, DockStyle).ToString, "Bottom")
        numericThumbnailSize.Value = My.Settings.ThumbnailSize
        checkThumbnailFade.Checked = My.Settings.ThumbnailFade

        comboBackground.SelectedIndex = My.Settings.Background
        buttonBgColor.BackColor = My.Settings.BgColor
        textBgImage.Text = My.Settings.BgImage
        trackBrightness.Value = My.Settings.Brightness
    End Sub

    ''' <summary>
    ''' Save the settings
    ''' </summary>
    Public Sub SaveSettings()
        ' Setting each control in LoadSettings raises its change event, which calls here. Without
        ' this guard, the first assignment would copy every control, most still holding designer
        ' values, into My.Settings before they had been loaded.
        If Not loaded Then Exit Sub
        My.Settings.TextureFilter = comboTextureFilter.SelectedItem
        My.Settings.ColorKey = buttonColorKey.BackColor
        ' Stores 0 when updating is unchecked, which is the value LoadSettings tests to clear the
        ' checkbox again.
        My.Settings.UpdateInterval = IIf(checkUpdate.Checked, numericUpdateInterval.Value, 0)
        My.Settings.Opacity = scrollOpacity.Value
        My.Settings.BackOpacity = scrollBackOpacity.Value
        My.Settings.Trail = checkTrail.Checked
        My.Settings.TrailPercent = trackTrailPercent.Value
        My.Settings.FBOBlur = trackFBOBlur.Value
        My.Settings.Stack = checkStack.Checked
        My.Settings.FasterRotation = checkFasterRotation.Checked
        My.Settings.MainFrames = numericMainFrames.Value
        My.Settings.MoveFrames = numericMoveFrames.Value
        My.Settings.FPS = numericFPS.Value
        My.Settings.SmoothMain = checkSmoothMain.Checked
        My.Settings.SmoothMove = checkSmoothMove.Checked
        My.Settings.Reverse = checkReverse.Checked
        My.Settings.TopDesk = checkTopDesk.Checked
        My.Settings.Modifier = comboModifier.SelectedIndex

        My.Settings.PosX = numericPosX.Value
        My.Settings.PosY = numericPosY.Value
        My.Settings.PosZ = numericPosZ.Value
        My.Settings.CamX = numericCamX.Value
        My.Settings.CamY = numericCamY.Value
        My.Settings.Dist = numericDist.Value
        My.Settings.Interval = numericInterval.Value
        ' Undoes the +1 added by LoadSettings, so the stored value stays one less than the count
        ' shown.
        My.Settings.Windows = numericWindows.Value - 1
        My.Settings.Pov = numericPov.Value
        My.Settings.ShiftX = numericShiftX.Value
        My.Settings.ShiftY = numericShiftY.Value
        My.Settings.ShiftXQ = numericShiftXQ.Value
        My.Settings.ShiftYQ = numericShiftYQ.Value

        ' Turns the combo text back into a DockStyle, or stores None when the thumbnail is
        ' unchecked, which is the reverse of the mapping in LoadSettings.
        My.Settings.ThumbnailPos = IIf(checkThumbnail.Checked, [Enum].Parse(GetType(DockStyle), comboThumbnailPos.SelectedItem), DockStyle.None)
        My.Settings.ThumbnailSize = numericThumbnailSize.Value
        My.Settings.ThumbnailFade = checkThumbnailFade.Checked

        My.Settings.Background = comboBackground.SelectedIndex
        My.Settings.BgColor = buttonBgColor.BackColor
        My.Settings.BgImage = textBgImage.Text
        My.Settings.Brightness = trackBrightness.Value

        ' The settings are written to storage on every call, so each control change is saved at
        ' once.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Stays False until the first LoadSettings in Form2_Load has finished, and is cleared again
    ''' around every later reload so that SaveSettings does nothing during it.
    ''' </summary>
    Dim loaded As Boolean = False

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
        ' Set only after loading, so the change events raised by LoadSettings skip saving.
        loaded = True
    End Sub

    Private Sub checkStack_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkStack.CheckedChanged
        checkFasterRotation.Enabled = checkStack.Checked
        Label2.Enabled = checkStack.Checked
        ' Smooth movement can only be chosen when stacking is off; faster rotation only when it is
        ' on.
        checkSmoothMove.Enabled = Not checkStack.Checked
        SaveSettings()
    End Sub

    Private Sub comboTextureFilter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboTextureFilter.SelectedIndexChanged
        SaveSettings()
    End Sub

    Private Sub buttonColorKey_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonColorKey.Click
        ' The dialog opens on the current color, and the setting changes only when the user
        ' confirms with OK.
        cdlg.Color = buttonColorKey.BackColor
        If cdlg.ShowDialog = DialogResult.OK Then
            buttonColorKey.BackColor = cdlg.Color
            SaveSettings()
        End If
    End Sub

    Private Sub scrollOpacity_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles scrollOpacity.ValueChanged
        SaveSettings()
    End Sub

    Private Sub checkFasterRotation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkFasterRotation.CheckedChanged
        SaveSettings()
    End Sub

    Private Sub numericMainFrames_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericMainFrames.ValueChanged
        SaveSettings()
    End Sub


    Private Sub numericMoveFrames_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericMoveFrames.ValueChanged
        SaveSettings()
    End Sub

    Private Sub numericFPS_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericFPS.ValueChanged
        SaveSettings()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub checkUpdate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkUpdate.CheckedChanged
        ' Only the enabled state changes here; the interval keeps its value but is saved as 0
        ' while unchecked.
        Panel1.Enabled = checkUpdate.Checked
        Label12.Enabled = checkUpdate.Checked
        SaveSettings()
    End Sub

    Private Sub numericUpdateInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericUpdateInterval.ValueChanged
        SaveSettings()
    End Sub

    ''' <summary>
    ''' The thirteen layout controls share this handler and the ValueChanged one below. SaveSettings
    ''' runs first because Update3D reads My.Settings, not the controls, so the preview would
    ''' otherwise show the previous value.
    ''' </summary>
    Private Sub numericPosX_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles numericPosX.Scroll, numericPosY.Scroll, numericPosZ.Scroll, numericCamX.Scroll, numericCamY.Scroll, numericDist.Scroll, numericInterval.Scroll, numericWindows.Scroll, numericPov.Scroll, numericShiftX.Scroll, numericShiftY.Scroll, numericShiftXQ.Scroll, numericShiftYQ.Scroll
        SaveSettings()
        Update3D()
    End Sub

    Private Sub numericPosX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericPosX.ValueChanged, numericPosY.ValueChanged, numericPosZ.ValueChanged, numericCamX.ValueChanged, numericCamY.ValueChanged, numericDist.ValueChanged, numericInterval.ValueChanged, numericWindows.ValueChanged, numericPov.ValueChanged, numericShiftX.ValueChanged, numericShiftY.ValueChanged, numericShiftXQ.ValueChanged, numericShiftYQ.ValueChanged
        SaveSettings()
        Update3D()
    End Sub

    ''' <summary>
    ''' Drag state: the mouse position at the last event and the camera angles being built up during
    ''' the drag.
    ''' </summary>
    Dim m_ox, m_oy As Integer
    Dim m_angx, m_angy As Single

    Private Sub Panel3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        m_ox = e.X
        m_oy = e.Y
        ' A drag starts from the saved camera angles, not from the numeric boxes.
        m_angx = My.Settings.CamX
        m_angy = My.Settings.CamY
    End Sub

    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' One pixel of vertical movement tilts the camera one degree. The tilt is held just
            ' short of straight up or down.
            m_angx += e.Y - m_oy
            If m_angx > 89.99 Then m_angx = 89.99
            If m_angx < -89.99 Then m_angx = -89.99
            ' Horizontal movement turns the camera and is wrapped into the range -180 up to but
            ' not including 180. For example, 179 plus 3 pixels gives 182, which becomes -178.
            m_angy += e.X - m_ox
            If m_angy >= 180 Then m_angy -= 360
            If m_angy < -180 Then m_angy += 360
            ' The angles go straight into My.Settings without touching the numeric boxes, so the
            ' preview follows the mouse while the boxes stay unchanged until MouseUp.
            My.Settings.CamX = m_angx
            My.Settings.CamY = m_angy
            ' Resetting the reference point makes the next move count only the pixels since this
            ' event.
            m_ox = e.X
            m_oy = e.Y
            Update3D()
            ' Lets pending window messages be handled between drag steps.
            Application.DoEvents()
        End If
    End Sub

    Private Sub Panel3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseUp
        Update3D()
        ' The controls are reloaded with loaded cleared, so the ValueChanged events from
        ' numericCamX and numericCamY redraw but do not save. The angles already in My.Settings
        ' are then written to storage once.
        loaded = False
        LoadSettings()
        loaded = True
        My.Settings.Save()
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        Update3D()
    End Sub

    ''' <summary>
    ''' Draw the layout preview of the 3D tab on Panel3 from the stored settings
    ''' </summary>
    Public Sub Update3D()
        ' Before the panel has a window there is nothing to draw on; its first Paint draws.
        If Not Panel3.IsHandleCreated Then Exit Sub
        ' Each frame is one unit high and as wide as the primary screen is for its height.
        Dim halfWidth As Double = Screen.PrimaryScreen.Bounds.Width / Screen.PrimaryScreen.Bounds.Height / 2
        ' Draws through a Graphics object created for the panel instead of the Paint arguments, so
        ' it can also be called from the value handlers. The Graphics object is disposed at the
        ' end.
        Dim g As Graphics = Panel3.CreateGraphics()
        g.Clear(Panel3.BackColor)
        ' One rectangle per frame; Windows holds the frame count minus one.
        For i As Integer = 0 To My.Settings.Windows
            ' Each frame is moved by a linear and a quadratic step from the base position. For
            ' example, with PosX 0, ShiftX 0.5 and ShiftXQ 0.1, frame 2 sits at 0 + 1 + 0.4 = 1.4.
            ' Each frame is placed Interval further along negative z.
            Dim x As Double = My.Settings.PosX + My.Settings.ShiftX * i + My.Settings.ShiftXQ * i * i
            Dim y As Double = My.Settings.PosY + My.Settings.ShiftY * i + My.Settings.ShiftYQ * i * i
            Dim z As Double = My.Settings.PosZ - My.Settings.Interval * i
            ' The corners run top-left, top-right, bottom-right, bottom-left, so joining k to (k +
            ' 1) Mod 4 traces the outline. With a 1920×1080 screen, halfWidth is about 0.889.
            Dim corners() As PointF = New PointF(3) {}
            Dim visible() As Boolean = New Boolean(3) {}
            For k As Integer = 0 To 3
                visible(k) = Project3D(x + If(k = 0 Or k = 3, -halfWidth, halfWidth), y + If(k < 2, 0.5, -0.5), z, corners(k))
            Next
            For k As Integer = 0 To 3
                ' An edge is drawn only when both of its ends are in front of the camera. Edges
                ' that cross behind it are dropped whole, not clipped.
                If visible(k) And visible((k + 1) Mod 4) Then g.DrawLine(SystemPens.WindowText, corners(k), corners((k + 1) Mod 4))
            Next
        Next
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Project a point of the layout onto Panel3; False when it lies behind the camera
    ''' </summary>
    Private Function Project3D(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByRef pt As PointF) As Boolean
        ' The camera looks at the origin from Dist away, turned CamY about Y and tilted CamX about X.
        Dim turn As Double = My.Settings.CamY * Math.PI / 180
        ' Both angles are stored in degrees and converted to radians here.
        Dim tilt As Double = My.Settings.CamX * Math.PI / 180
        ' Rotates the point about the Y axis by the turn angle; the vertical coordinate is not
        ' affected.
        Dim tx As Double = x * Math.Cos(turn) + z * Math.Sin(turn)
        Dim tz As Double = z * Math.Cos(turn) - x * Math.Sin(turn)
        ' Tilts the turned point about the X axis. ty becomes the upward screen coordinate, and
        ' the other component feeds the depth below.
        Dim ty As Double = y * Math.Cos(tilt) - tz * Math.Sin(tilt)
        ' Depth is measured from a camera Dist units from the origin. With both angles at 0 and
        ' Dist 5, a point at z = 0 has depth 5, and a point at z = 1 has depth 4.
        Dim depth As Double = My.Settings.Dist - (y * Math.Sin(tilt) + tz * Math.Cos(tilt))
        ' Points closer than 0.01 or behind the camera are rejected. pt is left unchanged and the
        ' caller skips that corner's edges.
        If depth < 0.01 Then Return False
        ' Pov is the vertical field of view, spread over the panel's height.
        Dim focal As Double = Panel3.ClientSize.Height / 2 / Math.Tan(My.Settings.Pov * Math.PI / 360)
        ' The origin is the panel's center, and y is flipped because panel coordinates grow
        ' downward. With tx = 1, depth = 5 and focal 173.2, the point lands about 34.6 pixels
        ' right of center.
        pt = New PointF(Panel3.ClientSize.Width / 2 + focal * tx / depth, Panel3.ClientSize.Height / 2 - focal * ty / depth)
        Return True
    End Function

    Private Sub scrollBackOpacity_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles scrollBackOpacity.ValueChanged
        SaveSettings()
    End Sub

    Private Sub checkSmoothMain_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkSmoothMain.CheckedChanged
        SaveSettings()
    End Sub

    Private Sub checkSmoothMove_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkSmoothMove.CheckedChanged
        SaveSettings()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The English prompt is shown for English UI cultures and the Japanese one for all others.
        ' Both branches do the same work.
        If Globalization.CultureInfo.CurrentUICulture.Name.StartsWith("en") Then
            If MsgBox("If do it, the options will be lost. Do you want to do it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation) = MsgBoxResult.Yes Then
                ' After restoring the defaults, the controls are reloaded with saving suppressed,
                ' and one explicit SaveSettings then writes the defaults to storage.
                My.Settings.Reset()
                loaded = False
                LoadSettings()
                loaded = True
                SaveSettings()
            End If
        Else
            If MsgBox("設定をリセットすると現在の設定は失われます。設定をリセットしますか?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation) = MsgBoxResult.Yes Then
                My.Settings.Reset()
                loaded = False
                LoadSettings()
                loaded = True
                SaveSettings()
            End If
        End If
    End Sub

    Private Sub checkReverse_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkReverse.CheckedChanged
        SaveSettings()
    End Sub

    Private Sub checkThumbnail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkThumbnail.CheckedChanged
        TableLayoutPanel7.Enabled = checkThumbnail.Checked
        SaveSettings()
    End Sub

    Private Sub comboThumbnailPos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboThumbnailPos.SelectedIndexChanged
        SaveSettings()
    End Sub

    Private Sub numericThumbnailSize_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericThumbnailSize.ValueChanged
        SaveSettings()
    End Sub

    Private Sub checkThumbnailFade_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkThumbnailFade.CheckedChanged
        SaveSettings()
    End Sub

    Private Sub checkTrail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkTrail.CheckedChanged
        SaveSettings()
        ' Enables the percentage slider only while trails are on. The save comes first, so the
        ' stored value does not depend on this.
        trackTrailPercent.Enabled = checkTrail.Checked
    End Sub

    Private Sub trackTrailPercent_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trackTrailPercent.ValueChanged
        SaveSettings()
    End Sub

    Private Sub trackFBOBlur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trackFBOBlur.ValueChanged
        SaveSettings()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Choosing a file only fills the text box; its TextChanged handler saves the path.
        odlg.FileName = ""
        If odlg.ShowDialog = DialogResult.OK Then
            textBgImage.Text = odlg.FileName
        End If
    End Sub

    Private Sub buttonBgColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonBgColor.Click
        cdlg.Color = buttonBgColor.BackColor
        If cdlg.ShowDialog = DialogResult.OK Then
            buttonBgColor.BackColor = cdlg.Color
            SaveSettings()
        End If
    End Sub

    Private Sub comboBackground_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBackground.SelectedIndexChanged
        ' Background modes 0 and 3 use an image path, 1 and 3 use a color, and 2 uses neither but
        ' is the only mode that enables the blur slider.
        Select Case comboBackground.SelectedIndex
            Case 0
                Button3.Enabled = True
                textBgImage.Enabled = True
                buttonBgColor.Enabled = False
                Label36.Enabled = False
            Case 2
                Button3.Enabled = False
                textBgImage.Enabled = False
                buttonBgColor.Enabled = False
                Label36.Enabled = False
            Case 1
                Button3.Enabled = False
                textBgImage.Enabled = False
                buttonBgColor.Enabled = True
                Label36.Enabled = True
            Case 3
                Button3.Enabled = True
                textBgImage.Enabled = True
                buttonBgColor.Enabled = True
                Label36.Enabled = True
        End Select
        LinkLabel1.Visible = comboBackground.SelectedIndex = 0
        Label10.Enabled = comboBackground.SelectedIndex = 2
        trackFBOBlur.Enabled = comboBackground.SelectedIndex = 2
        ' Outside mode 2 the blur is set back to 1. When this changes the value, it raises the
        ' slider's own save.
        If comboBackground.SelectedIndex <> 2 Then trackFBOBlur.Value = 1
        SaveSettings()
    End Sub

    Private Sub textBgImage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles textBgImage.TextChanged
        SaveSettings()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The prompt text comes from resources and is replaced by an English message for English
        ' UI cultures.
        Dim msgs As String = My.Resources.EnhFlip3D
        If Globalization.CultureInfo.CurrentUICulture.Name.StartsWith("en") Then msgs = "Minimize all windows without this and click [OK] to make the background image."
        If MsgBox(msgs, MsgBoxStyle.OkCancel Or MsgBoxStyle.Information) = MsgBoxResult.Ok Then
            ' The form is hidden, and the one-second wait gives the screen time to redraw without
            ' it before the capture.
            Me.Visible = False
            System.Threading.Thread.Sleep(1000)
            ' Captures the primary screen from its top-left corner at its full size into a 32-bit
            ' bitmap.
            Dim screenImg As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height, System.Drawing.Imaging.PixelFormat.Format32bppRgb)
            Dim g As Graphics = Graphics.FromImage(screenImg)
            g.CopyFromScreen(New Point(0, 0), New Point(0, 0), New Size(screenImg.Width, screenImg.Height))
            g.Dispose()
            Me.Visible = True
            If Globalization.CultureInfo.CurrentUICulture.Name.StartsWith("en") Then
                MsgBox("The application made the background image. Choose the place to save it.", MsgBoxStyle.Information)
            Else
                MsgBox("背景を作成しました。次に表示されるダイアログで、背景をどこに保存するか指定することができます。", MsgBoxStyle.Information)
            End If
            sdlg.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            ' Suggests a random PNG file name in the user's Documents folder.
            sdlg.FileName = System.IO.Path.GetRandomFileName() + ".png"
            If sdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    screenImg.Save(sdlg.FileName, Imaging.ImageFormat.Png)
                    ' Setting the path raises TextChanged, which saves the new background image
                    ' setting.
                    textBgImage.Text = sdlg.FileName
                    If Globalization.CultureInfo.CurrentUICulture.Name.StartsWith("en") Then
                        MsgBox("It was saved. Restart Thlips4D.", MsgBoxStyle.Information)
                    Else
                        MsgBox("保存しました。Thlips4Dを再起動してください。", MsgBoxStyle.Information)
                    End If
                Catch ex As Exception
                    ' If saving fails, the message shows the exception text and the image path
                    ' stays as it was.
                    MsgBox("次のエラーにより保存されませんでした:" + vbCrLf + ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
            ' The capture is released after the save dialog, whether or not a file was written.
            screenImg.Dispose()
        End If
    End Sub

    Private Sub trackBrightness_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trackBrightness.ValueChanged
        SaveSettings()
    End Sub

    Private Sub TableLayoutPanel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel2.Paint

    End Sub

    Private Sub checkTopDesk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkTopDesk.CheckedChanged
        SaveSettings()
    End Sub

    Private Sub comboModifier_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboModifier.SelectedIndexChanged
        SaveSettings()
    End Sub
End Class
