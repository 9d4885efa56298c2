Imports Microsoft.VisualStudio.TestTools.UnitTesting
<TestClass>
Public Class ElipseGeometryTest
    <TestMethod>
    Public Sub TakesSizeFromEllipseBody()
        Dim Geometry As New ElipseGeometry
        Geometry.Attach(New EllipseBody With {.Width = 100, .Height = 50})
        ' The expected 0.5 equals half of Width 100 through PixelToMeter, matching vertex 0, which
        ' sits at angle zero.
        Assert.AreEqual(0.5F, Geometry.Geom.Vertices(0).X)
    End Sub
End Class
