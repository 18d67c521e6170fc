' Polls a network device from a background thread. Connect pings the configured IP and, if the
' device answers, starts a worker that calls the subclass's ProcessNextCommand in a loop, pausing
' WorkerTimeout milliseconds between passes unless WorkerSkipTimeout asks for one immediate pass.
' Disconnect sets a shared abort flag, waits briefly for the worker and then drops it, which is
' what AutoPollingActive reports. The nested command and response classes wrap a byte command code
' with an optional payload object, and map a numeric reply code to OK or Failed plus a
' HostInterfaceCodes value. Errors go into a read-once slot where the first recorded error wins
' until it is read or reset.
Imports System.Threading

Public MustInherit Class QStation
    Inherits QDevice



#Region " - - Command/Response - -"
    ''' <summary>
    ''' Members after Failed take the next integer values, so the enum runs from 0 to 4 in
    ''' declaration order.
    ''' </summary>
    Public Enum CommandResult As Integer
        OK = 0
        Failed = 1
        NetworkError
        ConnectionStateError
        SessionError
    End Enum

    Protected Class command
        ''' <summary>
        ''' Each new command starts with two retries; the setter ignores negative values, so the
        ''' property can never make the count go below zero.
        ''' </summary>
        Public Const DEFAULT_RETRYCOUNT As Integer = 2
        Private _cmdCode As Byte
        Private _retryCount As Integer
        Public Sub New(ByVal cmdCode As Byte)
            _cmdCode = cmdCode
            _retryCount = DEFAULT_RETRYCOUNT
        End Sub
        Public Property code() As Byte
            Get
                Return _cmdCode
            End Get
            Set(ByVal value As Byte)
                _cmdCode = value
            End Set
        End Property
        Public Property retryCount As Integer
            Get
                Return _retryCount
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then Exit Property
                _retryCount = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Adds an arbitrary payload object to a command; ProcessCommand overrides receive this type.
    ''' </summary>
    Protected Class commandEx : Inherits command
        Private _underlyingData As Object
        Public Sub New(ByVal cmdCode As Byte, ByVal container As Object)
            MyBase.New(cmdCode)
            _underlyingData = container
        End Sub
        Public ReadOnly Property Data As Object
            Get
                Return _underlyingData
            End Get
        End Property
    End Class

    Public Enum ResponseResult As Byte
        OK = &H0
        Failed = &HFF
    End Enum
    Protected Class Response
        Private _cmdCode As Byte
        Private _rspCode As ResponseCode
        ''' <summary>
        ''' The raw reply code is kept as an integer: zero means OK, and any other value, e.g. 3,
        ''' gives Result Failed and ErrorCode InvalidParameter.
        ''' </summary>
        Public Sub New(ByVal cmdCode As Byte, ByVal rspCode As Integer)
            _cmdCode = cmdCode
            _rspCode = New ResponseCode(rspCode)

        End Sub
        Public ReadOnly Property Command As Byte
            Get
                Return _cmdCode
            End Get
        End Property
        Public ReadOnly Property Result As ResponseResult
            Get
                Return _rspCode.Result
            End Get
        End Property
        Public ReadOnly Property ErrorCode As HostInterfaceCodes
            Get
                Return _rspCode.Value
            End Get
        End Property
    End Class
    Private Class ResponseCode
        Private _errCode As Integer
        Private _rspCode As ResponseResult
        Public Sub New(ByVal responseCode As Integer)
            _errCode = responseCode
            If responseCode = 0 Then
                _rspCode = ResponseResult.OK
            Else
                _rspCode = ResponseResult.Failed
            End If
        End Sub
        Public ReadOnly Property Value As HostInterfaceCodes
            Get
                ' The cast does not check the range, so a code the enum does not name, such as 42,
                ' comes back as that bare number.
                Return CType(_errCode, HostInterfaceCodes)
            End Get
        End Property
        Public ReadOnly Property Result As ResponseResult
            Get
                Return _rspCode
            End Get
        End Property
    End Class
    Protected Class ResponseEx : Inherits Response
        Private _underlyingData As Object
        Public Sub New(ByVal cmdCode As Byte, ByVal rspCode As Integer, ByVal container As Object)
            MyBase.New(cmdCode, rspCode)
            _underlyingData = container
        End Sub
        Public ReadOnly Property Data As Object
            Get
                Return _underlyingData
            End Get
        End Property
    End Class
#End Region


    Private DEFAULT_WORKER_TIMEOUT_PAUSE As Integer = 250
    Private _worker As System.Threading.Thread = Nothing
    Private _abortWorker As Boolean = False
    ''' <summary>
    ''' Pause in milliseconds between worker passes, 250 unless changed; workloop reads it on every
    ''' pass, so a new value takes effect at the next pause.
    ''' </summary>
    Private _workerTimeout As Integer = DEFAULT_WORKER_TIMEOUT_PAUSE
    ''' <summary>
    ''' One-shot request to skip the next pause; workloop clears it after use, and Connect clears it
    ''' for each new worker.
    ''' </summary>
    Private _workerSkipTimeout As Boolean = False
    Protected Property WorkerTimeout() As Integer
        Get
            Return _workerTimeout
        End Get
        Set(ByVal value As Integer)
            _workerTimeout = value
        End Set
    End Property
    Protected Property WorkerSkipTimeout() As Boolean
        Get
            Return _workerSkipTimeout
        End Get
        Set(ByVal value As Boolean)
            _workerSkipTimeout = value
        End Set
    End Property

    Protected _deviceIP As String = ""
    Public Overridable Property IP() As String
        Get
            Return _deviceIP
        End Get
        Set(ByVal value As String)
            _deviceIP = value
        End Set
    End Property

    Public ReadOnly Property NetworkAccess() As Boolean
        Get
            ' An empty IP gives False without pinging; otherwise every read pings again, with up
            ' to three attempts about half a second apart.
            If _deviceIP.Length > 0 Then
                Return ping(_deviceIP, 2)
            Else
                Return False
            End If
        End Get
    End Property

    Public ReadOnly Property AutoPollingActive() As Boolean
        Get
            ' Reflects whether a worker reference is held, from a successful Connect until
            ' Disconnect, not whether the thread is still running.
            If _worker Is Nothing Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Public Enum DeviceControlError
        Undefined = -1
        None = &H0
        ''' <summary>
        ''' The HI_ members reuse the HostInterfaceCodes values 1 to 7, so a reply code maps
        ''' straight across; local failures use 1000 and up.
        ''' </summary>
        HI_UnknownClientID = HostInterfaceCodes.UnknownClientID
        HI_InvalidSessionKey = HostInterfaceCodes.InvalidSessionKey
        HI_InvalidParameter = HostInterfaceCodes.InvalidParameter
        HI_ClientAlreadyConnected = HostInterfaceCodes.ClientAlreadyConnected
        HI_CommandOutOfOrder = HostInterfaceCodes.CommandOutOfOrder
        HI_InternalError = HostInterfaceCodes.InternalError
        HI_OperationNotValid = HostInterfaceCodes.OperationNotValid
        HI_UnknownReturnCode = 99

        Common = 1000
        AuthRndInvalid = 1003
        AuthPassphraseInvalid = 1005
        ProcessResponseParameterFailed = 1007
        HostInterfaceContactFailed = 1009
        NetworkPingFailed = 1010
        HostInterfaceCommandException = 1011
    End Enum
    Protected _lastError As DeviceControlError
    Public ReadOnly Property LastError() As DeviceControlError
        Get
            ' Reading is destructive: the getter returns the stored error and then resets it to
            ' None, so a second read right after returns None.
            LastError = _lastError
            ResetLastError()
        End Get
    End Property
    Protected WriteOnly Property SetLastError() As DeviceControlError
        Set(ByVal value As DeviceControlError)
            ' Only the first error since the last reset is kept; later ones are dropped until
            ' LastError is read or ResetLastError runs.
            If _lastError = DeviceControlError.None Then
                _lastError = value
            End If
        End Set
    End Property
    Public Sub ResetLastError()
        _lastError = DeviceControlError.None
    End Sub

    Public Enum HostInterfaceCodes
        Undefined = -1
        OK = 0
        UnknownClientID
        InvalidSessionKey
        InvalidParameter
        ClientAlreadyConnected
        CommandOutOfOrder
        InternalError
        OperationNotValid
    End Enum

    Public Sub New()
        MyBase.New()
        ' Starting from None means the first SetLastError call is accepted.
        ResetLastError()
    End Sub

    ''' <summary>
    ''' Makes one attempt; any exception is logged and turned into False, and with debug logging on,
    ''' a failure or a round trip of 500 ms or more is logged with its duration.
    ''' </summary>
    Private Function ping(ByVal ip As String) As Boolean
        Dim res As Boolean = False
        Try
            Dim sdate As DateTime = DateTime.Now
            res = My.Computer.Network.Ping(ip)
            If LogDebugEnabled Then
                Dim diffMillis As Long = CLng(Math.Round(DateTime.Now.Subtract(sdate).TotalMilliseconds))
                If res = False Then
                    LogDebug("Network Ping failed - (Delay: " & diffMillis.ToString & ")")
                ElseIf diffMillis >= 500 Then
                    LogDebug("Network Ping delayed: " & diffMillis.ToString)
                End If
            End If
        Catch ex As Exception
            LogDebug("Network Ping Exception: " & ex.Message)
            res = False
        End Try
        Return res
    End Function
    ''' <summary>
    ''' Makes up to retry+1 attempts with a 500 ms sleep between them, and a success sets nrTries to
    ''' retry so the increment ends the loop without sleeping. With retry 2 and no reply, the
    ''' attempts give nrTries 1, 2 and 3 and sleep after the first two, so about one second of
    ''' waiting plus ping time.
    ''' </summary>
    Private Function ping(ByVal ip As String, ByVal retry As Integer) As Boolean
        Dim res As Boolean = False
        Try
            Dim sdate As New DateTime()
            Dim nrTries As Long = 0
            Do
                sdate = DateTime.Now
                res = My.Computer.Network.Ping(ip)
                If LogDebugEnabled Then
                    Dim diffMillis As Long = CLng(Math.Round(DateTime.Now.Subtract(sdate).TotalMilliseconds))
                    If res = False Then
                        LogDebug("Network Ping failed - (Delay: " & diffMillis.ToString & ")")
                    ElseIf diffMillis >= 500 Then
                        LogDebug("Network Ping delayed: " & diffMillis.ToString)
                    End If
                End If
                If res = True Then
                    nrTries = retry
                End If
                nrTries += 1
                If nrTries <= retry Then
                    Thread.Sleep(500)
                End If
            Loop While nrTries <= retry
        Catch ex As Exception
            LogDebug("Network Ping Exception: " & ex.Message)
            res = False
        End Try
        Return res
    End Function

    Public Overrides Function Connect() As Boolean
        ' An existing worker means the device is already connected, so a second Connect returns
        ' True without pinging or starting another thread.
        If _worker Is Nothing Then
            Try
                If Me.NetworkAccess Then
                    ConnectionState = IQDeviceState.Connecting

                    ' The flags are reset before the thread starts so it does not see an abort or
                    ' skip request left over from an earlier session.
                    _abortWorker = False
                    _workerSkipTimeout = False
                    _worker = New System.Threading.Thread(AddressOf workloop)
                    ' The name carries the concrete type and the IP, which tells the workers of
                    ' several stations apart.
                    _worker.Name = Me.GetType.Name & " worker " & _deviceIP
                    _worker.Start()

                    Return True
                Else
                    ' This is recorded before the throw, so the Common set in the handler below is
                    ' ignored and NetworkPingFailed stays the reported error, unless an earlier
                    ' error was still pending.
                    SetLastError = DeviceControlError.NetworkPingFailed
                    Throw New System.Net.NetworkInformation.PingException("Error connect device: Device with IP: " & Me.IP & " is not available on network!")
                End If
            Catch ex As Exception
                SetLastError = DeviceControlError.Common
                LogException(ex)
                ' Disconnect runs on every failure so the base state is reset; a ping failure is
                ' only logged, while any other exception also shows a message box.
                Disconnect()
                If Not TypeOf (ex) Is System.Net.NetworkInformation.PingException Then
                    MsgBox(ex.Message)
                End If
                Return False
            End Try
        End If
        Return True
    End Function
    Public Overrides Function Disconnect() As Boolean
        If _worker IsNot Nothing Then
            _abortWorker = True
            ' Waits at most two seconds; the reference is dropped even if the thread is still
            ' inside ProcessNextCommand, and that thread leaves at its next check.
            _worker.Join(2000)
            _worker = Nothing
        End If
        Return MyBase.Disconnect()
    End Function

    Protected Sub workloop()
        While True
            ProcessNextCommand()
            ' The abort flag is checked only after ProcessNextCommand, so one more command can
            ' run after Disconnect sets it. A worker that Disconnect has dropped stops here too,
            ' even when a later Connect has cleared the flag for its new worker.
            If _abortWorker = True OrElse _worker IsNot Thread.CurrentThread Then Exit While
            ' The skip flag is consumed here, giving one pass without a pause before normal pacing
            ' resumes.
            If Not _workerSkipTimeout Then
                Thread.Sleep(_workerTimeout)
            Else
                _workerSkipTimeout = False
            End If
        End While
    End Sub

    ''' <summary>
    ''' Runs on the worker thread once per pass, so it should return promptly for Disconnect's
    ''' two-second join to see the loop end.
    ''' </summary>
    Protected MustOverride Sub ProcessNextCommand()

    Protected MustOverride Function ProcessCommand(ByVal cmd As commandEx) As CommandResult


    ''' <summary>
    ''' These backing fields are Protected so subclasses can fill them; until they do, the
    ''' properties return 0 or an empty string.
    ''' </summary>
    Protected _selfTest As Integer = 0
    Public ReadOnly Property SelfTest As Integer
        Get
            Return _selfTest
        End Get
    End Property

    Protected _functionType As Integer = 0
    Public ReadOnly Property FunctionType As Integer
        Get
            Return _functionType
        End Get
    End Property

    Protected _versionProgram As String = ""
    Public ReadOnly Property VersionProgram As String
        Get
            Return _versionProgram
        End Get
    End Property

    Protected _deviceTypeName As String = ""
    Public ReadOnly Property DeviceTypeName As String
        Get
            Return _deviceTypeName
        End Get
    End Property

End Class
