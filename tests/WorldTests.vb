''' <summary>
''' These tests take the first control of a new World form as the map picture box and drive it
''' through simulated pointer moves. MoveTo reaches the protected mouse handler and the private tip
''' by reflection, then returns the tip's title and text joined by "|". An empty text after the bar
''' means no region was found.
''' </summary>
Public Class WorldTests
    Private ReadOnly _box As Dino.Samples.PictureBox = CType(New World().Controls(0), Dino.Samples.PictureBox)

    ''' <summary>Moves the pointer to (x, y) on the map and returns the tip's title and text.</summary>
    Private Function MoveTo(ByVal x As Integer, ByVal y As Integer) As String
        ' Invoking Control's OnMouseMove through reflection dispatches to the PictureBox override.
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(_box, {New MouseEventArgs(MouseButtons.None, 0, x, y, 0)})
        Dim tip As ToolTip = CType(_box.GetType().GetField("_tip", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(_box), ToolTip)
        Return tip.ToolTipTitle & "|" & tip.GetToolTip(_box)
    End Function

    <Fact>
    Public Sub StartShowsTheMapFromTheResources()
        Assert.Equal(New Drawing.Size(602, 302), _box.Image.Size)
        Assert.Equal(New Drawing.Size(602, 302), _box.MapImage.Size)
    End Sub

    <Fact>
    Public Sub RegionUnderThePointerGivesItsTip()
        Assert.Equal("You're on North America|Click to examine sales data in this area.", MoveTo(100, 60))
        Assert.Equal("You're on Australia|Click to examine sales data in this area.", MoveTo(520, 220))
        ' This point lies on the map but matches no hotspot colour, so the text is cleared.
        Assert.EndsWith("|", MoveTo(100, 200))
    End Sub

    <Fact>
    Public Sub TipsOnMouseMoveLeaveNoTipOffTheMap()
        _box.EnableTipsOnMouseMove = True
        Assert.Equal("You're on Far East|Click to examine sales data in this area.", MoveTo(450, 80))
        ' The x value 650 is past the 602-pixel map width, so the bounds check finds no region.
        Assert.EndsWith("|", MoveTo(650, 200))
    End Sub
End Class
