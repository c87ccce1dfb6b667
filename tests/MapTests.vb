''' <summary>
''' Map Location, with the map image service stand-in as the http proxy.
''' </summary>
Public Class MapTests
    Implements IDisposable

    <Fact>
    Public Sub MapLocationShowsTheImageAtTheSignedPosition()
        StartReceiver(9, "$GPGGA,010203,3351.408,S,15112.918,E,1,07,1.1,39.0,M,21.0,M,,*6F")
        Using f As New FrmStart()
            f.Show()
            f.btnUpdate.PerformClick()
            Assert.True(WaitFor(Function() f.btnMapit.Enabled))
            f.btnMapit.PerformClick()
            Using mMap As frmMap = Application.OpenForms.OfType(Of frmMap)().Single()
                Assert.Contains("center=-33.8568,151.2153", mMap.picMap.ImageLocation)
                ' The stand-in draws the size asked for; the error image is small.
                Assert.True(WaitFor(Function() mMap.picMap.Image IsNot Nothing AndAlso mMap.picMap.Image.Size = mMap.picMap.Size))
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopReceiver()
    End Sub
End Class
