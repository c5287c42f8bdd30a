Namespace Dino.Samples
    ''' <summary>
    ''' One region of the map: the area painted in HotSpotColor on the control's MapImage.
    ''' </summary>
    Public Class HotSpotElement
        Public Property HotSpotID As Integer
        Public Property Title As String
        Public Property Description As String
        Public Property HotSpotColor As Color
    End Class
End Namespace
