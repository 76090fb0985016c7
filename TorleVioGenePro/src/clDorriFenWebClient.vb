' Talks to a fixed web endpoint over HTTP on behalf of a WinForms host. ExecuteHTTPFunction sends
' a named function as a query value and returns the text reply split into lines on an "[eol]"
' marker. DownloadFile streams a binary reply to disk behind a progress window. Both set the
' process-wide TLS setting before each request, and the optional parent form only has its cursor
' changed during text calls.
Imports System.Net

Public Class clDorriFenWebClient

    Private Const UseLocal As Boolean = False
    Public Const WebUrl = "https://www.farmclient.example/admin/"
    Public Const TLSProtocol = 3072 'SecurityProtocolType.Tls12
    ''' <summary>
    ''' May be Nothing; every use of it is guarded.
    ''' </summary>
    Private mParent As Form
    Public Sub New(ByRef parent As Form)
        mParent = parent
    End Sub


    Public Function ExecuteHTTPFunction(ByVal urlCMD As String, Optional ByVal ShowError As Boolean = True) As String()
        Dim mRF As HttpWebRequest

        Dim intCount As Integer
        Dim instream As IO.Stream
        Dim result() As Char
        Dim strRes As String
        Dim strBuff As String
        Dim MyHttpWResponse As HttpWebResponse = Nothing
        Dim StreamIN As IO.StreamReader
        Dim exp As Exception

        ReDim result(1024)
        strRes = ""

        If Not (mParent Is Nothing) Then mParent.Cursor = Cursors.WaitCursor

        Try
            ' urlCMD is appended as is, so the caller supplies any extra query parameters and any
            ' escaping.
            mRF = HttpWebRequest.Create(WebUrl & "client.php?ClientID=BPU0000&CompID=AAAAAAAA&client=YOUR_CLIENT_KEY&function=" & urlCMD)

            Try
                ' Changes the setting for the whole process; a failure is ignored, and the request
                ' still goes out with the current protocols.
                System.Net.ServicePointManager.SecurityProtocol = TLSProtocol
            Catch ex As Exception

            End Try

            MyHttpWResponse = mRF.GetResponse()
            instream = MyHttpWResponse.GetResponseStream()
            StreamIN = New System.IO.StreamReader(instream)

            ' Reads up to 1024 chars at a time and appends them until Read returns 0 at the end of
            ' the stream.
            intCount = StreamIN.Read(result, 0, 1024)

            While 0 <> intCount
                strBuff = New String(result, 0, intCount)
                strRes = strRes & strBuff
                intCount = StreamIN.Read(result, 0, 1024)
            End While
            MyHttpWResponse.Close()


        Catch ex As Exception
            If Not (MyHttpWResponse Is Nothing) Then MyHttpWResponse.Close()
            ' On any failure the text is empty, which Split turns into a one-element array holding
            ' "", so callers never get Nothing.
            strRes = ""
            If ShowError Then varGPMain.ShowError(ex)
        End Try
        If Not (mParent Is Nothing) Then mParent.Cursor = Cursors.Default
        ' E.g. "OK[eol]12[eol]" yields "OK", "12" and a trailing empty entry.
        Return Split(strRes, "[eol]")
    End Function


    Public Function DownloadFile(urlCMD As String, filename As String,
                                 Optional FileType As String = "Manual",
                                 Optional ExpSize As Integer = 0) As Boolean
        Dim ret As Boolean = False
        Dim bufsize As Integer
        Dim buf() As Byte
        Dim exp As Exception
        Dim msg As String = ""
        Dim fstreamOUT As System.IO.FileStream = Nothing
        Dim streamOUT As System.IO.BinaryWriter = Nothing
        Dim totalSize As Integer
        Dim frmM As New frmMessage
        Dim mRF As Net.HttpWebRequest
        Dim MyHttpWResponse As HttpWebResponse = Nothing
        Dim instream As IO.Stream
        Dim streamIN As IO.BinaryReader

        ReDim buf(10240)

        Try
            ' Removes any previous copy; a failed delete is ignored.
            If IO.File.Exists(filename) Then IO.File.Delete(filename)
        Catch ex As Exception
        End Try

        frmM.Show()
        frmM.lblMsg.Text = "Downloading " & FileType & "..."

        Try

            mRF = HttpWebRequest.Create(WebUrl & "client.php?client=YOUR_CLIENT_KEY&function=" & urlCMD)
            Try
                System.Net.ServicePointManager.SecurityProtocol = TLSProtocol
            Catch ex As Exception

            End Try

            mRF.Method = "GET"
            MyHttpWResponse = mRF.GetResponse
            instream = MyHttpWResponse.GetResponseStream()
            streamIN = New System.IO.BinaryReader(instream)

            fstreamOUT = IO.File.OpenWrite(filename)
            streamOUT = New IO.BinaryWriter(fstreamOUT)
            bufsize = streamIN.Read(buf, 0, 10240)

            totalSize = bufsize
            While bufsize > 0

                streamOUT.Write(buf, 0, bufsize)
                bufsize = streamIN.Read(buf, 0, 10240)
                totalSize += bufsize
                ' Shows kilobytes received, rounded, plus the expected size only when ExpSize is
                ' nonzero, e.g. 20480 of 51200 bytes reads "20 / 50 kb...". DoEvents repaints the
                ' window between the blocking reads.
                frmM.lblMsg.Text = "Downloading " & FileType & " " & Math.Round(totalSize / 1024, 0) & IIf(ExpSize <> 0, " / " & Math.Round(ExpSize / 1024, 0) & " ", "") & "kb..." : frmM.lblMsg.Refresh() : Application.DoEvents()

            End While
            MyHttpWResponse.Close()
            streamOUT.Flush()
            streamOUT.Close()
            fstreamOUT.Close()

            ' True only when the whole stream was copied and the streams closed; any exception
            ' makes the method return False without a message.
            ret = True
        Catch ex As Exception
            If Not (fstreamOUT Is Nothing) Then fstreamOUT.Close()
            If Not (streamOUT Is Nothing) Then streamOUT.Close()
            If Not (MyHttpWResponse Is Nothing) Then MyHttpWResponse.Close()
            msg = ""
        End Try

        frmM.Close() : frmM.Dispose()

        Return ret

    End Function

End Class
