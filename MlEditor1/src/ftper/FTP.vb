Namespace ftper
    ''' <summary>
    ''' File transfer with .NET's FtpWebRequest. A refused transfer throws a WebException, which the callers report.
    ''' </summary>
    Public Class FTP
        ''' <summary>
        ''' Timeout is in milliseconds. LocalPath is written only once the server has begun to send.
        ''' </summary>
        Public Function FTPDownload(ByVal URL As String, ByVal LocalPath As String, ByVal UserName As String, ByVal Password As String, ByVal Timeout As Integer) As Boolean
            Dim Request = CreateRequest(URL, Net.WebRequestMethods.Ftp.DownloadFile, UserName, Password)
            Request.Timeout = Timeout
            Using Response = Request.GetResponse(), Source = Response.GetResponseStream(), Target = IO.File.Create(LocalPath)
                Source.CopyTo(Target)
            End Using
            Return True
        End Function

        Public Function FTPUpload(ByVal URL As String, ByVal LocalPath As String, ByVal UserName As String, ByVal Password As String) As Boolean
            Dim Request = CreateRequest(URL, Net.WebRequestMethods.Ftp.UploadFile, UserName, Password)
            Using Source = IO.File.OpenRead(LocalPath), Target = Request.GetRequestStream()
                Source.CopyTo(Target)
            End Using
            Using Response = CType(Request.GetResponse(), Net.FtpWebResponse)
                Return Response.StatusCode = Net.FtpStatusCode.ClosingData
            End Using
        End Function

        Private Function CreateRequest(ByVal URL As String, ByVal Method As String, ByVal UserName As String, ByVal Password As String) As Net.FtpWebRequest
            Dim Request = CType(Net.WebRequest.Create(URL), Net.FtpWebRequest)
            Request.Method = Method
            Request.Credentials = New Net.NetworkCredential(UserName, Password)
            Return Request
        End Function
    End Class

    ''' <summary>
    ''' What DialogOpenNet was given; Result is how it was closed.
    ''' </summary>
    Public Class NetOpenDialogArgs
        Public URL As String
        Public UserName As String
        Public Password As String
        Public Result As DialogResult
    End Class

    Public Class NetSaveDialogArgs
        Inherits NetOpenDialogArgs
    End Class
End Namespace
