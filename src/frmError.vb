''' <summary>
''' The error dialog: a form hands it the exception in err and shows it with ShowDialog.
''' </summary>
Public Class frmError
    Public err As Exception

    Private Sub frmError_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMessage.Text = err.Message
        txtDetail.Text = err.ToString
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
