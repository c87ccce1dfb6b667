' Stand-in for the static map image service that frmMap fetches its map from. It listens on
' 127.0.0.1 at the port given on its command line as an HTTP proxy (the program reaches it
' through http_proxy), prints each URL that it is asked for, and answers every GET with a
' placeholder PNG that it draws: a blank image of the size asked for, with a mark at its
' centre and the requested centre written under it.
' Usage: mono MapService.exe port
Module MapService
    Sub Main(ByVal args() As String)
        Dim mListener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        mListener.Start()
        Do
            Using mClient As TcpClient = mListener.AcceptTcpClient()
                Try
                    Dim mStream As NetworkStream = mClient.GetStream()
                    Dim mReader As New StreamReader(mStream)
                    ' A proxy request line holds the whole URL: GET http://host/path?query HTTP/1.1
                    Dim mUrl As String = mReader.ReadLine().Split(" "c)(1)
                    ' ReadLine gives Nothing at the end of the stream, and Nothing equals "".
                    Do While mReader.ReadLine() <> ""
                    Loop
                    Console.WriteLine(mUrl)
                    Dim mImage() As Byte = DrawMap(mUrl)
                    Dim mHeader() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & _
                        "Content-Type: image/png" & vbCrLf & "Content-Length: " & mImage.Length & vbCrLf & _
                        "Connection: close" & vbCrLf & vbCrLf)
                    mStream.Write(mHeader, 0, mHeader.Length)
                    mStream.Write(mImage, 0, mImage.Length)
                Catch ex As Exception
                    Console.Error.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Draws the placeholder for the query's center and size (WIDTHxHEIGHT, 512x512 when the
    ''' query has none).
    ''' </summary>
    Private Function DrawMap(ByVal Url As String) As Byte()
        Dim mCenter As String = ""
        Dim mWidth As Integer = 512
        Dim mHeight As Integer = 512
        For Each mPart As String In Url.Substring(Url.IndexOf("?") + 1).Split("&"c)
            Dim mPair() As String = mPart.Split("="c)
            If mPair(0) = "center" Then
                mCenter = Uri.UnescapeDataString(mPair(1))
            ElseIf mPair(0) = "size" Then
                mWidth = mPair(1).Split("x"c)(0)
                mHeight = mPair(1).Split("x"c)(1)
            End If
        Next
        Using mBitmap As New Bitmap(mWidth, mHeight), mGraphics As Graphics = Graphics.FromImage(mBitmap)
            mGraphics.Clear(Color.White)
            mGraphics.DrawLine(Pens.Red, mWidth \ 2 - 10, mHeight \ 2, mWidth \ 2 + 10, mHeight \ 2)
            mGraphics.DrawLine(Pens.Red, mWidth \ 2, mHeight \ 2 - 10, mWidth \ 2, mHeight \ 2 + 10)
            Dim mFormat As New StringFormat()
            mFormat.Alignment = StringAlignment.Center
            mGraphics.DrawString(mCenter, SystemFonts.DefaultFont, Brushes.Black, mWidth \ 2, mHeight \ 2 + 15, mFormat)
            Dim mPng As New MemoryStream()
            mBitmap.Save(mPng, Imaging.ImageFormat.Png)
            Return mPng.ToArray()
        End Using
    End Function
End Module
