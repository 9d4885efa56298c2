''' <summary>
''' A physical body that carries an ellipse's full Width and Height as public fields.
''' </summary>
Public Class EllipseBody
    Inherits PhysicalBody
    Public Width, Height As Double
End Class
