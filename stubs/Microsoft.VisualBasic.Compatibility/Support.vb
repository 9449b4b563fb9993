' Replaces the VB6 scale conversions of Microsoft.VisualBasic.Compatibility (namespace VB6):
' ToPixelsUserX and ToPixelsUserY, the two members the forms call.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>
        ''' A value on a user scale that starts at scaleLeft and spans scaleWidth, in pixels of a
        ''' width of pixelWidth: (value - scaleLeft) * pixelWidth / scaleWidth.
        ''' </summary>
        Public Function ToPixelsUserX(ByVal x As Double, ByVal scaleLeft As Double, ByVal scaleWidth As Double, ByVal pixelWidth As Integer) As Integer
            Return CInt((x - scaleLeft) * pixelWidth / scaleWidth)
        End Function

        Public Function ToPixelsUserY(ByVal y As Double, ByVal scaleTop As Double, ByVal scaleHeight As Double, ByVal pixelHeight As Integer) As Integer
            Return ToPixelsUserX(y, scaleTop, scaleHeight, pixelHeight)
        End Function

    End Module

End Namespace
