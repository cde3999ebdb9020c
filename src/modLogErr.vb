''' <summary>
''' Fills a message form from the shared message strings, shows it, and hides the main and view
''' forms.
''' </summary>
Module modLogErr

    Public Sub RepErr()

        frmErr.txtErr.Text = ErrMsg
        frmErr.txtERR2.Text = ErrMsg2
        frmErr.Visible = True
        frmMain.Visible = False
        frmView.Visible = False

    End Sub

    Public Sub REPsucc()

        frmSucc.txtmsg.Text = SuccMsg
        frmSucc.Visible = True
        frmMain.Visible = False
        frmView.Visible = False

    End Sub

End Module
