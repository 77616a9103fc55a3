Imports System.Linq

Public Class PreviewTests
    Inherits FormTests

    ''' <summary>
    ''' The bounds of what the preview shows over its background
    ''' </summary>
    Private Function Drawn(ByVal form As Thlips4D.Form2) As Rectangle
        Using shot As Bitmap = Snap(form.Panel3)
            Dim background As Integer = form.Panel3.BackColor.ToArgb()
            Dim xs As New List(Of Integer), ys As New List(Of Integer)
            For y As Integer = 0 To shot.Height - 1
                For x As Integer = 0 To shot.Width - 1
                    If shot.GetPixel(x, y).ToArgb() <> background Then xs.Add(x) : ys.Add(y)
                Next
            Next
            If xs.Count = 0 Then Return Rectangle.Empty
            Return Rectangle.FromLTRB(xs.Min(), ys.Min(), xs.Max() + 1, ys.Max() + 1)
        End Using
    End Function

    Private Function OpenPreview(Optional ByVal camY As Single = 0) As Thlips4D.Form2
        Stored.CamX = 0
        Stored.CamY = camY
        Stored.Pov = 90
        Stored.Dist = 2
        Stored.Windows = 0
        Stored.Interval = 1
        Dim form As Thlips4D.Form2 = OpenForm2()
        form.TabControl3.SelectedTab = form.TabPage2
        Return form
    End Function

    <Fact>
    Public Sub FieldsOfThe3DTabRedrawThePreview()
        Dim form As Thlips4D.Form2 = OpenPreview()
        Dim size As Size = form.Panel3.ClientSize
        Dim aspect As Double = Screen.PrimaryScreen.Bounds.Width / Screen.PrimaryScreen.Bounds.Height
        ' A field of view of 90 degrees puts one unit at distance d at half the height over d.
        Dim focal As Double = size.Height / 2
        Dim frame As Rectangle = Drawn(form)
        Assert.InRange(frame.Height, focal / 2 - 2, focal / 2 + 2)
        Assert.InRange(frame.Width, aspect * focal / 2 - 2, aspect * focal / 2 + 2)
        Assert.InRange(frame.Left + frame.Width / 2, size.Width / 2 - 2, size.Width / 2 + 2)

        form.numericDist.Value = 4
        Assert.InRange(Drawn(form).Height, focal / 4 - 2, focal / 4 + 2)

        ' Turned a quarter round, the frame is seen edge on.
        form.numericCamY.Value = 90
        Assert.InRange(Drawn(form).Width, 1, 3)
        form.numericCamY.Value = 0

        ' Three frames, one unit apart in depth, the third shifted right by 2 units.
        form.numericWindows.Value = 3
        form.numericShiftX.Value = 1
        frame = Drawn(form)
        Assert.InRange(frame.Left, size.Width / 2 - focal * aspect / 2 / 4 - 2, size.Width / 2 - focal * aspect / 2 / 4 + 2)
        Assert.InRange(frame.Right, size.Width / 2 + focal * (2 + aspect / 2) / 6 - 2, size.Width / 2 + focal * (2 + aspect / 2) / 6 + 2)

        ' Frames behind the camera are not drawn.
        form.numericPosZ.Value = 10
        Assert.Equal(Rectangle.Empty, Drawn(form))
    End Sub

    <Fact>
    Public Sub DragTurnsAndTiltsTheCameraThenStoresTheAngles()
        Dim form As Thlips4D.Form2 = OpenPreview(170)
        Dim before As Rectangle = Drawn(form)
        MoveTo(form.Panel3, 60, 60)
        Xdo("mousedown 1")
        Xdo("mousemove_relative -- 20 30")
        ' Turning wraps past 180 to -180; the fields wait for the release.
        Assert.Equal(30.0F, Stored.CamX)
        Assert.Equal(-170.0F, Stored.CamY)
        Assert.Equal(170D, form.numericCamY.Value)
        Assert.NotEqual(before, Drawn(form))
        ' Tilting stops short of straight down.
        Xdo("mousemove_relative -- 0 100")
        Xdo("mouseup 1")
        Assert.Equal(89.99D, form.numericCamX.Value)
        Assert.Equal(-170D, form.numericCamY.Value)
        Stored.Reload()
        Assert.Equal(89.99F, Stored.CamX)
        Assert.Equal(-170.0F, Stored.CamY)
    End Sub
End Class
