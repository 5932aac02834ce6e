Namespace ftper
    ''' <summary>
    ''' Asks for a server file's URL (ftp://host:port/path/name), user name and password.
    ''' </summary>
    Public Class DialogOpenNet
        Public Function ShowDialogNet() As NetOpenDialogArgs
            Return Ask(New NetOpenDialogArgs())
        End Function

        ''' <summary>
        ''' Generic, so DialogSaveNet gets its own args type back without a cast. The fields are
        ''' read after ShowDialog returns, so they are filled even on Cancel, and callers must check
        ''' Result.
        ''' </summary>
        Protected Function Ask(Of T As NetOpenDialogArgs)(ByVal Args As T) As T
            Args.Result = Me.ShowDialog()
            Args.URL = TextBox_URL.Text
            Args.UserName = TextBox_UserName.Text
            Args.Password = TextBox_Password.Text
            Return Args
        End Function
    End Class

    Public Class DialogSaveNet
        Inherits DialogOpenNet

        Public Sub New()
            Me.Text = "サーバーに保存"
        End Sub

        ''' <summary>
        ''' Shadows, not Overrides: a DialogSaveNet called through a DialogOpenNet reference runs
        ''' the base method and returns NetOpenDialogArgs.
        ''' </summary>
        Public Shadows Function ShowDialogNet() As NetSaveDialogArgs
            Return Ask(New NetSaveDialogArgs())
        End Function
    End Class
End Namespace
