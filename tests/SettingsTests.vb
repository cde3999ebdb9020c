''' <summary>
''' Starts the main window once, as the program does: its Load runs Init and LoadINI on the
''' FenteTec.ini beside the exe (here the test host's folder), which is removed again afterwards.
''' </summary>
Public Class StartedProgram
    ''' <summary>
    ''' Both values are captured in the constructor because the ini file is deleted at its end, so
    ''' the facts only read these snapshots.
    ''' </summary>
    Public ReadOnly PortAtStart As String
    Public ReadOnly ErrorAtStart As String

    Public Sub New()
        ' appPath must be set first, since the IniFile below builds its path from it.
        appPath = System.Windows.Forms.Application.StartupPath
        WriteDEF_INI()
        Dim ini As New IniFile(appPath & "\FenteTec.ini")
        ' COM7 replaces the port line in place, and it differs from the COM1 that the defaults
        ' give in the changed-owner fact, so a match proves the file was read.
        ini.WriteString("PORT", "Value", "COM7")
        ' Show raises Load, so Init and LoadINI run here, before the port box is read.
        Forms.frmMain.Show()
        PortAtStart = Forms.frmMain.cboPORT.Text
        ' The first fact expects Nothing here, meaning the start never assigned ErrMsg; xUnit
        ' builds this fixture before any SettingsTests constructor sets it to "".
        ErrorAtStart = ErrMsg
        ' Removed so the file does not outlive the fixture; the facts use their own folders.
        IO.File.Delete(IO.Path.Combine(appPath, "FenteTec.ini"))
    End Sub
End Class

