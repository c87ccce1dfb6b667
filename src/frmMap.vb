Public Class frmMap
    ''' <summary>
    ''' Takes the position as FrmStart shows it, the hemisphere letter followed by decimal
    ''' degrees, for example "N48.1173" and "W11.5167".
    ''' </summary>
    Public Sub New(ByVal Latitude As String, ByVal Longitude As String)
        InitializeComponent()
        Me.Text = "Map Location " & Latitude & " " & Longitude
        Dim mCenter As String = SignedDegrees(Latitude) & "," & SignedDegrees(Longitude)
        ' ImageLocation loads without blocking, and shows the error image when the service
        ' cannot be reached.
        picMap.ImageLocation = "http://maps.googleapis.com/maps/api/staticmap?center=" & mCenter & _
            "&zoom=17&size=" & picMap.Width & "x" & picMap.Height & "&markers=" & mCenter
    End Sub

    ''' <summary>
    ''' Map services take signed degrees, so S and W become negative. Example: "S33.8568"
    ''' gives "-33.8568".
    ''' </summary>
    Private Function SignedDegrees(ByVal Position As String) As String
        If Position.StartsWith("S") Or Position.StartsWith("W") Then
            Return "-" & Position.Substring(1)
        End If
        Return Position.Substring(1)
    End Function
End Class
