''' <summary>
''' OK clears SuccMsg, shows frmMain again and closes this window.
''' </summary>
Public Class frmSucc
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        SuccMsg = ""
        frmMain.Visible = True
        Me.Close()
    End Sub
End Class