Public Class SettingsTests
    Implements IClassFixture(Of StartedProgram)

    ''' <summary>
    ''' One StartedProgram is built once and shared by every fact of the class through
    ''' IClassFixture.
    ''' </summary>
    Private ReadOnly started As StartedProgram
    Private ReadOnly ini As IniFile

    Public Sub New(ByVal started As StartedProgram)
        Me.started = started
        ' xUnit makes a new instance per fact, so each fact gets a fresh random folder where the
        ' ini is missing at first; GetString then returns the default, as the first check of the
        ' IniFile fact shows.
        appPath = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(appPath)
        ini = New IniFile(appPath & "\FenteTec.ini")
        ' Nothing in the program clears these between checks.
        CRVIni = False
        ErrMsg = ""
        ErrMsg2 = ""
        SuccMsg = ""
        ' The program's windows are shared between facts, so visibility is reset to main shown and
        ' error and success hidden before each fact's checks.
        Forms.frmErr.Visible = False
        Forms.frmSucc.Visible = False
        Forms.frmMain.Visible = True
    End Sub

    <Fact>
    Public Sub Start_LoadsTheIniBesideTheExe()
        Assert.Equal("COM7", started.PortAtStart)
        Assert.Null(started.ErrorAtStart)
    End Sub

    <Fact>
    Public Sub ReadINI_ChangedOwner_ShowsErrorAndRewritesDefaults()
        WriteDEF_INI()
        ini.WriteString("Copyright", "Owner", "Someone Else")
        ini.WriteString("PORT", "Value", "COM5")
        ReadINI()
        Assert.Equal("Invalid or Missing INI file or Corrupt Copyright or Author details.", ErrMsg)
        Assert.Equal("INI file will be overwritten with defaults.", ErrMsg2)
        Assert.True(Forms.frmErr.Visible)
        Assert.Equal("Northgate Controls", ini.GetString("Copyright", "Owner", "(none)"))
        Assert.Equal("COM1", ini.GetString("PORT", "Value", "(none)"))
    End Sub

    <Fact>
    Public Sub IniFile_DefaultsCaseAndRewrites()
        Assert.Equal("(none)", ini.GetString("PORT", "Value", "(none)"))
        ' The blank line between sections has no "=", so FindKey skips it, and [BAUD] ends the
        ' PORT section.
        IO.File.WriteAllLines(appPath & "\FenteTec.ini", {"[PORT]", "Value=COM2", "", "[BAUD]", "Value=4800"})
        Assert.Equal("(none)", ini.GetString("PORT", "Other", "(none)"))
        Assert.Equal("(none)", ini.GetString("NONE", "Value", "(none)"))
        Assert.Equal("COM2", ini.GetString("port", "VALUE", "(none)"))
        ' The key is matched ignoring case, and the expected file keeps the spelling "Value", not
        ' "VAlue".
        ini.WriteString("PORT", "VAlue", "COM4")
        ' For PORT, insertAt becomes 1 after the header and 2 after Value=COM4, so Extra=x lands
        ' at index 2, before the blank line.
        ini.WriteString("PORT", "Extra", "x")
        Assert.Equal({"[PORT]", "Value=COM4", "Extra=x", "", "[BAUD]", "Value=4800"}, IO.File.ReadAllLines(appPath & "\FenteTec.ini"))
    End Sub

    <Fact>
    Public Sub LoadINI_PutsEachEntryIntoItsControl()
        WriteDEF_INI()
        ' Each setting is the Value key of its own section and overwrites the default written just
        ' before.
        For Each entry As String() In {({"PORT", "COM3"}), ({"BAUD", "19200"}), ({"PARITY", "Even"}), ({"DATA_BITS", "7"}),
                                       ({"STOP_BITS", "2"}), ({"HANDSHAKING", "XOnXOff"}), ({"DTR_ENABLED", "YES"}), ({"RTS_ENABLED", "YES"}),
                                       ({"RECEIVE_DATA_LENGTH", "16"}), ({"READ_TIMEOUT", "500"}), ({"WRITE_TIMEOUT", "700"}),
                                       ({"TRANSMIT_CR", "YES"}), ({"TRANSMIT_LF", "YES"}), ({"POPUP_HELP", "NO"}), ({"DEFAULT_URL", "www.example.org"}),
                                       ({"TRANSMIT_STR", "AT"}), ({"LOG_FILE", "log.html"}), ({"HIDE_SCR", "YES"}), ({"OVERRIDE", "YES"}),
                                       ({"NON_HTML", "YES"}), ({"OVERRIDE_FILE_AND_PATH", "\\srv\x.html"})}
            ini.WriteString(entry(0), "Value", entry(1))
        Next
        LoadINI()
        With Forms.frmMain
            Assert.Equal({"COM3", "19200", "Even", "7", "2", "XOnXOff", "AT", "log.html", "\\srv\x.html"},
                         {.cboPORT.Text, .cboBAUD.Text, .cboPARITY.Text, .cboDATA_BITS.Text, .cboSTOP_BITS.Text, .cboHANDSHAKE.Text, .txtTRANSMIT.Text, .cboLogFile.Text, .txtOVR.Text})
            ' These controls' Value is compared as Decimal, hence the D suffixes.
            Assert.Equal({16D, 500D, 700D}, {.DATA_LENGTH.Value, .READ_TimeOUT.Value, .WRITE_TIMEOUT.Value})
            ' cbTT is checked although POPUP_HELP is NO, so that box maps inversely; c.Name tells
            ' which box failed.
            Assert.All({.cbDTR, .cbRTS, .cbCR, .cbLF, .cbTT, .hideME, .OVR, .DIFF}, Sub(c) Assert.True(c.Checked, c.Name))
            ' With OVERRIDE set to YES, the override path box is expected enabled and the log file
            ' box disabled.
            Assert.True(.txtOVR.Enabled)
            Assert.False(.cboLogFile.Enabled)
        End With
        Assert.Equal("www.example.org", Forms.frmView.txtWeb.Text)
        Assert.Equal("", ErrMsg)
    End Sub

    <Fact>
    Public Sub LoadINI_RefusedEntry_ShowsErrorRewritesDefaultsAndOkReturns()
        WriteDEF_INI()
        ' A non-numeric length is expected to be refused, with the rewritten defaults giving 1.
        ini.WriteString("RECEIVE_DATA_LENGTH", "Value", "abc")
        LoadINI()
        Assert.Equal("Invalid INI file entry ...", Forms.frmErr.txtErr.Text)
        Assert.True(Forms.frmErr.Visible)
        Assert.False(Forms.frmMain.Visible)
        Assert.Equal("1", ini.GetString("RECEIVE_DATA_LENGTH", "Value", "(none)"))

        ' OK on the error window is expected to clear both messages and bring back the main
        ' window.
        Forms.frmErr.btnOK.PerformClick()
        Assert.Equal("", ErrMsg & ErrMsg2)
        Assert.True(Forms.frmMain.Visible)
        Assert.False(Forms.frmErr.Visible)
    End Sub

    <Fact>
    Public Sub Save_WritesTheControlsShowsSuccessAndLoadsBack()
        WriteDEF_INI()
        LoadINI()
        Forms.frmMain.cboPORT.Text = "COM3"
        Forms.frmMain.cbDTR.Checked = True
        ' Checking cbTT is expected to save POPUP_HELP as NO, and the untouched parity saves None
        ' from the defaults.
        Forms.frmMain.cbTT.Checked = True
        Forms.frmView.txtWeb.Text = "www.new.example"
        Forms.frmMain.btnSave.PerformClick()
        Assert.Equal(SuccMsg, Forms.frmSucc.txtmsg.Text)
        Assert.NotEqual("", SuccMsg)
        Assert.True(Forms.frmSucc.Visible)
        Assert.False(Forms.frmMain.Visible)
        Assert.Equal({"COM3", "YES", "NO", "www.new.example", "None"},
                     {ini.GetString("PORT", "Value", ""), ini.GetString("DTR_ENABLED", "Value", ""), ini.GetString("POPUP_HELP", "Value", ""),
                      ini.GetString("DEFAULT_URL", "Value", ""), ini.GetString("PARITY", "Value", "")})

        ' The controls are changed before reloading, so matching values afterwards can only have
        ' come from the saved file.
        Forms.frmMain.cboPORT.Text = "COM9"
        Forms.frmMain.cbDTR.Checked = False
        Forms.frmView.txtWeb.Text = ""
        LoadINI()
        Assert.Equal("COM3", Forms.frmMain.cboPORT.Text)
        Assert.True(Forms.frmMain.cbDTR.Checked)
        Assert.True(Forms.frmMain.cbTT.Checked)
        Assert.Equal("www.new.example", Forms.frmView.txtWeb.Text)

        Forms.frmSucc.btnOK.PerformClick()
        Assert.Equal("", SuccMsg)
        Assert.True(Forms.frmMain.Visible)
        Assert.False(Forms.frmSucc.Visible)
    End Sub

    <Fact>
    Public Sub DefaultUrlButton_OpensTheViewAndKeepsWhatWasTyped()
        ' ShowDialog blocks until the window closes, so the text is typed and the window closed
        ' from its Shown event.
        Dim typeAndClose As EventHandler = Sub(sender, e)
                                              Forms.frmView.txtWeb.Text = "www.typed.example"
                                              Forms.frmView.Close()
                                          End Sub
        AddHandler Forms.frmView.Shown, typeAndClose
        Forms.frmMain.btnURL.PerformClick()
        ' Removed because frmView is shared, and a later opening would otherwise close itself at
        ' once.
        RemoveHandler Forms.frmView.Shown, typeAndClose
        ' A form shown with ShowDialog is hidden, not disposed, on Close, so its typed text can
        ' still be read.
        Assert.False(Forms.frmView.IsDisposed)
        Assert.Equal("www.typed.example", Forms.frmView.txtWeb.Text)
    End Sub
End Class
