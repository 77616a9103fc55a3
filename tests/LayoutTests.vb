Imports System.Linq

Public Class LayoutTests
    Inherits FormTests

    ''' <summary>
    ''' Walks each tab, checking every named control for visibility, containment, overlap, label
    ''' text, clipped text and a row label.
    ''' </summary>
    <Fact>
    Public Sub EveryTabShowsItsControlsLabelledAndInsideTheWindow()
        ' The image mode shows the link as well.
        Stored.Background = 0
        Dim form As Thlips4D.Form2 = OpenForm2()
        Assert.Equal(5, form.comboTextureFilter.Items.Count)
        Assert.Equal(5, form.comboModifier.Items.Count)
        Assert.Equal({"Top", "Bottom", "Left", "Right"}, form.comboThumbnailPos.Items.Cast(Of String))
        Assert.Equal(4, form.comboBackground.Items.Count)
        ' These buttons show their colour through BackColor, so they may carry no text.
        Dim colourButtons As Control() = {form.buttonColorKey, form.buttonBgColor}
        For Each page As TabPage In form.TabControl3.TabPages
            form.TabControl3.SelectedTab = page
            ' Lets the newly selected tab lay out before its controls are measured.
            Pump()
            Assert.NotEqual("", page.Text)
            ' Inside yields controls at any depth; unnamed ones are left out of every check.
            Dim parts As List(Of Control) = Inside(page).Where(Function(c) c.Name <> "").ToList()
            For Each c As Control In parts
                Assert.True(c.Visible, c.Name)
                ' Screen rectangles put nested controls and the tab into one coordinate space.
                Assert.True(page.RectangleToScreen(page.ClientRectangle).Contains(c.RectangleToScreen(c.ClientRectangle)), c.Name & " lies outside its tab")
                ' Bounds is relative to the parent, so overlap is only compared among siblings.
                Assert.False(parts.Any(Function(other) other IsNot c AndAlso other.Parent Is c.Parent AndAlso other.Bounds.IntersectsWith(c.Bounds)), c.Name & " overlaps another control")
                If TypeOf c Is Label Or TypeOf c Is ButtonBase Then
                    If Not colourButtons.Contains(c) Then Assert.NotEqual("", c.Text)
                    ' Controls that don't AutoSize pass; the rest must be at least their preferred
                    ' width.
                    Assert.True(c.Width >= c.PreferredSize.Width Or Not c.AutoSize, c.Name & " cuts off its text")
                End If
                Dim table As TableLayoutPanel = TryCast(c.Parent, TableLayoutPanel)
                ' In a table, a field in column 1 must have a control with text in column 0 of its
                ' row; check boxes carry their own text.
                If table IsNot Nothing AndAlso table.GetColumn(c) = 1 AndAlso Not TypeOf c Is CheckBox Then
                    Dim label As Control = table.GetControlFromPosition(0, table.GetRow(c))
                    Assert.True(label IsNot Nothing AndAlso label.Text <> "", c.Name & " has no label")
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Picks the red swatch of the colour dialog and confirms
    ''' </summary>
    Private Sub PickRed(ByVal dialog As Form)
        ' Finds the swatch by type name and reads InternalColor late-bound, comparing ARGB because
        ' Color equality also compares how the colour was named.
        Dim red As Control = Inside(dialog).First(Function(c) c.GetType().Name = "SmallColorControl" AndAlso CType(CallByName(c, "InternalColor", CallType.Get), Color).ToArgb() = Color.Red.ToArgb())
        Click(red)
        Click(Find(Of Button)(dialog, Function(b) b.Text = "OK"))
    End Sub

    ''' <summary>
    ''' Picks red with the colour button: the button shows it and it is stored
    ''' </summary>
    Private Sub AssertPicksRed(ByVal button As Button, ByVal stored As Func(Of Color))
        ' Queued before the click, because the colour dialog opens modally and is answered from
        ' the Ui timer.
        WhenDialogs(AddressOf PickRed)
        Click(button)
        Assert.Equal(Color.Red.ToArgb(), button.BackColor.ToArgb())
        ' Reloading shows that the colour reached the stored settings, not only the button.
        Ui.Stored.Reload()
        Assert.Equal(Color.Red.ToArgb(), stored().ToArgb())
    End Sub

    <Fact>
    Public Sub ColorKeyButtonStoresThePickedColour()
        AssertPicksRed(OpenForm2().buttonColorKey, Function() Ui.Stored.ColorKey)
    End Sub

    <Fact>
    Public Sub BackgroundColourButtonStoresThePickedColour()
        ' Mode 1 is the colour mode, where buttonBgColor is enabled.
        Ui.Stored.Background = 1
        Dim form As Thlips4D.Form2 = OpenForm2()
        form.TabControl3.SelectedTab = form.TabPage4
        AssertPicksRed(form.buttonBgColor, Function() Ui.Stored.BgColor)
    End Sub

    <Fact>
    Public Sub ImageButtonStoresThePickedFile()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        ' A real file on disk for the file dialog to accept.
        Using image As New Bitmap(4, 4)
            image.Save(path, Imaging.ImageFormat.Png)
        End Using
        Stored.Background = 0
        Dim form As Thlips4D.Form2 = OpenForm2()
        form.TabControl3.SelectedTab = form.TabPage4
        WhenDialogs(ChooseFile(path))
        Click(form.Button3)
        Assert.Equal(path, form.textBgImage.Text)
        Stored.Reload()
        Assert.Equal(path, Stored.BgImage)
    End Sub
End Class
