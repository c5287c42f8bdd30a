Namespace Dino.Samples
    ''' <summary>
    ''' A picture that tips the region under the pointer: the region is the hotspot whose
    ''' HotSpotColor is the colour of the MapImage pixel at that point.
    ''' </summary>
    Public Class PictureBox
        Inherits System.Windows.Forms.PictureBox

        ''' <summary>
        ''' One tip serves the whole control; ShowAlways lets it appear even when the form is not
        ''' active.
        ''' </summary>
        Private ReadOnly _tip As New ToolTip() With {.ShowAlways = True}
        Private _current As HotSpotElement

        Public ReadOnly Property HotSpots As New List(Of HotSpotElement)
        Public Property MapImage As Image
        Public Property TooltipTitle As String
        Public Property EnableTipsOnMouseMove As Boolean

        ''' <summary>
        ''' Bounds are checked before GetPixel, which would throw outside the bitmap. Colours are
        ''' compared as whole ARGB values, so alpha must match too. If colours repeat, the first
        ''' hotspot in list order wins.
        ''' </summary>
        Private Function HotSpotAt(ByVal p As Point) As HotSpotElement
            Dim map As Bitmap = TryCast(MapImage, Bitmap)
            If map Is Nothing OrElse Not New Rectangle(Point.Empty, map.Size).Contains(p) Then Return Nothing
            Dim argb As Integer = map.GetPixel(p.X, p.Y).ToArgb()
            Return HotSpots.Find(Function(h) h.HotSpotColor.ToArgb() = argb)
        End Function

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim spot As HotSpotElement = HotSpotAt(e.Location)
            ' Work is done only when the region changes. A Nothing spot clears the hover text but
            ' keeps the previous title.
            If spot IsNot _current Then
                _current = spot
                _tip.Hide(Me)
                If spot IsNot Nothing Then _tip.ToolTipTitle = TooltipTitle & " " & spot.Title
                _tip.SetToolTip(Me, spot?.Description)
            End If
            ' This runs on every move, so the explicit tip follows the pointer at a 16-pixel
            ' offset.
            If EnableTipsOnMouseMove AndAlso spot IsNot Nothing Then _tip.Show(spot.Description, Me, e.X + 16, e.Y + 16)
        End Sub
    End Class
End Namespace
