''' <summary>
''' Converts a pixel length to meters at a fixed scale of 100 pixels per meter.
''' </summary>
Module Box
    Public Function PixelToMeter(Pixel As Double) As Double
        Return Pixel / 100
    End Function
End Module
