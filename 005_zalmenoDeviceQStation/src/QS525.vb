Imports System.Security.Cryptography
Imports System.Text
Imports zalmeno.Device.QStation.QS525ServiceData

''' <summary>
''' Driver of the QS525 over its SOAP host interface (QS525Service). The worker of QStation opens
''' the session (Initialization, Authentication) and then refreshes the device state on the init
''' ticker; the commands are sent from the caller's thread, one at a time.
''' </summary>
Public Class QS525
    Inherits QStation

    ''' <summary>
    ''' Raised from SendCommand only after a successful DeviceState whose 13 status values differ
    ''' from the stored ones. It runs on the thread that sent DeviceState (the worker's ticker, or a
    ''' caller of GetDeviceState or TestConnect) while _commandLock is held. The first successful
    ''' DeviceState is compared against a freshly constructed StatusResponseData, so it raises the
    ''' event whenever any value differs from that initial one.
    ''' </summary>
    Public Event DeviceStateChanged(ByVal sender As Object, ByVal e As EventArgs)

#Region " - - Enumerations (ComQS525 keeps identical copies) - -"
    ''' <summary>
    ''' Only one sample format exists; StartSample sends it as SampleFormat and GetAmpSample sends
    ''' it as Format.
    ''' </summary>
    Public Enum OutputSampleDataFormat As Byte
        fmt44100Hz_mono_signed16bit = 0
    End Enum

    Public Enum SampleOutputMode As Byte
        Measuring = 0
        Therapy = 1
    End Enum

    Public Enum ApplicatorFieldStrengthValue As Byte
        Strength1 = 1
        Strength2 = 2
        Strength3 = 3
    End Enum

    Public Enum ApplicationSound As Byte
        DefaultSound = 0
        ExclamSound = 1
        CriticalSound = 2
        QuestionSound = 3
        NotifySound = 4
        NetworkBegin = 5
        NetworkEnd = 6
        NetworkInterrupt = 7
        StartUp = 8
    End Enum

    Public Enum AmpWeightValue As Byte
        Disabled = 0
        Low = 1
        Medium = 2
        High = 3
    End Enum

    ''' <summary>
    ''' The potency values are not contiguous; PA takes 255, the largest value a Byte can hold.
    ''' </summary>
    Public Enum AmpPotencyValue As Byte
        D0 = 0
        D3 = 3
        D4 = 4
        D12 = 12
        D21 = 21
        D30 = 30
        PA = 255
    End Enum

    ''' <summary>
    ''' The command codes that command/commandEx carry, one per host interface operation.
    ''' </summary>
    Private Enum CommandCode As Byte
        ''' <summary>
        ''' Only the first member has an explicit value, so the rest number on from it:
        ''' Authentication is 2, DeviceState 3, and so on up to SetAmpHE at 19. Inserting or
        ''' reordering a member shifts every later code that commandEx carries.
        ''' </summary>
        Initialization = 1
        Authentication
        DeviceState
        StartSample
        StopSample
        DisplayText
        DisplayPatientData
        SetMainApplicators
        SetDrinkApplicator
        SetApplicatorFieldStrength
        SetAmp
        GetAmpSample
        SetDeviceName
        SetConnectionTimeout
        CloseConnection
        SetVendorDeviceParameter
        OutputSound
        SetDeviceVolume
        SetAmpHE
    End Enum
#End Region

    Private Const SERVICE_PATH As String = "/QS525Service.asmx"
    ''' <summary>
    ''' Milliseconds, applied to the shared proxy and to every probe in AutoDetectConnection, so one
    ''' unanswered call blocks its thread for up to five seconds.
    ''' </summary>
    Private Const SERVICE_TIMEOUT As Integer = 5000
    ''' <summary>
    ''' Five seconds between automatic DeviceState requests unless InittickerInterval is changed.
    ''' </summary>
    Private Const DEFAULT_INITTICKER_INTERVAL As Long = 5000

    ''' <summary>
    ''' One proxy serves the session and every command; its Url follows IP through the IP setter.
    ''' Calls on it go through SendCommand under _commandLock, so the worker and caller threads
    ''' never use it at the same time.
    ''' </summary>
    Private _service As New QS525Service
    ''' <summary>
    ''' Held around each SendCommand so commands from the caller's thread and the worker's ticker or
    ''' OpenSession are sent one after another. Monitor locks are reentrant, so a DeviceStateChanged
    ''' handler that sends a command on the same thread does not block itself.
    ''' </summary>
    Private ReadOnly _commandLock As New Object
    ''' <summary>
    ''' Empty means no session. Authentication fills it, and Disconnect clears it. Each command
    ''' copies the value when it is built, so a command built before Authentication carries the
    ''' empty token.
    ''' </summary>
    Private _sessionToken As String = ""
    ''' <summary>
    ''' Replaced only by a successful Initialization, so a failed attempt leaves the previous
    ''' device's data readable.
    ''' </summary>
    Private _initData As New InitResponseData
    Private _statusData As New StatusResponseData
    Private _ampSampleData As New GetAmpSampleResponseData
    Private _connectionInitProcessCompleted As Boolean = False
    Private _inittickerInterval As Long = DEFAULT_INITTICKER_INTERVAL
    ''' <summary>
    ''' MinValue makes the elapsed time in ProcessNextCommand huge, which forces an immediate
    ''' DeviceState on the next connected pass.
    ''' </summary>
    Private _lastInitTick As DateTime = DateTime.MinValue
    ''' <summary>
    ''' One-shot request: ProcessNextCommand clears it when it sends the DeviceState it asked for.
    ''' </summary>
    Private _executeInitTicker As Boolean = False
    Private _suspendInitTicker As Boolean = False

    Public Sub New()
        MyBase.New()
        _service.Timeout = SERVICE_TIMEOUT
    End Sub

#Region " - - Connection - -"
    ''' <summary>
    ''' Also points the proxy at the host interface of this address.
    ''' </summary>
    Public Overrides Property IP() As String
        Get
            Return MyBase.IP
        End Get
        Set(ByVal value As String)
            MyBase.IP = value
            ' The base value is stored first, then the shared proxy is re-pointed, so later
            ' commands go to the new host. AutoDetectConnection relies on this when it assigns IP.
            _service.Url = ServiceUrl(value)
        End Set
    End Property

    Private Shared Function ServiceUrl(ByVal ip As String) As String
        ' Built as the http scheme, then the address, a colon, the HostInterfacePort setting and
        ' SERVICE_PATH. The address is inserted as given, with no validation.
        Return "http://" & ip & ":" & My.Settings.HostInterfacePort.ToString & SERVICE_PATH
    End Function

    Public ReadOnly Property Connected() As Boolean
        Get
            Return ConnectionState = IQDeviceState.Connected
        End Get
    End Property

    ''' <summary>
    ''' True once the worker has finished the Initialization/Authentication of the last Connect,
    ''' whether it succeeded or not.
    ''' </summary>
    Public ReadOnly Property ConnectionInitProcessCompleted() As Boolean
        Get
            Return _connectionInitProcessCompleted
        End Get
    End Property

    ''' <summary>
    ''' Cleared before the base call so a caller polling ConnectionInitProcessCompleted waits for
    ''' the OpenSession of this Connect. Otherwise it would see the flag left by an earlier attempt.
    ''' </summary>
    Public Overrides Function Connect() As Boolean
        _connectionInitProcessCompleted = False
        Return MyBase.Connect()
    End Function

    Public Overrides Function Disconnect() As Boolean
        ' CloseConnection is only sent while a session exists, and its result is ignored.
        ' ProcessCommand turns network failures into return codes, so the token is cleared and the
        ' base Disconnect runs even when the host no longer answers.
        If Connected AndAlso _sessionToken.Length > 0 Then
            ProcessCommand(New commandEx(CommandCode.CloseConnection, New BasicCommandData(_sessionToken)))
        End If
        _sessionToken = ""
        Return MyBase.Disconnect()
    End Function

    ''' <summary>
    ''' Sends DeviceState when the address answers a ping.
    ''' </summary>
    Public Function TestConnect() As Integer
        ' Without network access the host is never contacted. Otherwise the result is that of
        ' DeviceState, which is ConnectionStateError while no session is open, so this also tests
        ' the session and not just reachability.
        If Not NetworkAccess Then
            SetLastError = DeviceControlError.NetworkPingFailed
            Return CommandResult.NetworkError
        End If
        Return GetDeviceState()
    End Function

    ''' <summary>
    ''' Asks each address for Initialization. The host whose serial equals serverSN (ignoring
    ''' case) wins, else the first that answered; IP is set to it and its serial returned.
    ''' </summary>
    Public Function AutoDetectConnection(ByVal ipList() As String, ByRef err As HostInterfaceCodes, ByVal serverSN As String) As String
        Dim firstIP As String = ""
        Dim firstSerial As String = ""
        err = HostInterfaceCodes.Undefined
        ' A Nothing list returns an empty serial with err Undefined and IP unchanged. An empty
        ' array ends the same way through the loop.
        If ipList Is Nothing Then Return ""

        For Each hostIP As String In ipList
            ' Each address gets its own short-lived proxy, so probing neither re-points nor locks
            ' the session's proxy until IP is assigned.
            Dim probe As New QS525Service
            Dim answer As New InitResponseData
            probe.Url = ServiceUrl(hostIP)
            probe.Timeout = SERVICE_TIMEOUT
            Try
                Dim rc As Integer = probe.Initialization(My.Settings.HostInterfaceClientID, answer.DeviceType, answer.DeviceSerial, answer.VersionSW, answer.VersionFW, answer.FunctionType, answer.SelfTest, answer.HostName, answer.Culture, answer.DeviceRnd, answer.Placebo)
                LogDebug("AutoDetect " & hostIP & ": " & rc.ToString & " " & answer.DeviceSerial)
                ' Example with addresses a, b, c: a answers with an error code, b answers OK with
                ' serial S1, c answers OK with a serial equal to serverSN. Then c is returned at
                ' once with err OK. If c did not match, b wins after the loop with S1. If c threw,
                ' it is only logged.
                If rc = HostInterfaceCodes.OK Then
                    If serverSN IsNot Nothing AndAlso String.Equals(answer.DeviceSerial, serverSN, StringComparison.OrdinalIgnoreCase) Then
                        IP = hostIP
                        err = HostInterfaceCodes.OK
                        Return answer.DeviceSerial
                    End If
                    If firstIP.Length = 0 Then
                        firstIP = hostIP
                        firstSerial = answer.DeviceSerial
                    End If
                ElseIf err = HostInterfaceCodes.Undefined Then
                    err = CType(rc, HostInterfaceCodes)
                    IP = hostIP
                End If
            Catch ex As Exception
                LogDebug("AutoDetect " & hostIP & ": " & ex.Message)
            Finally
                probe.Dispose()
            End Try
        Next

        If firstIP.Length > 0 Then
            IP = firstIP
            err = HostInterfaceCodes.OK
        End If
        Return firstSerial
    End Function

    ''' <summary>
    ''' The password that Authentication expects: SHA-256 of the device's random number and the
    ''' passphrase, as hex.
    ''' </summary>
    Private Shared Function CreatePassword(ByVal deviceRnd As Integer) As String
        Using sha As SHA256 = SHA256.Create()
            ' The hashed text is the decimal random number, a colon, then the passphrase setting,
            ' encoded as UTF-8. BitConverter writes the 32 bytes as uppercase hex pairs joined by
            ' dashes; removing the dashes leaves 64 characters.
            Dim hash() As Byte = sha.ComputeHash(Encoding.UTF8.GetBytes(deviceRnd.ToString & ":" & My.Settings.HostInterfacePassphrase))
            Return BitConverter.ToString(hash).Replace("-", "")
        End Using
    End Function

    Private Sub OpenSession()
        Try
            ' Runs while the state is still Connecting, which is why ProcessCommand exempts
            ' Initialization and Authentication from its Connected check. A successful
            ' Initialization has already stored _initData through SendCommand before DeviceRnd is
            ' read here.
            If ProcessCommand(New commandEx(CommandCode.Initialization, New InitCommandData(My.Settings.HostInterfaceClientID))) = CommandResult.OK Then
                ' A random number of 0 is rejected before Authentication is tried. The Finally
                ' block then drops the state to Disconnected.
                If _initData.DeviceRnd = 0 Then
                    SetLastError = DeviceControlError.AuthRndInvalid
                ElseIf ProcessCommand(New commandEx(CommandCode.Authentication, New AuthCommandData(CreatePassword(_initData.DeviceRnd)))) = CommandResult.OK Then
                    ' Reached only after Authentication has stored the session token, so every
                    ' command sent from Connected on carries a non-empty token.
                    ConnectionState = IQDeviceState.Connected
                    _lastInitTick = DateTime.MinValue
                End If
            End If
        Finally
            ' Runs on every path, including exceptions, so a failed attempt always ends
            ' Disconnected rather than stuck in Connecting. The completion flag is set last, after
            ' the final state is in place, so a caller that sees it can read ConnectionState.
            If ConnectionState <> IQDeviceState.Connected Then ConnectionState = IQDeviceState.Disconnected
            _connectionInitProcessCompleted = True
        End Try
    End Sub

    ''' <summary>
    ''' Called by the QStation worker on each pass. In Connecting it opens the session; in Connected
    ''' it runs the init ticker. In Disconnected it does nothing.
    ''' </summary>
    Protected Overrides Sub ProcessNextCommand()
        Select Case ConnectionState
            Case IQDeviceState.Connecting
                OpenSession()
            Case IQDeviceState.Connected
                ' Suspension overrides a pending ExecuteInitTicker, which stays set until
                ' suspension ends. Example with an interval of 5000: if the last tick was 5000 ms
                ' ago the request is sent; at 4999 ms it is not. An interval of 0 or less sends on
                ' every pass.
                If Not _suspendInitTicker AndAlso (_executeInitTicker OrElse DateTime.Now.Subtract(_lastInitTick).TotalMilliseconds >= _inittickerInterval) Then
                    _executeInitTicker = False
                    ' The tick time is taken before the request, so a slow or failing DeviceState
                    ' still waits a full interval before the next one.
                    _lastInitTick = DateTime.Now
                    GetDeviceState()
                End If
        End Select
    End Sub
#End Region

#Region " - - Init ticker - -"
    ''' <summary>
    ''' Milliseconds between two automatic DeviceState requests while connected.
    ''' </summary>
    Public Property InittickerInterval() As Long
        Get
            Return _inittickerInterval
        End Get
        Set(ByVal value As Long)
            _inittickerInterval = value
        End Set
    End Property

    ''' <summary>
    ''' True restarts the interval from now, delaying the next automatic DeviceState by a full
    ''' InittickerInterval; False is ignored.
    ''' </summary>
    Public WriteOnly Property ResetInitTicker() As Boolean
        Set(ByVal value As Boolean)
            If value Then _lastInitTick = DateTime.Now
        End Set
    End Property

    ''' <summary>
    ''' True makes the next connected pass send DeviceState regardless of elapsed time, unless the
    ''' ticker is suspended.
    ''' </summary>
    Public WriteOnly Property ExecuteInitTicker() As Boolean
        Set(ByVal value As Boolean)
            _executeInitTicker = value
        End Set
    End Property

    Public Property SuspendInitTicker() As Boolean
        Get
            Return _suspendInitTicker
        End Get
        Set(ByVal value As Boolean)
            _suspendInitTicker = value
        End Set
    End Property
#End Region

#Region " - - Device information - -"
    ''' <summary>
    ''' The device information below reflects the last successful Initialization (_initData) or
    ''' DeviceState (_statusData). Before the first success they return the values of freshly
    ''' constructed response objects.
    ''' </summary>
    Public ReadOnly Property SerialNumber() As String
        Get
            Return _initData.DeviceSerial
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _initData.HostName
        End Get
    End Property

    Public ReadOnly Property VersionInfo() As String
        Get
            Return _initData.VersionFW
        End Get
    End Property

    Public ReadOnly Property Culture() As String
        Get
            Return _initData.Culture
        End Get
    End Property

    ''' <summary>
    ''' The status flags arrive as numbers, and any nonzero value reads as True.
    ''' </summary>
    Public ReadOnly Property Placebo() As Boolean
        Get
            Return _statusData.Placebo <> 0
        End Get
    End Property

    Public ReadOnly Property Volume() As Byte
        Get
            Return _statusData.Volume
        End Get
    End Property

    Public ReadOnly Property AmpSystemState() As Byte
        Get
            Return _statusData.AmpSystemState
        End Get
    End Property

    Public ReadOnly Property SamplePresent() As Boolean
        Get
            Return _statusData.SamplePresent <> 0
        End Get
    End Property

    Public ReadOnly Property ApplicatorsP() As Byte
        Get
            Return _statusData.ApplicatorsP
        End Get
    End Property

    Public ReadOnly Property ApplicatorsH() As Byte
        Get
            Return _statusData.ApplicatorsH
        End Get
    End Property

    Public ReadOnly Property ApplicatorsA() As Byte
        Get
            Return _statusData.ApplicatorsA
        End Get
    End Property

    Public ReadOnly Property ApplicatorsD() As Byte
        Get
            Return _statusData.ApplicatorsD
        End Get
    End Property

    Public ReadOnly Property ApplicatorFieldStrength() As Byte
        Get
            Return _statusData.ApplicatorFieldStrength
        End Get
    End Property

    Public ReadOnly Property AmpWeight() As Byte
        Get
            Return _statusData.AmpWeight
        End Get
    End Property

    Public ReadOnly Property AmpPotency() As Byte
        Get
            Return _statusData.AmpPotency
        End Get
    End Property

    Public ReadOnly Property AmpHeActive() As Boolean
        Get
            Return _statusData.AmpHe <> 0
        End Get
    End Property

    Public ReadOnly Property SignalOutput() As Boolean
        Get
            Return _statusData.SignalOutput <> 0
        End Get
    End Property

    ''' <summary>
    ''' Replaced only by a successful GetAmpSample, so after a failed request it still returns the
    ''' previous samples.
    ''' </summary>
    Public ReadOnly Property AmpSample() As Byte()
        Get
            Return _ampSampleData.Data
        End Get
    End Property
#End Region

#Region " - - Commands - -"
    ''' <summary>
    ''' Reads the device state; DeviceStateChanged is raised when a value changed.
    ''' </summary>
    Public Function GetDeviceState() As Integer
        ' The ticker and TestConnect use this too. Returns ConnectionStateError without contacting
        ' the host while not Connected.
        Return ProcessCommand(New commandEx(CommandCode.DeviceState, New BasicCommandData(_sessionToken)))
    End Function

    Public Function StartSample(ByRef data() As Byte, ByVal format As OutputSampleDataFormat, ByVal mode As SampleOutputMode, ByVal duration As Integer, ByVal countdown As Integer) As Integer
        Dim cmd As New StartSampleCommandData(_sessionToken)
        cmd.SampleData = data
        ' The sent length is taken from the array, so the two agree. With data Nothing,
        ' SampleLength keeps the initial value of StartSampleCommandData.
        If data IsNot Nothing Then cmd.SampleLength = data.Length
        cmd.SampleFormat = format
        cmd.OutputMode = mode
        cmd.Duration = duration
        cmd.Countdown = countdown
        Return ProcessCommand(New commandEx(CommandCode.StartSample, cmd))
    End Function

    Public Function StopSample() As Integer
        Return ProcessCommand(New commandEx(CommandCode.StopSample, New BasicCommandData(_sessionToken)))
    End Function

    Public Function DisplayInfoText(ByVal infoText As String) As Integer
        Dim cmd As New DisplayTextCommandData(_sessionToken)
        cmd.Text = infoText
        Return ProcessCommand(New commandEx(CommandCode.DisplayText, cmd))
    End Function

    Public Function DisplayPatientData(ByVal fullName As String, ByVal age As String) As Integer
        Dim cmd As New DisplayPatientCommandData(_sessionToken)
        cmd.FullName = fullName
        cmd.Age = age
        Return ProcessCommand(New commandEx(CommandCode.DisplayPatientData, cmd))
    End Function

    Public Function SetMainApplicators(ByVal groupP As Byte, ByVal groupH As Byte, ByVal groupA As Byte) As Integer
        Dim cmd As New SetMainAppCommandData(_sessionToken)
        cmd.GroupP = groupP
        cmd.GroupH = groupH
        cmd.GroupA = groupA
        Return ProcessCommand(New commandEx(CommandCode.SetMainApplicators, cmd))
    End Function

    Public Function SetDrinkApplicator(ByVal groupD As Byte) As Integer
        Dim cmd As New SetDrinkAppCommandData(_sessionToken)
        cmd.GroupD = groupD
        Return ProcessCommand(New commandEx(CommandCode.SetDrinkApplicator, cmd))
    End Function

    Public Function SetFieldStrength(ByVal fieldStrength As ApplicatorFieldStrengthValue) As Integer
        Dim cmd As New SetAppFieldStrengthCommandData(_sessionToken)
        cmd.FieldStrength = fieldStrength
        Return ProcessCommand(New commandEx(CommandCode.SetApplicatorFieldStrength, cmd))
    End Function

    Public Function OutputSound(ByVal sound As ApplicationSound) As Integer
        Dim cmd As New OutputSoundCommandData(_sessionToken)
        cmd.SoundID = sound
        Return ProcessCommand(New commandEx(CommandCode.OutputSound, cmd))
    End Function

    Public Function SetDeviceVolume(ByVal volume As Byte) As Integer
        Dim cmd As New SetDeviceVolumeCommandData(_sessionToken)
        cmd.Volume = volume
        Return ProcessCommand(New commandEx(CommandCode.SetDeviceVolume, cmd))
    End Function

    Public Function SetAmp(ByVal weight As AmpWeightValue, ByVal potency As AmpPotencyValue) As Integer
        Dim cmd As New SetAmpCommandData(_sessionToken)
        cmd.Weight = weight
        cmd.Potency = potency
        Return ProcessCommand(New commandEx(CommandCode.SetAmp, cmd))
    End Function

    Public Function SetAmpHE(ByVal status As Byte) As Integer
        Dim cmd As New SetAmpHECommandData(_sessionToken)
        cmd.Status = status
        Return ProcessCommand(New commandEx(CommandCode.SetAmpHE, cmd))
    End Function

    ''' <summary>
    ''' The samples come back in AmpSample.
    ''' </summary>
    Public Function GetAmpSample(ByVal potency As AmpPotencyValue, ByVal duration As Integer, ByVal format As OutputSampleDataFormat) As Integer
        Dim cmd As New GetAmpSampleCommandData(_sessionToken)
        cmd.Potency = potency
        cmd.Duration = duration
        cmd.Format = format
        Return ProcessCommand(New commandEx(CommandCode.GetAmpSample, cmd))
    End Function

    Public Function SetDeviceName(ByVal hostName As String) As Integer
        Dim cmd As New SetDeviceNameCommandData(_sessionToken)
        cmd.HostName = hostName
        Return ProcessCommand(New commandEx(CommandCode.SetDeviceName, cmd))
    End Function

    Public Function SetConnectionTimeout(ByVal timeout As Integer) As Integer
        Dim cmd As New SetConnectionTimeoutCommandData(_sessionToken)
        cmd.Timeout = timeout
        Return ProcessCommand(New commandEx(CommandCode.SetConnectionTimeout, cmd))
    End Function

    Public Function SetVendorDeviceParameter(ByVal serial As String, ByVal functionType As Byte, ByVal placebo As Byte) As Integer
        Dim cmd As New SetVendorParameterCommandData(_sessionToken)
        cmd.Serial = serial
        cmd.FunctionType = functionType
        cmd.Placebo = placebo
        Return ProcessCommand(New commandEx(CommandCode.SetVendorDeviceParameter, cmd))
    End Function
#End Region

#Region " - - Host interface - -"
    ''' <summary>
    ''' Sends one command. Apart from Initialization and Authentication a session is required. A
    ''' call that throws is tried again retryCount times before it counts as NetworkError.
    ''' </summary>
    Protected Overrides Function ProcessCommand(ByVal cmd As commandEx) As CommandResult
        ' The command code travels as a byte in commandEx and is cast back to pick the proxy call
        ' and the error mapping.
        Dim code As CommandCode = CType(cmd.code, CommandCode)
        ' Every other command requires the Connected state. This lets OpenSession run its two
        ' commands while the state is still Connecting.
        If code <> CommandCode.Initialization AndAlso code <> CommandCode.Authentication AndAlso Not Connected Then
            Return CommandResult.ConnectionStateError
        End If

        Dim rsp As Response = Nothing
        Dim attempt As Integer = 0
        ' Only exceptions repeat the call; any answer, successful or not, ends the loop. Example:
        ' with retryCount 2, the first two exceptions retry and the third returns NetworkError, so
        ' there are at most three calls. With retryCount 0 there is a single call.
        Do
            Try
                SyncLock _commandLock
                    rsp = SendCommand(code, cmd)
                End SyncLock
            Catch ex As Exception
                LogException(ex)
                attempt += 1
                If attempt > cmd.retryCount Then
                    ' Failures during session setup are recorded as a contact failure; exceptions
                    ' of later commands are recorded as a command exception.
                    If code = CommandCode.Initialization OrElse code = CommandCode.Authentication Then
                        SetLastError = DeviceControlError.HostInterfaceContactFailed
                    Else
                        SetLastError = DeviceControlError.HostInterfaceCommandException
                    End If
                    Return CommandResult.NetworkError
                End If
            End Try
        Loop While rsp Is Nothing
        LogDebug("Command " & code.ToString & ": " & rsp.ErrorCode.ToString)

        ' Success is judged by the Response's Result; ErrorCode is only read after a failure.
        If rsp.Result = ResponseResult.OK Then Return CommandResult.OK
        Select Case rsp.ErrorCode
            ' Only this code returns SessionError; all other host errors fall through to Failed
            ' after recording the error.
            Case HostInterfaceCodes.InvalidSessionKey
                SetLastError = DeviceControlError.HI_InvalidSessionKey
                Return CommandResult.SessionError
            Case HostInterfaceCodes.InvalidParameter
                ' Authentication judges nothing but the password.
                If code = CommandCode.Authentication Then
                    SetLastError = DeviceControlError.AuthPassphraseInvalid
                Else
                    SetLastError = DeviceControlError.HI_InvalidParameter
                End If
            Case Else
                ' Codes known to HostInterfaceCodes are recorded as the DeviceControlError with
                ' the same number. Any other number is recorded as an unknown return code.
                If [Enum].IsDefined(GetType(HostInterfaceCodes), rsp.ErrorCode) Then
                    SetLastError = CType(rsp.ErrorCode, DeviceControlError)
                Else
                    SetLastError = DeviceControlError.HI_UnknownReturnCode
                End If
        End Select
        Return CommandResult.Failed
    End Function

    ''' <summary>
    ''' Calls the proxy operation of the command and keeps what a successful answer reports.
    ''' </summary>
    Private Function SendCommand(ByVal code As CommandCode, ByVal cmd As commandEx) As Response
        Dim rc As Integer
        Select Case code
            Case CommandCode.Initialization
                Dim answer As New InitResponseData
                rc = _service.Initialization(CType(cmd.Data, InitCommandData).ClientID, answer.DeviceType, answer.DeviceSerial, answer.VersionSW, answer.VersionFW, answer.FunctionType, answer.SelfTest, answer.HostName, answer.Culture, answer.DeviceRnd, answer.Placebo)
                ' Everything is applied only when the code is OK. The inherited fields are filled
                ' from the same answer so the base class reports the same device.
                If rc = HostInterfaceCodes.OK Then
                    _initData = answer
                    _selfTest = answer.SelfTest
                    _functionType = answer.FunctionType
                    _versionProgram = answer.VersionSW
                    _deviceTypeName = answer.DeviceType
                End If
                ' Initialization, DeviceState and GetAmpSample return a ResponseEx carrying the
                ' answer even when the code is not OK. The other commands fall through to a plain
                ' Response.
                Return New ResponseEx(cmd.code, rc, answer)
            Case CommandCode.Authentication
                Dim token As String = ""
                rc = _service.Authentication(CType(cmd.Data, AuthCommandData).Passwd, token)
                ' The token is replaced only on success, so a rejected password keeps whatever
                ' token was held before.
                If rc = HostInterfaceCodes.OK Then _sessionToken = token
            Case CommandCode.DeviceState
                Dim s As New StatusResponseData
                rc = _service.DeviceState(CType(cmd.Data, BasicCommandData).SessionToken, s.ApplicatorsP, s.ApplicatorsH, s.ApplicatorsA, s.ApplicatorsD, s.ApplicatorFieldStrength, s.AmpWeight, s.AmpPotency, s.AmpHe, s.SamplePresent, s.SignalOutput, s.Placebo, s.Volume, s.AmpSystemState)
                If rc = HostInterfaceCodes.OK Then
                    ' The comparison is made before the stored status is replaced, so the event
                    ' fires only for a real change, and handlers already read the new values.
                    Dim changed As Boolean = Not StatusEquals(_statusData, s)
                    _statusData = s
                    If changed Then RaiseEvent DeviceStateChanged(Me, EventArgs.Empty)
                End If
                Return New ResponseEx(cmd.code, rc, s)
            Case CommandCode.StartSample
                Dim d As StartSampleCommandData = CType(cmd.Data, StartSampleCommandData)
                rc = _service.StartSample(d.SessionToken, d.SampleLength, d.SampleData, d.SampleFormat, d.OutputMode, d.Duration, d.Countdown)
            Case CommandCode.StopSample
                rc = _service.StopSample(CType(cmd.Data, BasicCommandData).SessionToken)
            Case CommandCode.DisplayText
                Dim d As DisplayTextCommandData = CType(cmd.Data, DisplayTextCommandData)
                rc = _service.DisplayText(d.SessionToken, d.Text)
            Case CommandCode.DisplayPatientData
                Dim d As DisplayPatientCommandData = CType(cmd.Data, DisplayPatientCommandData)
                rc = _service.DisplayPatientData(d.SessionToken, d.FullName, d.Age)
            Case CommandCode.SetMainApplicators
                Dim d As SetMainAppCommandData = CType(cmd.Data, SetMainAppCommandData)
                rc = _service.SetMainApplicators(d.SessionToken, d.GroupP, d.GroupH, d.GroupA)
            Case CommandCode.SetDrinkApplicator
                Dim d As SetDrinkAppCommandData = CType(cmd.Data, SetDrinkAppCommandData)
                rc = _service.SetDrinkApplicator(d.SessionToken, d.GroupD)
            Case CommandCode.SetApplicatorFieldStrength
                Dim d As SetAppFieldStrengthCommandData = CType(cmd.Data, SetAppFieldStrengthCommandData)
                rc = _service.SetApplicatorFieldStrength(d.SessionToken, d.FieldStrength)
            Case CommandCode.SetAmp
                Dim d As SetAmpCommandData = CType(cmd.Data, SetAmpCommandData)
                rc = _service.SetAmp(d.SessionToken, d.Weight, d.Potency)
            Case CommandCode.GetAmpSample
                Dim d As GetAmpSampleCommandData = CType(cmd.Data, GetAmpSampleCommandData)
                Dim answer As New GetAmpSampleResponseData
                rc = _service.GetAmpSample(d.SessionToken, d.Potency, d.Duration, d.Format, answer.Length, answer.Data)
                If rc = HostInterfaceCodes.OK Then _ampSampleData = answer
                Return New ResponseEx(cmd.code, rc, answer)
            Case CommandCode.SetDeviceName
                Dim d As SetDeviceNameCommandData = CType(cmd.Data, SetDeviceNameCommandData)
                rc = _service.SetDeviceName(d.SessionToken, d.HostName)
            Case CommandCode.SetConnectionTimeout
                Dim d As SetConnectionTimeoutCommandData = CType(cmd.Data, SetConnectionTimeoutCommandData)
                rc = _service.SetConnectionTimeout(d.SessionToken, d.Timeout)
            Case CommandCode.CloseConnection
                rc = _service.CloseConnection(CType(cmd.Data, BasicCommandData).SessionToken)
            Case CommandCode.SetVendorDeviceParameter
                Dim d As SetVendorParameterCommandData = CType(cmd.Data, SetVendorParameterCommandData)
                rc = _service.SetVendorDeviceParameter(d.SessionToken, d.Serial, d.FunctionType, d.Placebo)
            Case CommandCode.OutputSound
                Dim d As OutputSoundCommandData = CType(cmd.Data, OutputSoundCommandData)
                rc = _service.OutputSound(d.SessionToken, d.SoundID)
            Case CommandCode.SetDeviceVolume
                Dim d As SetDeviceVolumeCommandData = CType(cmd.Data, SetDeviceVolumeCommandData)
                rc = _service.SetDeviceVolume(d.SessionToken, d.Volume)
            Case CommandCode.SetAmpHE
                Dim d As SetAmpHECommandData = CType(cmd.Data, SetAmpHECommandData)
                rc = _service.SetAmpHE(d.SessionToken, d.Status)
        End Select
        ' Reached by every command without its own Return, including Authentication. A code
        ' missing from the Select would send nothing and build a Response from rc's initial value
        ' of 0.
        Return New Response(cmd.code, rc)
    End Function

    ''' <summary>
    ''' Compares all 13 values that DeviceState returns. A field added to the call must be added
    ''' here too, or its changes raise no DeviceStateChanged.
    ''' </summary>
    Private Shared Function StatusEquals(ByVal a As StatusResponseData, ByVal b As StatusResponseData) As Boolean
        Return a.ApplicatorsP = b.ApplicatorsP AndAlso a.ApplicatorsH = b.ApplicatorsH AndAlso a.ApplicatorsA = b.ApplicatorsA AndAlso _
            a.ApplicatorsD = b.ApplicatorsD AndAlso a.ApplicatorFieldStrength = b.ApplicatorFieldStrength AndAlso _
            a.AmpWeight = b.AmpWeight AndAlso a.AmpPotency = b.AmpPotency AndAlso a.AmpHe = b.AmpHe AndAlso _
            a.SamplePresent = b.SamplePresent AndAlso a.SignalOutput = b.SignalOutput AndAlso a.Placebo = b.Placebo AndAlso _
            a.Volume = b.Volume AndAlso a.AmpSystemState = b.AmpSystemState
    End Function
#End Region

End Class
