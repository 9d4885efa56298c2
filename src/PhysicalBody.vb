''' <summary>
''' An empty base type for bodies, which geometries receive through Attach.
''' </summary>
Public Class PhysicalBody
End Class
