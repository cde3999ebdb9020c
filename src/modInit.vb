''' <summary>
''' Loads and saves the application's settings in an INI file in the startup folder, moving values
''' between that file and controls on the main and view forms. Init must run first, because it sets
''' appPath and every routine here builds the file path from it. ReadINI checks four identity
''' entries and, on any mismatch, reports through RepErr and rewrites the file with WriteDEF_INI.
''' LoadINI copies each setting into its control and takes the same report-and-reset path on any
''' runtime error. WriteCustom_INI reverses LoadINI, writing control values back under the same
''' section names.
''' </summary>
Module modInit

    Public Sub Init()

        ' appPath has to be assigned before ReadINI runs, since ReadINI and the other routines
        ' below build the INI path from it.
        appPath = Application.StartupPath

        'Define Help path............................changed 2/2/2007 r4
        frmMain.Help.HelpNamespace = appPath & "\FenteTec.chm"

        'Read INI....................................added 4/3/2007 r4
        ReadINI()


    End Sub

    ''' <summary>
    ''' Compares the four identity entries against fixed expected strings. Each GetString falls back
    ''' to "(none)", so a missing file or key counts as a mismatch, just as an edited value does.
    ''' Any mismatch sets the shared CRVIni flag, which triggers the reset below.
    ''' </summary>
    Public Sub ReadINI()


        Dim objIniFile As New IniFile(appPath & "\FenteTec.ini")


        'Read Author information
        Dim strValue As String
        Dim savINI As String
        strValue = objIniFile.GetString("Copyright", "Owner", "(none)")
        If strValue <> "Northgate Controls" Then
            CRVIni = True
        End If

        strValue = objIniFile.GetString("Website", "Url", "(none)")
        If strValue <> "www.northgatecontrols.example" Then
            CRVIni = True
        End If

        savINI = objIniFile.GetString("Author", "Name", "(none)")
        If savINI <> "Sam Carter" Then
            CRVIni = True
        End If

        strValue = objIniFile.GetString("Usage", "Type", "(none)")
        If strValue <> "Free for Non-Commercial use" Then
            CRVIni = True
        End If

        'Check validity of INI file

        If CRVIni = True Then
            ' The messages go into shared fields because RepErr takes no arguments and reads
            ' ErrMsg and ErrMsg2 directly. It also hides the main and view forms.
            ErrMsg = "Invalid or Missing INI file or Corrupt Copyright or Author details."
            ErrMsg2 = "INI file will be overwritten with defaults."
            RepErr()
            ' Every setting is replaced with baseline values, so custom port and log choices in
            ' the file are lost. No controls are reloaded in this routine.
            WriteDEF_INI()
        End If

    End Sub

    ''' <summary>
    ''' Writes the identity entries and a baseline value for each setting, so the next ReadINI
    ''' passes its check. POPUP_HELP is not written; LoadINI then reads "(none)", which is not "NO",
    ''' and leaves cbTT unchecked.
    ''' </summary>
    Public Sub WriteDEF_INI()


        Dim objIniFile As New IniFile(appPath & "\FenteTec.ini")

        'Save Author's information
        objIniFile.WriteString("Copyright", "Owner", "Northgate Controls")
        objIniFile.WriteString("Website", "Url", "www.northgatecontrols.example")
        objIniFile.WriteString("Author", "Name", "Sam Carter")
        objIniFile.WriteString("Usage", "Type", "Free for Non-Commercial use")

        'Save default (baseline) startup parameters 2/12/2006
        objIniFile.WriteString("PORT", "Value", "COM1")
        objIniFile.WriteString("BAUD", "Value", "9600")
        objIniFile.WriteString("PARITY", "Value", "None")
        objIniFile.WriteString("DATA_BITS", "Value", "8")
        objIniFile.WriteString("STOP_BITS", "Value", "1")
        objIniFile.WriteString("HANDSHAKING", "Value", "None")
        objIniFile.WriteString("DTR_ENABLED", "Value", "NO")
        objIniFile.WriteString("RTS_ENABLED", "Value", "NO")
        objIniFile.WriteString("RECEIVE_DATA_LENGTH", "Value", "1")
        ' LoadINI turns these -1 timeout values back into numbers with CDec for the timeout
        ' controls.
        objIniFile.WriteString("READ_TIMEOUT", "Value", "-1")
        objIniFile.WriteString("WRITE_TIMEOUT", "Value", "-1")
        objIniFile.WriteString("TRANSMIT_CR", "Value", "NO")
        objIniFile.WriteString("TRANSMIT_LF", "Value", "NO")
        objIniFile.WriteString("DEFAULT_URL", "Value", "www.northgatecontrols.example")
        objIniFile.WriteString("TRANSMIT_STR", "Value", "")
        objIniFile.WriteString("LOG_FILE", "Value", "")

        'Added for external commands............01/02/2007  v4
        objIniFile.WriteString("HIDE_SCR", "Value", "NO")
        objIniFile.WriteString("OVERRIDE", "Value", "NO")
        objIniFile.WriteString("NON_HTML", "Value", "NO")
        objIniFile.WriteString("OVERRIDE_FILE_AND_PATH", "Value", "\\YOUR_SERVER\Log.html")

    End Sub

    ''' <summary>
    ''' Saves the current control state, writing each checkbox as "YES" or "NO" so LoadINI's
    ''' equality tests can read it back. The identity entries are rewritten too, keeping the file
    ''' valid for ReadINI.
    ''' </summary>
    Public Sub WriteCustom_INI()


        Dim objIniFile As New IniFile(appPath & "\FenteTec.ini")


        'Save Author information
        objIniFile.WriteString("Copyright", "Owner", "Northgate Controls")
        objIniFile.WriteString("Website", "Url", "www.northgatecontrols.example")
        objIniFile.WriteString("Author", "Name", "Sam Carter")
        objIniFile.WriteString("Usage", "Type", "Free for Non-Commercial use")

        'Save com settings
        objIniFile.WriteString("PORT", "Value", frmMain.cboPORT.Text)
        objIniFile.WriteString("BAUD", "Value", frmMain.cboBAUD.Text)
        objIniFile.WriteString("PARITY", "VAlue", frmMain.cboPARITY.Text)
        objIniFile.WriteString("DATA_BITS", "Value", frmMain.cboDATA_BITS.Text)
        objIniFile.WriteString("STOP_BITS", "Value", frmMain.cboSTOP_BITS.Text)
        objIniFile.WriteString("HANDSHAKING", "Value", frmMain.cboHANDSHAKE.Text)
        ' The cbCR test below writes this key again, so the stored value follows the checkbox.
        objIniFile.WriteString("TRANSMIT_CR", "Value", "NO")

        'Save DTR & RTS values
        If frmMain.cbDTR.CheckState = CheckState.Checked Then
            objIniFile.WriteString("DTR_ENABLED", "Value", "YES")
        Else
            objIniFile.WriteString("DTR_ENABLED", "Value", "NO")
        End If

        If frmMain.cbRTS.CheckState = CheckState.Checked Then
            objIniFile.WriteString("RTS_ENABLED", "Value", "YES")
        Else
            objIniFile.WriteString("RTS_ENABLED", "Value", "NO")
        End If

        'Save CR & LF values
        If frmMain.cbCR.CheckState = CheckState.Checked Then
            objIniFile.WriteString("TRANSMIT_CR", "Value", "YES")
        Else
            objIniFile.WriteString("TRANSMIT_CR", "Value", "NO")
        End If

        If frmMain.cbLF.CheckState = CheckState.Checked Then
            objIniFile.WriteString("TRANSMIT_LF", "Value", "YES")
        Else
            objIniFile.WriteString("TRANSMIT_LF", "Value", "NO")
        End If

        'Save data length, readtimeout, writetimeout, default URL, etc.

        objIniFile.WriteString("RECEIVE_DATA_LENGTH", "Value", CStr(frmMain.DATA_LENGTH.Value))
        objIniFile.WriteString("READ_TIMEOUT", "Value", CStr(frmMain.READ_TimeOUT.Value))
        objIniFile.WriteString("WRITE_TIMEOUT", "Value", CStr(frmMain.WRITE_TIMEOUT.Value))

        'Saves popup help state
        If frmMain.cbTT.CheckState = CheckState.Checked Then
            objIniFile.WriteString("POPUP_HELP", "Value", "NO")
        Else
            objIniFile.WriteString("POPUP_HELP", "Value", "YES")
        End If

        'Added for external commands...........................1/2/2007 v4

        If frmMain.hideME.CheckState = CheckState.Checked Then
            objIniFile.WriteString("HIDE_SCR", "Value", "YES")
        Else
            objIniFile.WriteString("HIDE_SCR", "Value", "NO")
        End If

        If frmMain.OVR.CheckState = CheckState.Checked Then
            objIniFile.WriteString("OVERRIDE", "Value", "YES")
        Else
            ' "No" differs in case from the other flags. LoadINI only tests for "YES", so it still
            ' reads back as unchecked.
            objIniFile.WriteString("OVERRIDE", "Value", "No")
        End If

        If frmMain.DIFF.CheckState = CheckState.Checked Then
            objIniFile.WriteString("NON_HTML", "Value", "YES")
        Else
            objIniFile.WriteString("NON_HTML", "Value", "NO")
        End If

        objIniFile.WriteString("OVERRIDE_FILE_AND_PATH", "Value", frmMain.txtOVR.Text)

        ' The default URL is taken from the view form, not the main form. LoadINI puts it back
        ' into the same text box.
        objIniFile.WriteString("DEFAULT_URL", "Value", frmView.txtWeb.Text)

        objIniFile.WriteString("TRANSMIT_STR", "Value", frmMain.txtTRANSMIT.Text)

        objIniFile.WriteString("LOG_FILE", "Value", frmMain.cboLogFile.Text)

    End Sub


    ''' <summary>
    ''' Copies each stored setting into its control in a fixed order. Text is assigned as read. A
    ''' flag is checked only on an exact "YES", or "NO" for popup help, so a key read as "(none)"
    ''' leaves its box unchecked.
    ''' </summary>
    Public Sub LoadINI()

        ' Any runtime error after this line jumps to LoadError. Controls assigned before the
        ' failing line keep their new values, and the later ones are left as they were.
        On Error GoTo LoadError

        Dim objIniFile As New IniFile(appPath & "\FenteTec.ini")

        'Read Com port configuration data
        Dim strCOM As String
        strCOM = objIniFile.GetString("PORT", "Value", "(none)")
        frmMain.cboPORT.Text = strCOM

        Dim strBAUD As String
        strBAUD = objIniFile.GetString("BAUD", "Value", "(none)")
        frmMain.cboBAUD.Text = strBAUD

        Dim strParity As String
        strParity = objIniFile.GetString("PARITY", "Value", "(none)")
        frmMain.cboPARITY.Text = strParity

        Dim strDATA_BITS As String
        strDATA_BITS = objIniFile.GetString("DATA_BITS", "Value", "(none)")
        frmMain.cboDATA_BITS.Text = strDATA_BITS

        Dim strSTOP_BITS As String
        strSTOP_BITS = objIniFile.GetString("STOP_BITS", "Value", "(none)")
        frmMain.cboSTOP_BITS.Text = strSTOP_BITS

        Dim strHANDSHAKE As String
        strHANDSHAKE = objIniFile.GetString("HANDSHAKING", "Value", "(none)")
        frmMain.cboHANDSHAKE.Text = strHANDSHAKE

        'Check if DTR enabled
        Dim savDTR As String
        savDTR = objIniFile.GetString("DTR_ENABLED", "Value", "(none)")
        If savDTR = "YES" Then
            frmMain.cbDTR.CheckState = CheckState.Checked
        Else
            frmMain.cbDTR.CheckState = CheckState.Unchecked
        End If

        'Check if RTS enabled
        Dim savRTS As String
        savRTS = objIniFile.GetString("RTS_ENABLED", "Value", "(none)")
        If savRTS = "YES" Then
            frmMain.cbRTS.CheckState = CheckState.Checked
        Else
            frmMain.cbRTS.CheckState = CheckState.Unchecked
        End If

        'Get receive data length, read timeout and write timeout conditions
        Dim savLength As String
        savLength = objIniFile.GetString("RECEIVE_DATA_LENGTH", "Value", "(none)")
        ' CDec raises on text such as "(none)". Example: a file missing only RECEIVE_DATA_LENGTH
        ' loads port through RTS, then stops here and jumps to LoadError.
        frmMain.DATA_LENGTH.Value = CDec(savLength) 'convert to decimal value

        Dim savRdTO As String
        savRdTO = objIniFile.GetString("READ_TIMEOUT", "Value", "(none)")
        frmMain.READ_TimeOUT.Value = CDec(savRdTO) 'convert to decimal value

        Dim savWrTO As String
        savWrTO = objIniFile.GetString("WRITE_TIMEOUT", "Value", "(none)")
        frmMain.WRITE_TIMEOUT.Value = CDec(savWrTO) 'convert to decimal value

        'Get LF & CR transmit preferences
        Dim savCR As String
        savCR = objIniFile.GetString("TRANSMIT_CR", "Value", "(none)")
        If savCR = "YES" Then
            frmMain.cbCR.CheckState = CheckState.Checked
        Else
            frmMain.cbCR.CheckState = CheckState.Unchecked
        End If

        Dim savLF As String
        savLF = objIniFile.GetString("TRANSMIT_LF", "Value", "(none)")
        If savLF = "YES" Then
            frmMain.cbLF.CheckState = CheckState.Checked
        Else
            frmMain.cbLF.CheckState = CheckState.Unchecked
        End If

        'Get popup help (true/false) condition
        Dim savPH As String
        savPH = objIniFile.GetString("POPUP_HELP", "Value", "(none)")
        If savPH = "NO" Then
            frmMain.cbTT.CheckState = CheckState.Checked
        Else
            frmMain.cbTT.CheckState = CheckState.Unchecked
        End If

        'Get default URL, test string & log file settings
        Dim savURL As String
        savURL = objIniFile.GetString("DEFAULT_URL", "Value", "(none)")
        frmView.txtWeb.Text = savURL

        Dim savTSTR As String
        savTSTR = objIniFile.GetString("TRANSMIT_STR", "Value", "(none)")
        frmMain.txtTRANSMIT.Text = savTSTR


        Dim savLOG As String
        savLOG = objIniFile.GetString("LOG_FILE", "Value", "(none)")
        frmMain.cboLogFile.Text = savLOG

        'Get screen hide and override conditions.......................added 1/2/2007 v4

        Dim savHIDE As String
        savHIDE = objIniFile.GetString("HIDE_SCR", "Value", "(none)")
        If savHIDE = "YES" Then
            frmMain.hideME.CheckState = CheckState.Checked
        Else
            frmMain.hideME.CheckState = CheckState.Unchecked
        End If

        Dim savOVER As String
        savOVER = objIniFile.GetString("OVERRIDE", "Value", "(none)")
        If savOVER = "YES" Then
            frmMain.OVR.CheckState = CheckState.Checked
        Else
            frmMain.OVR.CheckState = CheckState.Unchecked
        End If

        Dim savDIFF As String
        savDIFF = objIniFile.GetString("NON_HTML", "Value", "(none)")
        If savDIFF = "YES" Then
            frmMain.DIFF.CheckState = CheckState.Checked
        Else
            frmMain.DIFF.CheckState = CheckState.Unchecked
        End If

        Dim savOPATH As String
        savOPATH = objIniFile.GetString("OVERRIDE_FILE_AND_PATH", "Value", "(none)")
        frmMain.txtOVR.Text = savOPATH

        ' Exactly one of the log file box and the override path box is enabled, following the OVR
        ' state just loaded.
        If frmMain.OVR.CheckState = CheckState.Checked Then
            frmMain.cboLogFile.Enabled = False
            frmMain.txtOVR.Enabled = True
        Else
            frmMain.cboLogFile.Enabled = True
            frmMain.txtOVR.Enabled = False
        End If

        ' Exit Sub keeps a successful load from falling into the handler, which would report an
        ' error and overwrite the file.
        Exit Sub

LoadError:
        ' After the reset, the controls still hold what was loaded before the error, not the new
        ' defaults.
        ErrMsg = "Invalid INI file entry ..."
        ErrMsg2 = "INI file will be overwritten with defaults."
        RepErr()
        WriteDEF_INI()

    End Sub


End Module
