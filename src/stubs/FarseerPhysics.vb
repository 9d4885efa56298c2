' Stand-in for Farseer Physics.
Namespace Global.FarseerPhysics.Common
    ''' <summary>
    ''' A plain List of Vector2, so Add and indexing come straight from List.
    ''' </summary>
    Public Class Vertices
        Inherits List(Of System.Numerics.Vector2)
    End Class
    Module PolygonTools
        ''' <summary>
        ''' Points run counterclockwise from (XRadius, 0), so Edges 4 with radii 2 and 1 gives about
        ''' (2,0), (0,1), (-2,0), (0,-1); Edges of zero or less gives an empty list.
        ''' </summary>
        Public Function CreateEllipse(XRadius As Single, YRadius As Single, Edges As Integer) As Vertices
            CreateEllipse = New Vertices
            For i = 0 To Edges - 1
                CreateEllipse.Add(New System.Numerics.Vector2(XRadius * Math.Cos(2 * Math.PI * i / Edges), YRadius * Math.Sin(2 * Math.PI * i / Edges)))
            Next
        End Function
    End Module
End Namespace
Namespace Global.FarseerPhysics.Collision.Shapes
    Public Class PolygonShape
        Public Vertices As Common.Vertices
        ''' <summary>
        ''' Density is accepted but not kept, and the vertex list is held by reference.
        ''' </summary>
        Public Sub New(Vertices As Common.Vertices, Density As Single)
            Me.Vertices = Vertices
        End Sub
    End Class
End Namespace
