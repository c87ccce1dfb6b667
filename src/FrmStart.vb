' Reads GPS sentences from a serial port on a timer, averages latitude, longitude and altitude to
' steady the reading, and lets the user store four averaged corner points. From those corners it
' computes the distance, rise and bearing of each side and can save them to a text file.
' Timer1_Tick parses GGA sentences and feeds RunningAve, which updates the shared average arrays
' and the average text boxes. Each point button copies those boxes and calls ClearAverages, which
' also stops the timer. btnCalculate reads the stored point boxes back as numbers, so values typed
' by hand are used too.
Imports System.IO

Public Class FrmStart
    ''' <summary>
    ''' The enum values are the indexes into the four parallel arrays below.
    ''' </summary>
    Enum AveType
        latitude = 0
        longitude = 1
        altitude = 2
    End Enum
    ''' <summary>
    ''' Display strings with the hemisphere letter in front; btnMapit passes them to frmMap.
    ''' </summary>
    Public Latitude As String
    Public Longitude As String
    ''' <summary>
    ''' Per-coordinate running state: the current average, the sum and count of accepted samples,
    ''' and the number of consecutive rejected samples.
    ''' </summary>
    Public AAveraged(3) As Double
    Public ATotal(3) As Double
    Public ACount(3) As Integer
    Public AOutRange(3) As Integer

    ''' <summary>
    ''' Folds one sample into a 5% outlier-filtered running mean and shows the result in that
    ''' coordinate's average and sample-count boxes.
    ''' </summary>
    Private Sub RunningAve(ByVal AType As AveType, ByVal NextValue As Double)
        ' An average of exactly 0 counts as empty. The sample seeds the average but is not added
        ' to the total, so the count stays 0. Example: seed 48.1, then 48.2 is within 2.405 of it,
        ' giving total 48.2, count 1 and average 48.2.
        If AAveraged(AType) = 0 Then
            AAveraged(AType) = NextValue
            ACount(AType) = 0
            AOutRange(AType) = 0
            ATotal(AType) = 0
        ElseIf Math.Abs(NextValue - AAveraged(AType)) > Math.Abs(AAveraged(AType) * 0.05) Then
            AOutRange(AType) = AOutRange(AType) + 1
            ' On the third consecutive rejected sample the filter assumes the position really
            ' moved. It discards the old average and reseeds from this value.
            If AOutRange(AType) > 2 Then
                AAveraged(AType) = NextValue
                ACount(AType) = 0
                AOutRange(AType) = 0
                ATotal(AType) = 0
            End If
        Else
            ' Any accepted sample resets the rejection streak, so only back-to-back outliers can
            ' force a reseed.
            ATotal(AType) = ATotal(AType) + NextValue
            ACount(AType) = ACount(AType) + 1
            AAveraged(AType) = ATotal(AType) / ACount(AType)
            AOutRange(AType) = 0
        End If
        Select Case AType
            Case AveType.latitude
                txtLatAve.Text = AAveraged(AType).ToString()
                txtLatSamp.Text = ACount(AType).ToString()

            Case AveType.longitude
                txtLongAve.Text = AAveraged(AType).ToString()
                txtLonSamp.Text = ACount(AType).ToString()

            Case AveType.altitude
                txtAltFtAve.Text = AAveraged(AType).ToString("0.###")
                txtAltSamp.Text = ACount(AType).ToString()
        End Select
    End Sub

    ''' <summary>
    ''' ATotal is not zeroed here. It does not need to be, because with the average at 0 the next
    ''' sample takes the seeding branch, and that branch zeroes the total.
    ''' </summary>
    Private Sub ClearAverages()
        Timer1.Enabled = False
        For iCnt As Integer = 0 To 2
            AAveraged(iCnt) = 0
            ACount(iCnt) = 0
            AOutRange(iCnt) = 0
        Next
        txtLatSamp.Text = ""
        btnUpdate.Text = "Update"
    End Sub

    ''' <summary>
    ''' Handles only the bytes received since the last tick. A sentence split across two ticks
    ''' arrives as two fragments, and each fragment fails parsing on its own.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If SerialPort1.IsOpen Then
            Dim mReceived As String
            mReceived = SerialPort1.ReadExisting
            Dim mSentences() As String
            ' Each NMEA sentence begins with "$", so every piece after the split holds one
            ' sentence without its marker. Text before the first "$" is a leading fragment.
            mSentences = mReceived.Split("$")
            Dim x As Integer = 0
            ' With no "$" in the buffer there is nothing to parse and the displays keep their last
            ' values.
            If mSentences.Length > 1 Then
                Dim mFields As String()
                Try
                    For x = 0 To mSentences.Length - 1
                        mFields = mSentences(x).Split(",")
                        ' GGA field order is: 1 UTC time, 2 latitude ddmm.mmmm, 3 N/S, 4 longitude
                        ' dddmm.mmmm, 5 E/W, 6 fix quality, 7 satellites, 8 HDOP, 9 altitude, 10
                        ' altitude unit.
                        If mFields(0) = "GPGGA" Then
                            Try
                                Dim mLatDegMin As Double = Convert.ToDouble(mFields(2))
                                ' Splits degrees from minutes. Example: 4807.038 gives 48 whole
                                ' degrees and 7.038 minutes, 7.038/60 is 0.1173, so the result is
                                ' 48.1173.
                                Dim mLatWhole As Integer = Int(mLatDegMin / 100)
                                Dim mLatFraction As Double = (mLatDegMin - (100 * mLatWhole)) / 60
                                Dim mLatDecimal As Double = mLatWhole + mLatFraction
                                ' The hemisphere letter is prefixed only to the displayed text,
                                ' for example "N48.1173". The average gets the signed value, S and
                                ' W negative.
                                Latitude = mFields(3) + mLatDecimal.ToString(".######")
                                RunningAve(AveType.latitude, If(mFields(3) = "S", -mLatDecimal, mLatDecimal))

                                Dim mLonDegMin As Double = Convert.ToDouble(mFields(4))
                                Dim mLonWhole As Integer = Int(mLonDegMin / 100)
                                Dim mLonFraction As Double = (mLonDegMin - (100 * mLonWhole)) / 60
                                Dim mLonDecimal As Double = mLonWhole + mLonFraction
                                Longitude = mFields(5) + mLonDecimal.ToString(".######")
                                RunningAve(AveType.longitude, If(mFields(5) = "W", -mLonDecimal, mLonDecimal))

                                txtStatus.Text = "OK"
                                ' A nonzero Integer converts to True, so the time box changes only
                                ' when the time field is non-empty.
                                If mFields(1).Length Then
                                    txtTime.Text = mFields(1)
                                End If
                                txtQuality.Text = mFields(6)
                                txtSatellites.Text = mFields(7)
                                txtHDOP.Text = mFields(8)
                                txtAltitude.Text = mFields(9)
                                ' 3.28084 is the metre-to-foot factor, so the altitude average is
                                ' kept in feet.
                                RunningAve(AveType.altitude, Convert.ToDouble(mFields(9)) * 3.28084)
                                txtAltUOM.Text = mFields(10)
                                txtAltFt.Text = (Convert.ToDouble(mFields(9)) * 3.28084).ToString("0.###")
                                txtLat.Text = Latitude
                                txtLong.Text = Longitude
                                btnMapit.Enabled = True
                            Catch
                                txtStatus.Text = "GPGGA Bad"
                                btnMapit.Enabled = False
                            End Try

                        End If
                    Next
                Catch
                End Try

            End If
        Else
            ' Each tick while no port is open repeats this message and keeps mapping disabled.
            txtLat.Text = "COM Port Closed"
            txtLong.Text = "COM Port Closed"
            btnMapit.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Starting updates clears the averages first so each run averages fresh samples. Stopping
    ''' keeps them for a point button to capture.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If Timer1.Enabled Then
            Timer1.Enabled = False
            btnUpdate.Text = "Update"
        Else
            ClearAverages()
            Timer1.Enabled = True
            btnUpdate.Text = "Stop Updates"
        End If
    End Sub

    Private Sub btnLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLook.Click
        Dim iCnt As Integer
        ' Each pass closes the previous port first. The port left open is the first one from COM1
        ' to COM20 that opens.
        For iCnt = 1 To 20
            Try
                ' Close comes first because PortName cannot be changed while the port is open.
                SerialPort1.Close()
                SerialPort1.PortName = "COM" & iCnt
                SerialPort1.Open()
                Exit For
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Sub btnMapit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMapit.Click
        ' VB compares Nothing equal to String.Empty, so nothing opens until a GGA sentence has
        ' been parsed.
        If Latitude <> String.Empty And Longitude <> String.Empty Then
            Dim mframe As frmMap
            mframe = New frmMap(Latitude, Longitude)
            mframe.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke. A failed open is ignored and leaves the port closed, because Close
    ''' has already run.
    ''' </summary>
    Private Sub txtComPort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComPort.TextChanged
        Try
            SerialPort1.Close()
            SerialPort1.PortName = "COM" & txtComPort.Text
            SerialPort1.Open()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each point button stores the current averaged values and then clears the averages, which
    ''' also stops the timer. Update must be pressed again to average the next corner.
    ''' </summary>
    Private Sub btnPoint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoint1.Click
        txtLat1.Text = txtLatAve.Text
        txtLong1.Text = txtLongAve.Text
        txtAlt1.Text = txtAltFtAve.Text
        ClearAverages()
    End Sub

    Private Sub btnPoint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoint2.Click
        txtLat2.Text = txtLatAve.Text
        txtLong2.Text = txtLongAve.Text
        txtAlt2.Text = txtAltFtAve.Text
        ClearAverages()
    End Sub

    Private Sub btnPoint3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoint3.Click
        txtLat3.Text = txtLatAve.Text
        txtLong3.Text = txtLongAve.Text
        txtAlt3.Text = txtAltFtAve.Text
        ClearAverages()
    End Sub

    Private Sub btnPoint4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoint4.Click
        txtLat4.Text = txtLatAve.Text
        txtLong4.Text = txtLongAve.Text
        txtAlt4.Text = txtAltFtAve.Text
        ClearAverages()
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Point 1, SW
        ' Point 2, SE distance and bearing
        ' Point 3, NW distance and bearing
        ' Point 4, NE distance and bearing
        Dim valLat(4) As Double
        Dim valLon(4) As Double
        ' Index 0 of each array is never set; indexes 1 to 4 match the point boxes. Multiplying
        ' the text forces a numeric conversion, so blank or non-numeric text throws and is caught
        ' below.
        Try
            valLat(1) = txtLat1.Text * Math.PI / 180
            valLon(1) = txtLong1.Text * Math.PI / 180

            valLat(2) = txtLat2.Text * Math.PI / 180
            valLon(2) = txtLong2.Text * Math.PI / 180

            valLat(3) = txtLat3.Text * Math.PI / 180
            valLon(3) = txtLong3.Text * Math.PI / 180

            valLat(4) = txtLat4.Text * Math.PI / 180
            valLon(4) = txtLong4.Text * Math.PI / 180
        Catch ex As Exception
            MessageBox.Show("Incorrect data entry!")
            Exit Sub
        End Try

        ' From point 1 to point 2
        txtDistBot.Text = CalDistance(valLat(1), valLon(1), valLat(2), valLon(2)).ToString("#,##0.00")
        ' The rise is the altitude in the second point's box minus the first's, so a negative
        ' value means the second point is lower.
        txtRiseBot.Text = (txtAlt2.Text - txtAlt1.Text).ToString("#.#")
        txtBearingBot.Text = CalBearing(valLat(1), valLon(1), valLat(2), valLon(2)).ToString("#.#")

        ' From Point 1 to Point 3
        txtDistLeft.Text = CalDistance(valLat(1), valLon(1), valLat(3), valLon(3)).ToString("#,##0.00")
        txtRiseLeft.Text = (txtAlt3.Text - txtAlt1.Text).ToString("#.#")
        txtBearingLeft.Text = CalBearing(valLat(1), valLon(1), valLat(3), valLon(3)).ToString("#.#")

        ' From Point 3 to Point 4
        txtDistTop.Text = CalDistance(valLat(3), valLon(3), valLat(4), valLon(4)).ToString("#,##0.00")
        txtRiseTop.Text = (txtAlt4.Text - txtAlt3.Text).ToString("#.#")
        txtBearingTop.Text = CalBearing(valLat(3), valLon(3), valLat(4), valLon(4)).ToString("#.#")

        ' From Point 2 to Point 4
        txtDistRight.Text = CalDistance(valLat(2), valLon(2), valLat(4), valLon(4)).ToString("#,##0.00")
        txtRiseRight.Text = (txtAlt4.Text - txtAlt2.Text).ToString("#.#")
        txtBearingRight.Text = CalBearing(valLat(2), valLon(2), valLat(4), valLon(4)).ToString("#.#")
    End Sub

    ''' <summary>
    ''' Uses the haversine formula with radian inputs. The result is in the unit of EarthRadius.
    ''' Example: points 0.001 rad apart on one meridian give c = 0.001 and a distance of 20902.231.
    ''' </summary>
    Public Function CalDistance(ByVal Lat1 As Double, ByVal Lon1 As Double, ByVal Lat2 As Double, ByVal Lon2 As Double) As Double
        Dim EarthRadius As Double = 20902231
        Dim a As Double
        Dim c As Double
        Dim latBetween As Double
        Dim lonBetween As Double
        latBetween = Lat2 - Lat1
        lonBetween = Lon2 - Lon1

        a = Math.Sin(latBetween / 2) * Math.Sin(latBetween / 2) + Math.Cos(Lat1) * Math.Cos(Lat2) * Math.Sin(lonBetween / 2) * Math.Sin(lonBetween / 2)
        ' Atan2 of sqrt(a) over sqrt(1 - a) yields the central angle in radians, from 0 to pi.
        c = 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))

        Return (EarthRadius * c)
    End Function

    ''' <summary>
    ''' Returns the initial great-circle bearing from point 1 to point 2 in degrees clockwise from
    ''' north, taking radian inputs.
    ''' </summary>
    Public Function CalBearing(ByVal Lat1 As Double, ByVal Lon1 As Double, ByVal Lat2 As Double, ByVal Lon2 As Double) As Double
        Dim Output As Double
        Output = Math.Atan2(Math.Sin(Lon2 - Lon1) * Math.Cos(Lat2), _
                        Math.Cos(Lat1) * Math.Sin(Lat2) - Math.Sin(Lat1) * Math.Cos(Lat2) * Math.Cos(Lon2 - Lon1))
        Output = 180 * Output / Math.PI
        ' Atan2 gives -180 to 180 degrees after conversion. Adding 360 and taking Mod 360 maps
        ' this to 0 to under 360, for example -90 becomes 270.
        Output = (Output + 360) Mod 360
        Return Output
    End Function

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim StreamWriter As StreamWriter
        saveFD.InitialDirectory = "C:\Documents and Settings\Surveyor\My Documents"
        saveFD.Filter = "Text Files|*.txt"
        ' Cancelling the dialog writes nothing.
        If saveFD.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Dim FileName As String = saveFD.FileName
        ' This constructor overwrites an existing file of the same name.
        StreamWriter = New StreamWriter(FileName)
        StreamWriter.WriteLine("Point, Latitude, Longitude, Altitude")
        ' Point slots map to corners as 1 SW, 2 SE, 3 NW and 4 NE, matching the layout used by
        ' btnCalculate.
        StreamWriter.WriteLine("NW Point, " & txtLat3.Text & ", " & txtLong3.Text & ", " & txtAlt3.Text)
        StreamWriter.WriteLine("NE Point, " & txtLat4.Text & ", " & txtLong4.Text & ", " & txtAlt4.Text)
        StreamWriter.WriteLine("SW Point, " & txtLat1.Text & ", " & txtLong1.Text & ", " & txtAlt1.Text)
        StreamWriter.WriteLine("SE Point, " & txtLat2.Text & ", " & txtLong2.Text & ", " & txtAlt2.Text)
        StreamWriter.WriteLine()
        StreamWriter.WriteLine("Point to Point, Distance, Direction, Rise(ft)")
        ' Sides: Top is 3 to 4, Right is 2 to 4, Bottom is 1 to 2 and Left is 1 to 3, the same
        ' pairs btnCalculate measures.
        StreamWriter.WriteLine("Top, " & txtDistTop.Text & ", " & txtBearingTop.Text & ", " & txtRiseTop.Text)
        StreamWriter.WriteLine("Right, " & txtDistRight.Text & ", " & txtBearingRight.Text & ", " & txtRiseRight.Text)
        StreamWriter.WriteLine("Bottom, " & txtDistBot.Text & ", " & txtBearingBot.Text & ", " & txtRiseBot.Text)
        StreamWriter.WriteLine("Left, " & txtDistLeft.Text & ", " & txtBearingLeft.Text & ", " & txtRiseLeft.Text)
        StreamWriter.Close()
    End Sub

    ''' <summary>
    ''' Closes the port when the form's Leave event fires; the timer is not stopped here.
    ''' </summary>
    Private Sub FrmStart_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Leave
        SerialPort1.Close()
    End Sub
End Class
