' Builds a Farseer polygon approximating an ellipse, taking missing dimensions from an
' EllipseBody.
Imports Microsoft.VisualBasic
Imports System
Public Class ElipseGeometry
    Inherits PhysicalGeometry

    Public Property Width As Double
    Public Property Height As Double
    Public Property NumberOfEdges As Integer = 20


    Protected Overrides Sub CreateGeom(ByVal Body As PhysicalBody)
        If TypeOf Body Is EllipseBody Then
            Dim EB As EllipseBody = Body
            ' Zero means unset; fallback only for an EllipseBody.
            If Width = 0 Then Width = EB.Width
            If Height = 0 Then Height = EB.Height
        End If
        ' Halved sizes are the pixel radii, so Width 100 yields a 50-pixel radius, converted to
        ' meters.
        Dim vertices As FarseerPhysics.Common.Vertices = FarseerPhysics.Common.PolygonTools.CreateEllipse(Box.PixelToMeter(Width / 2), Box.PixelToMeter(Height / 2), NumberOfEdges)
        Geom = New FarseerPhysics.Collision.Shapes.PolygonShape(vertices, 1.0F)
    End Sub
End Class
