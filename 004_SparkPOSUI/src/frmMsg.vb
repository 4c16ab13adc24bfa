Public Class frmMsg

    Public Enum ImagesType
        Info
        Forbidden
        Warning
    End Enum

    ''' <summary>
    ''' Sets the message and its picture; ShowDialog then shows it. The form grows so that every
    ''' line of the message shows.
    ''' </summary>
    Public Sub Display(ByVal StrMessage As String, ByVal ImageType As ImagesType)
        lblMessage.Text = StrMessage
        Dim TextHeight As Integer = TextRenderer.MeasureText(StrMessage, lblMessage.Font, New Size(lblMessage.Width, 0), TextFormatFlags.WordBreak).Height
        ClientSize = New Size(ClientSize.Width, Math.Max(60, TextHeight) + 56)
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
