''' <summary>
''' Calculate and File > Save, on corners typed in as a user would.
''' </summary>
Public Class CalculateTests
    ''' <summary>
    ''' Latitude, longitude and altitude (ft) of SW(1), SE(2), NW(3) and NE(4): a plot of about
    ''' 3,670 by 3,656 ft whose sides CheckSides holds, worked out by hand.
    ''' </summary>
    Friend Shared ReadOnly Corners(,) As String = {{"48.125", "11.525", "100"}, {"48.126", "11.54", "110"}, _
                                                  {"48.135", "11.526", "102"}, {"48.136", "11.541", "115"}}

    ''' <summary>
    ''' Shared so that ReceiverTests can check the same sides after filling the corners with Save.
    ''' Rise is the altitude difference along a side: bottom is SE 110 minus SW 100, giving 10; left
    ''' is NW 102 minus SW 100, giving 2; top is NE 115 minus NW 102, giving 13; right is NE 115
    ''' minus SE 110, giving 5.
    ''' </summary>
    Friend Shared Sub CheckSides(ByVal f As FrmStart)
        Assert.Equal({"3,670.87", "84.3", "10"}, {f.txtDistBot.Text, f.txtBearingBot.Text, f.txtRiseBot.Text})
        Assert.Equal({"3,656.24", "3.8", "2"}, {f.txtDistLeft.Text, f.txtBearingLeft.Text, f.txtRiseLeft.Text})
        Assert.Equal({"3,670.16", "84.3", "13"}, {f.txtDistTop.Text, f.txtBearingTop.Text, f.txtRiseTop.Text})
        Assert.Equal({"3,656.24", "3.8", "5"}, {f.txtDistRight.Text, f.txtBearingRight.Text, f.txtRiseRight.Text})
    End Sub

    ''' <summary>
    ''' Steps through the twelve boxes row by row: iCnt \ 3 picks the corner and iCnt Mod 3 picks
    ''' the field. For example, iCnt 7 gives row 2, column 1, so txtLong3 gets "11.526".
    ''' </summary>
    Private Shared Sub TypeCorners(ByVal f As FrmStart)
        Dim mBoxes(,) As TextBox = {{f.txtLat1, f.txtLong1, f.txtAlt1}, {f.txtLat2, f.txtLong2, f.txtAlt2}, _
                                    {f.txtLat3, f.txtLong3, f.txtAlt3}, {f.txtLat4, f.txtLong4, f.txtAlt4}}
        For iCnt As Integer = 0 To 11
            mBoxes(iCnt \ 3, iCnt Mod 3).Text = Corners(iCnt \ 3, iCnt Mod 3)
        Next
    End Sub

    <Fact>
    Public Sub CalculateFillsTheSides()
        Using f As New FrmStart()
            ' Button.PerformClick raises Click only when the button can be selected, so the form
            ' must be shown first.
            f.Show()
            TypeCorners(f)
            f.btnCalculate.PerformClick()
            CheckSides(f)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateRejectsANonNumericLatitude()
        Using f As New FrmStart()
            f.Show()
            TypeCorners(f)
            f.btnCalculate.PerformClick()
            ' A lowercase letter l stands in the number, so the text no longer parses as a number.
            f.txtLat3.Text = "48.l35"
            Dim mShown As String = Nothing
            ' The hook is set before the click because the message box is modal and the click
            ' returns only after it closes.
            AnswerDialog(Sub(mBox)
                             mShown = Field(mBox, "msgbox_text")
                             mBox.Close()
                         End Sub)
            f.btnCalculate.PerformClick()
            Assert.Equal("Incorrect data entry!", mShown)
            ' The rejected calculation leaves the sides of the first calculation in place.
            CheckSides(f)
        End Using
    End Sub

    <Fact>
    Public Sub BearingDueWestIs270()
        Using f As New FrmStart()
            Assert.Equal(270.0, f.CalBearing(0, 0.001, 0, 0))
        End Using
    End Sub

    <Fact>
    Public Sub FileSaveWritesTheReport()
        ' The path is made absolute and any old file is deleted, so that only this run's report
        ' can pass.
        Dim mFile As String = Path.GetFullPath("report.txt")
        File.Delete(mFile)
        Using f As New FrmStart()
            f.Show()
            TypeCorners(f)
            f.btnCalculate.PerformClick()
            AnswerDialog(Sub(mDialog)
                             ' Both controls are private fields of Mono's save dialog, read
                             ' through f.saveFD.
                             Dim mName As ComboBox = Field(f.saveFD, "fileNameComboBox")
                             mName.Text = mFile
                             CType(Field(f.saveFD, "openSaveButton"), Button).PerformClick()
                         End Sub)
            f.SaveToolStripMenuItem.PerformClick()
        End Using
        ' The corners are listed in the order NW, NE, SW, SE, and the sides in the order Top,
        ' Right, Bottom, Left, with the same figures that CheckSides expects.
        Assert.Equal({"Point, Latitude, Longitude, Altitude", _
                      "NW Point, 48.135, 11.526, 102", "NE Point, 48.136, 11.541, 115", _
                      "SW Point, 48.125, 11.525, 100", "SE Point, 48.126, 11.54, 110", "", _
                      "Point to Point, Distance, Direction, Rise(ft)", _
                      "Top, 3,670.16, 84.3, 13", "Right, 3,656.24, 3.8, 5", _
                      "Bottom, 3,670.87, 84.3, 10", "Left, 3,656.24, 3.8, 2"}, File.ReadAllLines(mFile))
    End Sub
End Class
