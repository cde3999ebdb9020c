Module modGlobal

    'Error/Process messages
    Public recStr As String         '..Access port using Event/Handler
    ''' <summary>
    ''' Callers fill these just before RepErr, and nothing here clears them.
    ''' </summary>
    Public ErrMsg As String
    Public ErrMsg2 As String
    ''' <summary>
    ''' Set before calling REPsucc, which copies it to the success screen.
    ''' </summary>
    Public SuccMsg As String

    'Initial COM port settings
    '...Serial port..............'added 1/12/2006
    Public PortName As String
    Public Baudrate As String
    Public Parity  As String
    Public Databits As String
    Public StopBits As String
    Public HandShake As String
    Public DtrEnable As Boolean
    Public RtsEnable As Boolean
    ''' <summary>
    ''' ReadINI sets this when any owner entry differs from its expected text.
    ''' </summary>
    Public CRVIni As Boolean

    Public DiscardNull As Boolean

    'Added for INI file access ........path validation.................2/2/2007 r4
    Public appPath As String
    Public INIpath As String


    'Added for "Web report variables"  - read from ini file...2/13/2006
    Public OReport As String
    Public iLine As String
    Public oLine As String

    'Added for default URL...2/17/2006
    Public uLine As Integer 'used for form validation...2/22/2006
    Public DefLog As String

    'added for absolute path logging...4/5/2007
    Public absoluteLogPath As String


End Module
