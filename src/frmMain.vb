''' <summary>
''' Runs Init before LoadINI when the window loads; the URL button opens frmView modally, and Save
''' writes the custom settings, sets SuccMsg and calls REPsucc to report it.
''' </summary>
Public Class frmMain
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Init()
        LoadINI()
    End Sub

    Private Sub btnURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnURL.Click
        frmView.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        WriteCustom_INI()
        SuccMsg = "Settings saved to FenteTec.ini."
        REPsucc()
    End Sub
End Class
