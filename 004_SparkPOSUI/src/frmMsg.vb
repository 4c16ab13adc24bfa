Public Class frmMsg

    Public Enum ImagesType
        Info
        Forbidden
        Warning
    End Enum

    ''' <summary>
    ''' Sets the message and its picture; ShowDialog then shows it.
    ''' </summary>
    Public Sub Display(ByVal StrMessage As String, ByVal ImageType As ImagesType)
        lblMessage.Text = StrMessage
        Select Case ImageType
            Case ImagesType.Info
                picImage.Image = My.Resources.info_32x32
            Case ImagesType.Forbidden
                picImage.Image = My.Resources.cancel_32x32
            Case ImagesType.Warning
                picImage.Image = My.Resources.warning_32x32
        End Select
    End Sub

End Class
