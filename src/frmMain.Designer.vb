<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Help = New System.Windows.Forms.HelpProvider
        Me.lblPORT = New System.Windows.Forms.Label
        Me.cboPORT = New System.Windows.Forms.ComboBox
        Me.lblBAUD = New System.Windows.Forms.Label
        Me.cboBAUD = New System.Windows.Forms.ComboBox
        Me.lblPARITY = New System.Windows.Forms.Label
        Me.cboPARITY = New System.Windows.Forms.ComboBox
        Me.lblDATA_BITS = New System.Windows.Forms.Label
        Me.cboDATA_BITS = New System.Windows.Forms.ComboBox
        Me.lblSTOP_BITS = New System.Windows.Forms.Label
        Me.cboSTOP_BITS = New System.Windows.Forms.ComboBox
        Me.lblHANDSHAKE = New System.Windows.Forms.Label
        Me.cboHANDSHAKE = New System.Windows.Forms.ComboBox
        Me.lblDATA_LENGTH = New System.Windows.Forms.Label
        Me.DATA_LENGTH = New System.Windows.Forms.NumericUpDown
        Me.lblREAD_TimeOUT = New System.Windows.Forms.Label
        Me.READ_TimeOUT = New System.Windows.Forms.NumericUpDown
        Me.lblWRITE_TIMEOUT = New System.Windows.Forms.Label
        Me.WRITE_TIMEOUT = New System.Windows.Forms.NumericUpDown
        Me.cbDTR = New System.Windows.Forms.CheckBox
        Me.cbCR = New System.Windows.Forms.CheckBox
        Me.cbRTS = New System.Windows.Forms.CheckBox
        Me.cbLF = New System.Windows.Forms.CheckBox
        Me.cbTT = New System.Windows.Forms.CheckBox
        Me.lblTRANSMIT = New System.Windows.Forms.Label
        Me.txtTRANSMIT = New System.Windows.Forms.TextBox
        Me.lblLogFile = New System.Windows.Forms.Label
        Me.cboLogFile = New System.Windows.Forms.ComboBox
        Me.lblOVR = New System.Windows.Forms.Label
        Me.txtOVR = New System.Windows.Forms.TextBox
        Me.hideME = New System.Windows.Forms.CheckBox
        Me.OVR = New System.Windows.Forms.CheckBox
        Me.DIFF = New System.Windows.Forms.CheckBox
        Me.btnURL = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        CType(Me.DATA_LENGTH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.READ_TimeOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WRITE_TIMEOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPORT
        '
        Me.lblPORT.AutoSize = True
        Me.lblPORT.Location = New System.Drawing.Point(12, 15)
        Me.lblPORT.Name = "lblPORT"
        Me.lblPORT.Size = New System.Drawing.Size(60, 13)
        Me.lblPORT.TabIndex = 0
        Me.lblPORT.Text = "Port"
        '
        'cboPORT
        '
        Me.cboPORT.FormattingEnabled = True
        Me.cboPORT.Location = New System.Drawing.Point(110, 12)
        Me.cboPORT.Name = "cboPORT"
        Me.cboPORT.Size = New System.Drawing.Size(100, 21)
        Me.cboPORT.TabIndex = 1
        '
        'lblBAUD
        '
        Me.lblBAUD.AutoSize = True
        Me.lblBAUD.Location = New System.Drawing.Point(12, 42)
        Me.lblBAUD.Name = "lblBAUD"
        Me.lblBAUD.Size = New System.Drawing.Size(60, 13)
        Me.lblBAUD.TabIndex = 2
        Me.lblBAUD.Text = "Baud rate"
        '
        'cboBAUD
        '
        Me.cboBAUD.FormattingEnabled = True
        Me.cboBAUD.Location = New System.Drawing.Point(110, 39)
        Me.cboBAUD.Name = "cboBAUD"
        Me.cboBAUD.Size = New System.Drawing.Size(100, 21)
        Me.cboBAUD.TabIndex = 3
        '
        'lblPARITY
        '
        Me.lblPARITY.AutoSize = True
        Me.lblPARITY.Location = New System.Drawing.Point(12, 69)
        Me.lblPARITY.Name = "lblPARITY"
        Me.lblPARITY.Size = New System.Drawing.Size(60, 13)
        Me.lblPARITY.TabIndex = 4
        Me.lblPARITY.Text = "Parity"
        '
        'cboPARITY
        '
        Me.cboPARITY.FormattingEnabled = True
        Me.cboPARITY.Location = New System.Drawing.Point(110, 66)
        Me.cboPARITY.Name = "cboPARITY"
        Me.cboPARITY.Size = New System.Drawing.Size(100, 21)
        Me.cboPARITY.TabIndex = 5
        '
        'lblDATA_BITS
        '
        Me.lblDATA_BITS.AutoSize = True
        Me.lblDATA_BITS.Location = New System.Drawing.Point(12, 96)
        Me.lblDATA_BITS.Name = "lblDATA_BITS"
        Me.lblDATA_BITS.Size = New System.Drawing.Size(60, 13)
        Me.lblDATA_BITS.TabIndex = 6
        Me.lblDATA_BITS.Text = "Data bits"
        '
        'cboDATA_BITS
        '
        Me.cboDATA_BITS.FormattingEnabled = True
        Me.cboDATA_BITS.Location = New System.Drawing.Point(110, 93)
        Me.cboDATA_BITS.Name = "cboDATA_BITS"
        Me.cboDATA_BITS.Size = New System.Drawing.Size(100, 21)
        Me.cboDATA_BITS.TabIndex = 7
        '
        'lblSTOP_BITS
        '
        Me.lblSTOP_BITS.AutoSize = True
        Me.lblSTOP_BITS.Location = New System.Drawing.Point(12, 123)
        Me.lblSTOP_BITS.Name = "lblSTOP_BITS"
        Me.lblSTOP_BITS.Size = New System.Drawing.Size(60, 13)
        Me.lblSTOP_BITS.TabIndex = 8
        Me.lblSTOP_BITS.Text = "Stop bits"
        '
        'cboSTOP_BITS
        '
        Me.cboSTOP_BITS.FormattingEnabled = True
        Me.cboSTOP_BITS.Location = New System.Drawing.Point(110, 120)
        Me.cboSTOP_BITS.Name = "cboSTOP_BITS"
        Me.cboSTOP_BITS.Size = New System.Drawing.Size(100, 21)
        Me.cboSTOP_BITS.TabIndex = 9
        '
        'lblHANDSHAKE
        '
        Me.lblHANDSHAKE.AutoSize = True
        Me.lblHANDSHAKE.Location = New System.Drawing.Point(12, 150)
        Me.lblHANDSHAKE.Name = "lblHANDSHAKE"
        Me.lblHANDSHAKE.Size = New System.Drawing.Size(60, 13)
        Me.lblHANDSHAKE.TabIndex = 10
        Me.lblHANDSHAKE.Text = "Handshake"
        '
        'cboHANDSHAKE
        '
        Me.cboHANDSHAKE.FormattingEnabled = True
        Me.cboHANDSHAKE.Location = New System.Drawing.Point(110, 147)
        Me.cboHANDSHAKE.Name = "cboHANDSHAKE"
        Me.cboHANDSHAKE.Size = New System.Drawing.Size(100, 21)
        Me.cboHANDSHAKE.TabIndex = 11
        '
        'lblDATA_LENGTH
        '
        Me.lblDATA_LENGTH.AutoSize = True
        Me.lblDATA_LENGTH.Location = New System.Drawing.Point(240, 15)
        Me.lblDATA_LENGTH.Name = "lblDATA_LENGTH"
        Me.lblDATA_LENGTH.Size = New System.Drawing.Size(100, 13)
        Me.lblDATA_LENGTH.TabIndex = 12
        Me.lblDATA_LENGTH.Text = "Receive data length"
        '
        'DATA_LENGTH
        '
        Me.DATA_LENGTH.Location = New System.Drawing.Point(365, 12)
        Me.DATA_LENGTH.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.DATA_LENGTH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DATA_LENGTH.Name = "DATA_LENGTH"
        Me.DATA_LENGTH.Size = New System.Drawing.Size(75, 20)
        Me.DATA_LENGTH.TabIndex = 13
        Me.DATA_LENGTH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblREAD_TimeOUT
        '
        Me.lblREAD_TimeOUT.AutoSize = True
        Me.lblREAD_TimeOUT.Location = New System.Drawing.Point(240, 42)
        Me.lblREAD_TimeOUT.Name = "lblREAD_TimeOUT"
        Me.lblREAD_TimeOUT.Size = New System.Drawing.Size(100, 13)
        Me.lblREAD_TimeOUT.TabIndex = 14
        Me.lblREAD_TimeOUT.Text = "Read timeout (ms)"
        '
        'READ_TimeOUT
        '
        Me.READ_TimeOUT.Location = New System.Drawing.Point(365, 39)
        Me.READ_TimeOUT.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.READ_TimeOUT.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.READ_TimeOUT.Name = "READ_TimeOUT"
        Me.READ_TimeOUT.Size = New System.Drawing.Size(75, 20)
        Me.READ_TimeOUT.TabIndex = 15
        Me.READ_TimeOUT.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'lblWRITE_TIMEOUT
        '
        Me.lblWRITE_TIMEOUT.AutoSize = True
        Me.lblWRITE_TIMEOUT.Location = New System.Drawing.Point(240, 69)
        Me.lblWRITE_TIMEOUT.Name = "lblWRITE_TIMEOUT"
        Me.lblWRITE_TIMEOUT.Size = New System.Drawing.Size(100, 13)
        Me.lblWRITE_TIMEOUT.TabIndex = 16
        Me.lblWRITE_TIMEOUT.Text = "Write timeout (ms)"
        '
        'WRITE_TIMEOUT
        '
        Me.WRITE_TIMEOUT.Location = New System.Drawing.Point(365, 66)
        Me.WRITE_TIMEOUT.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.WRITE_TIMEOUT.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.WRITE_TIMEOUT.Name = "WRITE_TIMEOUT"
        Me.WRITE_TIMEOUT.Size = New System.Drawing.Size(75, 20)
        Me.WRITE_TIMEOUT.TabIndex = 17
        Me.WRITE_TIMEOUT.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'cbDTR
        '
        Me.cbDTR.Location = New System.Drawing.Point(240, 93)
        Me.cbDTR.Name = "cbDTR"
        Me.cbDTR.Size = New System.Drawing.Size(100, 17)
        Me.cbDTR.TabIndex = 18
        Me.cbDTR.Text = "DTR enabled"
        Me.cbDTR.UseVisualStyleBackColor = True
        '
        'cbCR
        '
        Me.cbCR.Location = New System.Drawing.Point(345, 93)
        Me.cbCR.Name = "cbCR"
        Me.cbCR.Size = New System.Drawing.Size(100, 17)
        Me.cbCR.TabIndex = 19
        Me.cbCR.Text = "Transmit CR"
        Me.cbCR.UseVisualStyleBackColor = True
        '
        'cbRTS
        '
        Me.cbRTS.Location = New System.Drawing.Point(240, 120)
        Me.cbRTS.Name = "cbRTS"
        Me.cbRTS.Size = New System.Drawing.Size(100, 17)
        Me.cbRTS.TabIndex = 20
        Me.cbRTS.Text = "RTS enabled"
        Me.cbRTS.UseVisualStyleBackColor = True
        '
        'cbLF
        '
        Me.cbLF.Location = New System.Drawing.Point(345, 120)
        Me.cbLF.Name = "cbLF"
        Me.cbLF.Size = New System.Drawing.Size(100, 17)
        Me.cbLF.TabIndex = 21
        Me.cbLF.Text = "Transmit LF"
        Me.cbLF.UseVisualStyleBackColor = True
        '
        'cbTT
        '
        Me.cbTT.Location = New System.Drawing.Point(240, 147)
        Me.cbTT.Name = "cbTT"
        Me.cbTT.Size = New System.Drawing.Size(100, 17)
        Me.cbTT.TabIndex = 22
        Me.cbTT.Text = "No popup help"
        Me.cbTT.UseVisualStyleBackColor = True
        '
        'lblTRANSMIT
        '
        Me.lblTRANSMIT.AutoSize = True
        Me.lblTRANSMIT.Location = New System.Drawing.Point(12, 186)
        Me.lblTRANSMIT.Name = "lblTRANSMIT"
        Me.lblTRANSMIT.Size = New System.Drawing.Size(80, 13)
        Me.lblTRANSMIT.TabIndex = 23
        Me.lblTRANSMIT.Text = "Transmit string"
        '
        'txtTRANSMIT
        '
        Me.txtTRANSMIT.Location = New System.Drawing.Point(110, 183)
        Me.txtTRANSMIT.Name = "txtTRANSMIT"
        Me.txtTRANSMIT.Size = New System.Drawing.Size(330, 20)
        Me.txtTRANSMIT.TabIndex = 24
        '
        'lblLogFile
        '
        Me.lblLogFile.AutoSize = True
        Me.lblLogFile.Location = New System.Drawing.Point(12, 213)
        Me.lblLogFile.Name = "lblLogFile"
        Me.lblLogFile.Size = New System.Drawing.Size(80, 13)
        Me.lblLogFile.TabIndex = 25
        Me.lblLogFile.Text = "Log file"
        '
        'cboLogFile
        '
        Me.cboLogFile.FormattingEnabled = True
        Me.cboLogFile.Location = New System.Drawing.Point(110, 210)
        Me.cboLogFile.Name = "cboLogFile"
        Me.cboLogFile.Size = New System.Drawing.Size(330, 21)
        Me.cboLogFile.TabIndex = 26
        '
        'lblOVR
        '
        Me.lblOVR.AutoSize = True
        Me.lblOVR.Location = New System.Drawing.Point(12, 240)
        Me.lblOVR.Name = "lblOVR"
        Me.lblOVR.Size = New System.Drawing.Size(80, 13)
        Me.lblOVR.TabIndex = 27
        Me.lblOVR.Text = "Override path"
        '
        'txtOVR
        '
        Me.txtOVR.Location = New System.Drawing.Point(110, 237)
        Me.txtOVR.Name = "txtOVR"
        Me.txtOVR.Size = New System.Drawing.Size(330, 20)
        Me.txtOVR.TabIndex = 28
        '
        'hideME
        '
        Me.hideME.Location = New System.Drawing.Point(12, 264)
        Me.hideME.Name = "hideME"
        Me.hideME.Size = New System.Drawing.Size(115, 17)
        Me.hideME.TabIndex = 29
        Me.hideME.Text = "Hide screen"
        Me.hideME.UseVisualStyleBackColor = True
        '
        'OVR
        '
        Me.OVR.Location = New System.Drawing.Point(130, 264)
        Me.OVR.Name = "OVR"
        Me.OVR.Size = New System.Drawing.Size(115, 17)
        Me.OVR.TabIndex = 30
        Me.OVR.Text = "Override log file"
        Me.OVR.UseVisualStyleBackColor = True
        '
        'DIFF
        '
        Me.DIFF.Location = New System.Drawing.Point(270, 264)
        Me.DIFF.Name = "DIFF"
        Me.DIFF.Size = New System.Drawing.Size(115, 17)
        Me.DIFF.TabIndex = 31
        Me.DIFF.Text = "Non-HTML log"
        Me.DIFF.UseVisualStyleBackColor = True
        '
        'btnURL
        '
        Me.btnURL.Location = New System.Drawing.Point(240, 297)
        Me.btnURL.Name = "btnURL"
        Me.btnURL.Size = New System.Drawing.Size(110, 23)
        Me.btnURL.TabIndex = 32
        Me.btnURL.Text = "Default URL..."
        Me.btnURL.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(365, 297)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 33
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Help
        '
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 332)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnURL)
        Me.Controls.Add(Me.DIFF)
        Me.Controls.Add(Me.OVR)
        Me.Controls.Add(Me.hideME)
        Me.Controls.Add(Me.txtOVR)
        Me.Controls.Add(Me.lblOVR)
        Me.Controls.Add(Me.cboLogFile)
        Me.Controls.Add(Me.lblLogFile)
        Me.Controls.Add(Me.txtTRANSMIT)
        Me.Controls.Add(Me.lblTRANSMIT)
        Me.Controls.Add(Me.cbTT)
        Me.Controls.Add(Me.cbLF)
        Me.Controls.Add(Me.cbRTS)
        Me.Controls.Add(Me.cbCR)
        Me.Controls.Add(Me.cbDTR)
        Me.Controls.Add(Me.WRITE_TIMEOUT)
        Me.Controls.Add(Me.lblWRITE_TIMEOUT)
        Me.Controls.Add(Me.READ_TimeOUT)
        Me.Controls.Add(Me.lblREAD_TimeOUT)
        Me.Controls.Add(Me.DATA_LENGTH)
        Me.Controls.Add(Me.lblDATA_LENGTH)
        Me.Controls.Add(Me.cboHANDSHAKE)
        Me.Controls.Add(Me.lblHANDSHAKE)
        Me.Controls.Add(Me.cboSTOP_BITS)
        Me.Controls.Add(Me.lblSTOP_BITS)
        Me.Controls.Add(Me.cboDATA_BITS)
        Me.Controls.Add(Me.lblDATA_BITS)
        Me.Controls.Add(Me.cboPARITY)
        Me.Controls.Add(Me.lblPARITY)
        Me.Controls.Add(Me.cboBAUD)
        Me.Controls.Add(Me.lblBAUD)
        Me.Controls.Add(Me.cboPORT)
        Me.Controls.Add(Me.lblPORT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FenteTec"
        CType(Me.DATA_LENGTH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.READ_TimeOUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WRITE_TIMEOUT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Help As System.Windows.Forms.HelpProvider
    Friend WithEvents lblPORT As System.Windows.Forms.Label
    Friend WithEvents cboPORT As System.Windows.Forms.ComboBox
    Friend WithEvents lblBAUD As System.Windows.Forms.Label
    Friend WithEvents cboBAUD As System.Windows.Forms.ComboBox
    Friend WithEvents lblPARITY As System.Windows.Forms.Label
    Friend WithEvents cboPARITY As System.Windows.Forms.ComboBox
    Friend WithEvents lblDATA_BITS As System.Windows.Forms.Label
    Friend WithEvents cboDATA_BITS As System.Windows.Forms.ComboBox
    Friend WithEvents lblSTOP_BITS As System.Windows.Forms.Label
    Friend WithEvents cboSTOP_BITS As System.Windows.Forms.ComboBox
    Friend WithEvents lblHANDSHAKE As System.Windows.Forms.Label
    Friend WithEvents cboHANDSHAKE As System.Windows.Forms.ComboBox
    Friend WithEvents lblDATA_LENGTH As System.Windows.Forms.Label
    Friend WithEvents DATA_LENGTH As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblREAD_TimeOUT As System.Windows.Forms.Label
    Friend WithEvents READ_TimeOUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblWRITE_TIMEOUT As System.Windows.Forms.Label
    Friend WithEvents WRITE_TIMEOUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbDTR As System.Windows.Forms.CheckBox
    Friend WithEvents cbCR As System.Windows.Forms.CheckBox
    Friend WithEvents cbRTS As System.Windows.Forms.CheckBox
    Friend WithEvents cbLF As System.Windows.Forms.CheckBox
    Friend WithEvents cbTT As System.Windows.Forms.CheckBox
    Friend WithEvents lblTRANSMIT As System.Windows.Forms.Label
    Friend WithEvents txtTRANSMIT As System.Windows.Forms.TextBox
    Friend WithEvents lblLogFile As System.Windows.Forms.Label
    Friend WithEvents cboLogFile As System.Windows.Forms.ComboBox
    Friend WithEvents lblOVR As System.Windows.Forms.Label
    Friend WithEvents txtOVR As System.Windows.Forms.TextBox
    Friend WithEvents hideME As System.Windows.Forms.CheckBox
    Friend WithEvents OVR As System.Windows.Forms.CheckBox
    Friend WithEvents DIFF As System.Windows.Forms.CheckBox
    Friend WithEvents btnURL As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
