<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SharedTests

    <Fact>
    Public Sub ErrorDialogShowsTheExceptionItIsHanded()
        ' The error dialog needs an STA thread with a message loop, which UI.Run provides.
        UI.Run(Sub()
                   Dim f As New Brineria.frmError
                   f.err = New InvalidOperationException("坏了")
                   Dim seen As String = Nothing
                   ' The handler must be set before ShowDialog, which blocks until the handler
                   ' presses close.
                   UI.WhenShown(Sub(d As Brineria.frmError)
                                    seen = d.lblMessage.Text & "|" & d.txtDetail.Text
                                    d.btnClose.PerformClick()
                                End Sub)
                   f.ShowDialog()
                   ' txtDetail holds err.ToString, which begins with the exception's type and
                   ' message.
                   Assert.StartsWith("坏了|System.InvalidOperationException: 坏了", seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImagesAndIconsThatTheWindowsReadExist()
        For Each image As Bitmap In {Global.Brineria.My.Resources._error, Global.Brineria.My.Resources.Link, Global.Brineria.My.Resources.Ready, Global.Brineria.My.Resources.dl_Largepng}
            Assert.NotNull(image)
        Next
        UI.Run(Sub()
                   ' Creating the forms without showing them still loads their background image
                   ' and icons.
                   Using updater As New Brineria.AutoUpdate, reader As New Brineria.txtform
                       Assert.NotNull(updater.BackgroundImage)
                       Assert.NotNull(updater.Icon)
                       Assert.NotNull(reader.Icon)
                   End Using
               End Sub)
    End Sub

End Class
