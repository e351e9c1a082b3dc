<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SharedTests

    <Fact>
    Public Sub ErrorDialogShowsTheExceptionItIsHanded()
        UI.Run(Sub()
                   Dim f As New Brineria.frmError
                   f.err = New InvalidOperationException("坏了")
                   Dim seen As String = Nothing
                   UI.WhenShown(Sub(d As Brineria.frmError)
                                    seen = d.lblMessage.Text & "|" & d.txtDetail.Text
                                    d.btnClose.PerformClick()
                                End Sub)
                   f.ShowDialog()
                   Assert.StartsWith("坏了|System.InvalidOperationException: 坏了", seen)
               End Sub)
    End Sub

End Class
