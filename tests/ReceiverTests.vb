''' <summary>
''' The live readout, the averages, Save 1 to Save 4 and Map Location, on sentences sent by the
''' GPS receiver stand-in as COM9, the port that the form opens at start.
''' </summary>
Public Class ReceiverTests
    Implements IDisposable

    Const Munich As String = "$GPGGA,123519,4807.038,N,01131.000,E,1,08,0.9,545.4,M,46.9,M,,*47"

    <Fact>
    Public Sub UpdateShowsTheFixUntilStopped()
        StartReceiver(9, Munich)
        Using f As New FrmStart()
            f.Show()
            f.btnUpdate.PerformClick()
            Assert.True(WaitFor(Function() f.txtStatus.Text = "OK"))
            Assert.Equal({"123519", "N48.1173", "E11.516667", "1", "08", "0.9", "545.4", "M", "1789.37"}, _
                         {f.txtTime.Text, f.txtLat.Text, f.txtLong.Text, f.txtQuality.Text, f.txtSatellites.Text, _
                          f.txtHDOP.Text, f.txtAltitude.Text, f.txtAltUOM.Text, f.txtAltFt.Text})
            Assert.True(f.btnMapit.Enabled)
            f.btnUpdate.PerformClick()
            Assert.Equal("Update", f.btnUpdate.Text)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ABadSentenceShowsGpggaBad()
        StartReceiver(9, Munich, "$GPGGA,123520,48O7.038,N,01131.000,E,1,08,0.9,545.4,M,46.9,M,,*00")
        Using f As New FrmStart()
            f.Show()
            f.btnUpdate.PerformClick()
            Assert.True(WaitFor(Function() f.btnMapit.Enabled))
            Assert.True(WaitFor(Function() f.txtStatus.Text = "GPGGA Bad"))
            Assert.False(f.btnMapit.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateOnAClosedPortSaysSo()
        StartReceiver(9, Munich)
        Using f As New FrmStart()
            f.Show()
            ' No device stands behind COM42: typing it closes COM9 and opens nothing.
            f.txtComPort.Text = "42"
            f.btnUpdate.PerformClick()
            Assert.True(WaitFor(Function() f.txtLat.Text = "COM Port Closed"))
            Assert.Equal("COM Port Closed", f.txtLong.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Latitudes 48.125 (the seed), 48.375, 48.125, 60 (out of the 5% band), 48.25, then 60, 61
    ''' and 62 in a row. # of Samps changes with each counted value and with the restart.
    ''' </summary>
    <Fact>
    Public Sub AveragesFollowRunningAve()
        Dim mSentences As New List(Of String)
        For Each mLat As String In {"4807.500", "4822.500", "4807.500", "6000.000", "4815.000", "6000.000", "6100.000", "6200.000"}
            mSentences.Add("$GPGGA,120000," & mLat & ",N,01131.500,E,1,08,0.9,30.48,M,46.9,M,,*00")
        Next
        StartReceiver(9, mSentences.ToArray())
        Using f As New FrmStart()
            Dim mSeen As New List(Of String)
            f.Show()
            f.btnUpdate.PerformClick()
            AddHandler f.txtLatSamp.TextChanged, Sub() mSeen.Add(f.txtLatAve.Text & " " & f.txtLatSamp.Text)
            Assert.True(WaitFor(Function() mSeen.Count >= 5))
            Assert.Equal({"48.125 0", "48.375 1", "48.25 2", "48.25 3", "62 0"}, mSeen.Take(5))
        End Using
    End Sub

    ''' <summary>
    ''' South, west and below sea level average as negative values, each counted once it is in
    ''' the 5% band.
    ''' </summary>
    <Fact>
    Public Sub AveragesAreSignedBySouthAndWest()
        StartReceiver(9, "$GPGGA,010203,3351.408,S,15112.918,W,1,07,1.1,-3.048,M,21.0,M,,*00")
        Using f As New FrmStart()
            f.Show()
            f.btnUpdate.PerformClick()
            Assert.True(WaitFor(Function() f.txtAltSamp.Text = "1"))
            Assert.Equal({"-33.8568", "1", "-151.2153", "1", "-10"}, _
                         {f.txtLatAve.Text, f.txtLatSamp.Text, f.txtLongAve.Text, f.txtLonSamp.Text, f.txtAltFtAve.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Look for COM Port scans COM1 to COM20 and keeps the first that opens, here COM9. The form
    ''' disables the button, so the test enables it.
    ''' </summary>
    <Fact>
    Public Sub LookKeepsTheFirstPortThatOpens()
        StartReceiver(9, Munich)
        Using f As New FrmStart()
            f.Show()
            f.btnLook.Enabled = True
            f.btnLook.PerformClick()
            Assert.True(f.SerialPort1.IsOpen)
            Assert.Equal("COM9", f.SerialPort1.PortName)
        End Using
    End Sub

    <Fact>
    Public Sub SaveCopiesTheAveragesIntoEachCorner()
        ' The fixes of CalculateTests.Corners; 30.48 m is 100 ft.
        Dim mFixes() As String = {"4807.500,N,01131.500,E,1,08,0.9,30.48", "4807.560,N,01132.400,E,1,08,0.9,33.528", _
                                  "4808.100,N,01131.560,E,1,08,0.9,31.0896", "4808.160,N,01132.460,E,1,08,0.9,35.052"}
        StartReceiver(9, "$GPGGA,120000," & mFixes(0) & ",M,46.9,M,,*00")
        Using f As New FrmStart()
            Dim mSave() As Button = {f.btnPoint1, f.btnPoint2, f.btnPoint3, f.btnPoint4}
            Dim mCorner() As TextBox = {f.txtLat1, f.txtLat2, f.txtLat3, f.txtLat4}
            f.Show()
            For iCnt As Integer = 0 To 3
                Dim i As Integer = iCnt
                File.WriteAllText("gps9.txt", "$GPGGA,120000," & mFixes(i) & ",M,46.9,M,,*00" & vbCrLf)
                f.btnUpdate.PerformClick()
                Assert.True(WaitFor(Function() f.txtLatAve.Text = CalculateTests.Corners(i, 0) And _
                                        f.txtLongAve.Text = CalculateTests.Corners(i, 1) And _
                                        f.txtAltFtAve.Text = CalculateTests.Corners(i, 2)))
                mSave(i).PerformClick()
                Assert.Equal(CalculateTests.Corners(i, 0), mCorner(i).Text)
                Assert.Equal({"", "Update"}, {f.txtLatSamp.Text, f.btnUpdate.Text})
            Next
            f.btnCalculate.PerformClick()
            CalculateTests.CheckSides(f)
        End Using
    End Sub

    ''' <summary>
    ''' The map image service stand-in is the http proxy.
    ''' </summary>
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
