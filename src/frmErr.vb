''' <summary>
''' Form whose OK button empties ErrMsg and ErrMsg2, makes frmMain visible again, and then closes
''' itself.
''' </summary>
Public Class frmErr
    Private Sub frmErr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ErrMsg = ""
        ErrMsg2 = ""
        frmMain.Visible = True
        Me.Close()
    End Sub
End Class
