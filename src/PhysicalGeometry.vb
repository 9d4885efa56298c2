''' <summary>
''' Attach just runs the subclass's CreateGeom for the body, and Geom stays Nothing until something
''' assigns it.
''' </summary>
Public MustInherit Class PhysicalGeometry
    Public Property Geom As FarseerPhysics.Collision.Shapes.PolygonShape
    Protected MustOverride Sub CreateGeom(Body As PhysicalBody)
    Public Sub Attach(Body As PhysicalBody)
        CreateGeom(Body)
    End Sub
End Class
