' Wraps one QS525 device object in a COM-visible class, so COM clients can search for the device,
' connect to it, read its state and send commands through plain Integer, Byte, Boolean and String
' members. The constructor sets the UI language, then creates the device object and subscribes to
' its two events, which are re-raised as parameterless COM events. AutoResearchIP drives the
' search with an IPscanner: the user may pick an adapter, the scanner runs, and a Finished handler
' sets a shared flag that is read as soon as start returns. The user is then asked for a serial
' number, and the scanner's response list goes to the device's auto-detection. Commands that take
' enum-like Bytes check them against the device's own enums first; an invalid value is shown in a
' message box and returned as Failed.
Imports System.Threading
Imports zalmeno.Application5e
Imports zalmeno.Device
Imports zalmeno.Device.QStation

''' <summary>
''' The three GUID constants give the COM class, its interface and its event interface their
''' identities. Clients registered against these values see a different type if any of them changes.
''' </summary>
<ComClass(ComQS525.ClassId, ComQS525.InterfaceId, ComQS525.EventsId)>
Public Class ComQS525

#Region "Constant, Enum & Delegate definition"
    Public Const ClassId As String = "f7695636-abb9-4e57-ad68-8fee33a56406"
    Public Const InterfaceId As String = "e808b348-bb6c-4415-aa1a-f24fad879341"
    Public Const EventsId As String = "c03fb5be-f351-449a-8ff6-c1dc2c945719"
#End Region

#Region "Interface Events"
    Public Event ConnectionStateChanged()
    Public Event DeviceStateChanged()
    ''' <summary>
    ''' The percentage comes from two sources. Scanner progress is halved into 0 to 50, and
    ''' AutoResearchIP adds fixed steps of 5, 60, 80 and 100, so clients can see values out of order
    ''' or 100 twice.
    ''' </summary>
    Public Event SearchProgessChanged(statusPercent As Integer)
#End Region

#Region "Internal Class Variables"
    ''' <summary>
    ''' Created once in the constructor and never replaced. Every property and command forwards to
    ''' it without a null check.
    ''' </summary>
    Private _qs525 As QS525
    ''' <summary>
    ''' WithEvents makes the Handles clauses below follow whichever scanner is assigned, so each new
    ''' scanner from AutoResearchIP gets the Finished and Progress handlers automatically.
    ''' </summary>
    WithEvents _ipscan As IPscanner 'get network adapter and search for valid devices
    ''' <summary>
    ''' Written True only by IPscan_Finished and reset to False just before each scan starts.
    ''' AutoResearchIP reads it to tell whether the scan finished.
    ''' </summary>
    Private _networkIPscanFinished As Boolean
    ''' <summary>
    ''' Holds "de", "en", "nl" or the default culture's two-letter name; only SetCulture writes it.
    ''' </summary>
    Private _language As String
    Private _logDebugEnabled As Boolean
#End Region

#Region "General event handler"
    ''' <summary>
    ''' Shared so it can be registered per AppDomain without keeping any instance alive. It shows
    ''' the exception object's string form in a message box titled with the default resource title.
    ''' </summary>
    Private Shared Sub app_Exception(sender As Object, e As UnhandledExceptionEventArgs)
        MsgBox(e.ExceptionObject.ToString(), , My.Resources.MessageTitleDefault)
    End Sub
#End Region

#Region "Constructor"
    Public Sub New()
        ' The language must be applied before anything reads My.Resources. Otherwise later
        ' messages on this thread would use whatever UI culture was current before.
        Dim appcfg As New AppSettings

        SetCulture(appcfg.Language)
        appcfg = Nothing
        ' Shows a message box for any unhandled exception in the AppDomain. The handler is shared,
        ' so it is registered once for all instances and holds none of them.
        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf app_Exception
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf app_Exception

        ' Each instance owns its own device object and subscribes to it, so events from one device
        ' reach only the COM client of that wrapper.
        _qs525 = New QS525
        AddHandler _qs525.ConnectionStateChanged, AddressOf Device_ConnectionStateChanged
        AddHandler _qs525.DeviceStateChanged, AddressOf Device_StateChanged
    End Sub

    Public ReadOnly Property Language As String
        Get
            Return _language
        End Get
    End Property

    ''' <summary>
    ''' The match ignores case, so "DE" selects "de", while any other code such as "fr" or "" falls
    ''' back to the default culture from AppSettings. A Nothing argument throws at ToLower.
    ''' </summary>
    Public Sub SetCulture(isoCultureCode As String)
        Select Case isoCultureCode.ToLower
            Case "de"
                _language = "de"
            Case "en"
                _language = "en"
            Case "nl"
                _language = "nl"
            Case Else
                Dim appcfg As New AppSettings
                _language = appcfg.GetDefault5eCulture.TwoLetterISOLanguageName
                appcfg = Nothing
        End Select
        ' Changes the current thread's UI culture, which decides the resource language of every
        ' later message box and prompt on this thread.
        My.Application.ChangeUICulture(_language)
    End Sub

#End Region

#Region "Device search"
    ''' <summary>
    ''' Returns the device IP, or "" when no adapter is active, the scan did not finish, the user
    ''' declines or no host is detected. An IP is returned when the device is already connected,
    ''' when detection succeeds, or when it reports an error code other than Undefined.
    ''' </summary>
    Public Function AutoResearchIP(Optional showHostInfo As Boolean = False) As String
        Dim foundIP As String = "" 'result for search
        Dim adapterIndex As Integer
        Dim hostInterfaceErr As zalmeno.Device.QStation.QStation.HostInterfaceCodes

        'Interrupt threads
        _ipscan = Nothing

        ' A new scanner is built on every call, so adapter choice and response lists never carry
        ' over from an earlier search.
        _ipscan = New IPscanner()
        ' The user is asked only when more than one adapter is active. With one adapter the
        ' scanner's own default is used.
        If _ipscan.CountActiveNetadapters > 1 Then
            '--------------------------------

            'more then one network adapter available
            Dim activeAdapters() As IPscanner.NetworkAdapterProperties = _ipscan.ActiveNetadapters
            Dim strAdapters As String = ""

            For i As Integer = 0 To UBound(activeAdapters)
                ' Builds one block per adapter, numbered from 1. For example, the second adapter
                ' appears as "2 <description>", then its IPv4 line and its received-byte count,
                ' followed by a blank line.
                strAdapters &= (i + 1).ToString & " " & activeAdapters(i).Description & vbCrLf
                strAdapters &= "IPv4: " & activeAdapters(i).IPv4Address & vbCrLf
                strAdapters &= My.Resources.StringAdapterInfo & " " & activeAdapters(i).BytesReceived.ToString & vbCrLf & vbCrLf
            Next

            RaiseEvent SearchProgessChanged(5)

            ' The input box suggests "1", the first listed adapter. Cancel returns an empty
            ' string, which the next check treats as "keep the default".
            Dim strInput As String = InputBox(My.Resources.MessageSelectAdapter1 & vbCrLf & vbCrLf & strAdapters &
                                    My.Resources.MessageSelectAdapter2, My.Resources.MessageTitleSelectAdapter, "1")
            ' Input "2" becomes index 1. Non-numeric text, "0", or a number above the adapter
            ' count leaves the scanner's default adapter in place without any message.
            If strInput.Length > 0 AndAlso Integer.TryParse(strInput, adapterIndex) Then
                'decrease input by 1 because array index base 0
                adapterIndex -= 1

                If adapterIndex >= 0 And adapterIndex <= UBound(activeAdapters) Then
                    _ipscan.SetDefinedNetadapter(adapterIndex)
                End If
            End If
        End If

        ' An empty local IP means no usable adapter, so no scan runs and the "no active adapter"
        ' message is shown.
        If _ipscan.LocalIP.Length > 0 Then
            ' Reset first so a True left over from an earlier search cannot be mistaken for this
            ' scan's result.
            _networkIPscanFinished = False
            _ipscan.start(showHostInfo)

            ' True only if Finished was raised before start returned. Otherwise the method falls
            ' through silently and returns "".
            If _networkIPscanFinished Then
                ' Local valid IP:Port found

                Dim exit_ipsearch As Boolean = False
                Dim detectedSerial As String = ""
                Dim strIPList As String = ""

                ' Shows every responding host, marks the one whose address equals the local IP
                ' with " *", and lets the user stop before the device search by answering No.
                If showHostInfo Then
                    strIPList = My.Resources.MessageIPList & vbCrLf & vbCrLf
                    ' Loops over the bounds of ResponseDetailList but compares against
                    ' ResponseList at the same index, so the two lists must be parallel and at
                    ' least equally long.
                    For i As Integer = 0 To _ipscan.ResponseDetailList.GetUpperBound(0)
                        If _ipscan.ResponseList(i) = _ipscan.LocalIP Then
                            strIPList &= _ipscan.ResponseDetailList(i) & " *" & My.Resources.StringLocalIP & vbCrLf
                        Else
                            strIPList &= _ipscan.ResponseDetailList(i) & vbCrLf
                        End If
                    Next
                    strIPList &= vbCrLf & My.Resources.MessageIPListStartDeviceSearch
                    If MsgBox(strIPList, MsgBoxStyle.YesNo, My.Resources.MessageTitleDefault) = MsgBoxResult.No Then
                        exit_ipsearch = True
                    End If
                End If

                'If more than one Device Host is in the list, request user for the serialnumber specific one
                If _qs525.Connected Then
                    ' An existing connection short-circuits the search. Its IP is returned without
                    ' asking for a serial, even if the user answered No above.
                    foundIP = _qs525.IP
                    exit_ipsearch = True
                Else
                    If Not exit_ipsearch Then

                        RaiseEvent SearchProgessChanged(60)
                        ' The serial may be empty when the user cancels or leaves it blank. It is
                        ' passed on unchanged, and the message chosen below depends on whether it
                        ' is empty.
                        Dim serverSN As String = InputBox(My.Resources.MessageAskDeviceSerial, My.Resources.MessageTitleDefault)
                        RaiseEvent SearchProgessChanged(80)

                        ' detectedSerial receives the serial reported by the detected host and
                        ' hostInterfaceErr receives the status. OK means found, Undefined falls
                        ' through to the not-found message, and any other value is shown as an
                        ' error code.
                        detectedSerial = _qs525.AutoDetectConnection(_ipscan.ResponseList, hostInterfaceErr, serverSN)
                        RaiseEvent SearchProgessChanged(100)

                        ' On OK the device IP is returned even when the detected serial differs.
                        ' The compare ignores case, so "ab12" matches "AB12", and a mismatch only
                        ' changes the message.
                        If hostInterfaceErr = QS525.HostInterfaceCodes.OK Then
                            'Searching HI Server is OK
                            If serverSN.Length > 0 Then
                                If detectedSerial.ToUpper = serverSN.ToUpper Then
                                    MsgBox(My.Resources.MessageSearchDeviceOK1 & " '" & detectedSerial & "' " & My.Resources.MessageSearchDeviceOK2 & " '" & _qs525.IP & "' " & My.Resources.MessageSearchDeviceOK3, , My.Resources.MessageTitleDefault)
                                Else
                                    MsgBox(My.Resources.MessageSearchDeviceOKSerialFault1 & " '" & serverSN & "' " & My.Resources.MessageSearchDeviceOKSerialFault2 & " '" & detectedSerial & "' " & My.Resources.MessageSearchDeviceOKSerialFault3 & " '" & _qs525.IP & "' " & My.Resources.MessageSearchDeviceOKSerialFault4, , My.Resources.MessageTitleDefault)
                                End If
                            Else
                                MsgBox(My.Resources.MessageSearchDeviceOK1 & " '" & detectedSerial & "' " & My.Resources.MessageSearchDeviceOK2 & " '" & _qs525.IP & "' " & My.Resources.MessageSearchDeviceOK3, , My.Resources.MessageTitleDefault)
                            End If
                            exit_ipsearch = True
                            foundIP = _qs525.IP
                        ElseIf hostInterfaceErr <> QS525.HostInterfaceCodes.Undefined Then
                            'Searching has problems with HI Server
                            If serverSN.Length > 0 Then
                                ' The error is shown as its numeric enum value in parentheses,
                                ' next to the IP the device object holds.
                                MsgBox(My.Resources.MessageSearchDeviceError1 & " ('" & CInt(hostInterfaceErr).ToString & "') " & My.Resources.MessageSearchDeviceError2 & " '" & _qs525.IP & "' " & My.Resources.MessageSearchDeviceError3 & " " & My.Resources.MessageSearchDeviceError4, , My.Resources.MessageTitleDefault)
                            Else
                                MsgBox(My.Resources.MessageSearchDeviceError1 & " ('" & CInt(hostInterfaceErr).ToString & "') " & My.Resources.MessageSearchDeviceError2 & " '" & _qs525.IP & "' " & My.Resources.MessageSearchDeviceError3, , My.Resources.MessageTitleDefault)
                            End If
                            exit_ipsearch = True
                            foundIP = _qs525.IP
                        End If
                    End If
                End If

                ' Progress is forced to 100 on every path that reached the scan result, including
                ' when the user declined, so clients can treat it as "search ended".
                RaiseEvent SearchProgessChanged(100)

                ' Still False when the user declined the host list, or when detection returned
                ' Undefined. Both cases show the not-found message.
                If Not exit_ipsearch Then
                    MsgBox(My.Resources.MessageSearchDeviceNotFound, MsgBoxStyle.Information, My.Resources.MessageTitleDefault)
                End If
            Else
                'interrupted with finished false
            End If
        Else
            MsgBox(My.Resources.MessageNoActiveAdapter, MsgBoxStyle.Exclamation, My.Resources.MessageTitleDefault)
        End If

        Return foundIP

    End Function

    ''' <summary>
    ''' Passes the check to the scanner's shared validator, so no scanner instance is needed.
    ''' </summary>
    Public Function IsValidIPv4(IP As String) As Boolean
        If IPscanner.IsValidIPv4(IP) Then Return True Else Return False
    End Function

#End Region

#Region "Device Properties"
    ''' <summary>
    ''' The state properties in this region read or write the device object directly. Nothing is
    ''' cached here, so each read reflects the device object's current value.
    ''' </summary>
    Public ReadOnly Property LastError As Integer
        Get
            Return _qs525.LastError
        End Get
    End Property

    Public Property LogDebugEnabled As Boolean
        Get
            Return _qs525.LogDebugEnabled
        End Get
        Set(value As Boolean)
            _qs525.LogDebugEnabled = value
        End Set
    End Property

    Public Property IP As String
        Get
            Return _qs525.IP
        End Get
        Set(value As String)
            _qs525.IP = value
        End Set
    End Property

    Public ReadOnly Property Connected As Boolean
        Get
            Return _qs525.Connected
        End Get
    End Property

    Public ReadOnly Property Placebo As Boolean
        Get
            Return _qs525.Placebo
        End Get
    End Property

    Public ReadOnly Property Volume As Byte
        Get
            Return _qs525.Volume
        End Get
    End Property

    Public ReadOnly Property AmpSystemSate As Byte
        Get
            Return _qs525.AmpSystemState
        End Get
    End Property

    Public ReadOnly Property Culture As String
        Get
            Return _qs525.Culture
        End Get
    End Property

    Public ReadOnly Property SerialNumber As String
        Get
            Return _qs525.SerialNumber
        End Get
    End Property

    Public ReadOnly Property VersionInfo As String
        Get
            Return _qs525.VersionInfo
        End Get
    End Property

    Public ReadOnly Property Name As String
        Get
            Return _qs525.Name
        End Get
    End Property

    Public ReadOnly Property NetworkAccess As Boolean
        Get
            Return _qs525.NetworkAccess
        End Get
    End Property

    Public ReadOnly Property AutoPollingActive As Boolean
        Get
            Return _qs525.AutoPollingActive
        End Get
    End Property

    Public ReadOnly Property SelfTest As Integer
        Get
            Return _qs525.SelfTest
        End Get
    End Property

    Public ReadOnly Property FunctionType As Integer
        Get
            Return _qs525.FunctionType
        End Get
    End Property

    Public ReadOnly Property VersionProgram As String
        Get
            Return _qs525.VersionProgram
        End Get
    End Property

    Public ReadOnly Property DeviceTypeName As String
        Get
            Return _qs525.DeviceTypeName
        End Get
    End Property

    Public Property InittickerInterval As Long
        Get
            Return _qs525.InittickerInterval
        End Get
        Set(value As Long)
            _qs525.InittickerInterval = value
        End Set
    End Property

    ''' <summary>
    ''' Write-only triggers: the Boolean is handed to the device object, and this class keeps no
    ''' record of it.
    ''' </summary>
    Public WriteOnly Property ResetInitTicker As Boolean
        Set(value As Boolean)
            _qs525.ResetInitTicker = value
        End Set
    End Property

    Public WriteOnly Property ExecuteInitTicker As Boolean
        Set(value As Boolean)
            _qs525.ExecuteInitTicker = value
        End Set
    End Property

    Public Property SuspendInitTicker As Boolean
        Get
            Return _qs525.SuspendInitTicker
        End Get
        Set(value As Boolean)
            _qs525.SuspendInitTicker = value
        End Set
    End Property

    Public ReadOnly Property SamplePresent As Boolean
        Get
            Return _qs525.SamplePresent
        End Get
    End Property

    Public ReadOnly Property ApplicatorsP As Byte
        Get
            Return _qs525.ApplicatorsP
        End Get
    End Property

    Public ReadOnly Property ApplicatorsH As Byte
        Get
            Return _qs525.ApplicatorsH
        End Get
    End Property

    Public ReadOnly Property ApplicatorsA As Byte
        Get
            Return _qs525.ApplicatorsA
        End Get
    End Property

    Public ReadOnly Property ApplicatorsD As Byte
        Get
            Return _qs525.ApplicatorsD
        End Get
    End Property

    Public ReadOnly Property ApplicatorFieldStrength As Byte
        Get
            Return _qs525.ApplicatorFieldStrength
        End Get
    End Property

    Public ReadOnly Property AmpWeight As Byte
        Get
            Return _qs525.AmpWeight
        End Get
    End Property

    Public ReadOnly Property AmpPotency As Byte
        Get
            Return _qs525.AmpPotency
        End Get
    End Property

    Public ReadOnly Property AmpHeActive As Boolean
        Get
            Return _qs525.AmpHeActive
        End Get
    End Property

    Public ReadOnly Property SignalOutput As Boolean
        Get
            Return _qs525.SignalOutput
        End Get
    End Property

    Public ReadOnly Property AmpSample As Byte()
        Get
            Return _qs525.AmpSample
        End Get
    End Property

#End Region

#Region "Connection Handling"
    ''' <summary>
    ''' Result codes of ConnectDevice. Values 1 to 99 come from the device's LastError, while 1009
    ''' and 1010 are produced here for failures the device did not report.
    ''' </summary>
    Public Enum DeviceControlError As Integer
        Undefined = -1
        None = 0
        HI_UnknownClientID = 1
        HI_InvalidSessionKey = 2
        HI_InvalidParameter = 3
        HI_ClientAlreadyConnected = 4
        HI_CommandOutOfOrder = 5
        HI_InternalError = 6
        HI_OperationNotValid = 7
        HI_UnknownReturnCode = 99
        Common = 1000
        AuthRndInvalid = 1003
        AuthPassphraseInvalid = 1005
        ProcessResponseParameterFailed = 1007
        HostInterfaceContactFailed = 1009
        NetworkPingFailed = 1010
    End Enum

    ''' <summary>
    ''' disconnect device and reset lasterror
    ''' </summary>
    ''' <returns>boolean</returns>
    Public Function DisconnectDevice() As Boolean
        ' The result is taken before LastError is cleared, so the caller gets the disconnect
        ' outcome while the error state still starts fresh.
        Dim result As Boolean = _qs525.Disconnect
        _qs525.ResetLastError()
        Return result
    End Function

    ''' <summary>
    ''' connect device and return lasterror
    ''' </summary>
    ''' <returns>integer</returns>
    Public Function ConnectDevice() As Integer
        ' Clearing first matters because the failure branch below reads LastError. A stale error
        ' from an earlier call would otherwise be returned as this call's result.
        Dim result As DeviceControlError

        'reset lasterror because following commands check on them
        _qs525.ResetLastError()

        ' Check if there is a network connection to the host system
        If _qs525.NetworkAccess Then
            ' Disconnecting first makes every call a full reconnect, even when a connection
            ' already exists.
            _qs525.Disconnect()
            If _qs525.Connect() Then

                ' Wait....
                Thread.Sleep(500)

                If Not Connected Then
                    Dim loop_counter As Integer = 0

                    'wait for the end of processing connect request
                    While Not (loop_counter >= 10 Or _qs525.ConnectionInitProcessCompleted)

                        'Pause every 400 milliseconds
                        loop_counter += 1
                        Thread.Sleep(400)
                    End While
                End If

            End If
            'connection successful
            If _qs525.Connected Then
                result = DeviceControlError.None
            Else
                ' The device's LastError is passed through as this enum. A failed connect that
                ' left no error is reported as HostInterfaceContactFailed (1009) instead of None,
                ' so a failure is never returned as success.
                result = _qs525.LastError
                If result = DeviceControlError.None Then
                    'all other errors are not transferred as errors from the interface
                    result = DeviceControlError.HostInterfaceContactFailed
                End If
            End If
        Else
            'no network connection
            result = DeviceControlError.NetworkPingFailed
        End If
        ' reset lasterror because we have the result
        _qs525.ResetLastError()
        Return result
    End Function
#End Region

#Region "Device Events"
    ''' <summary>
    ''' Sender and args are dropped because the COM events carry no parameters; clients re-read
    ''' properties after an event.
    ''' </summary>
    Private Sub Device_ConnectionStateChanged(sender As Object, e As EventArgs)
        RaiseEvent ConnectionStateChanged()
    End Sub

    Private Sub Device_StateChanged(sender As Object, e As EventArgs)
        RaiseEvent DeviceStateChanged()
    End Sub
#End Region

#Region "Device commands"

    ''' <summary>
    ''' Only the validation failures in this class produce a value from here, namely Failed (1). All
    ''' other command results are the device's return values passed through unchanged.
    ''' </summary>
    Public Enum CommandResult As Integer
        OK = 0
        Failed = 1
        NetworkError = 2
        ConnectionStateError = 3
        SessionError = 4
    End Enum

    Public Function TestConnection() As Integer
        Return _qs525.TestConnect()
    End Function

#Region " QS525 Samples"
    ''' <summary>
    ''' These local enums document the accepted values for COM clients. The checks below validate
    ''' against the QS525 enums of the same names, not against these.
    ''' </summary>
    Public Enum OutputSampleDataFormat As Byte
        fmt44100Hz_mono_signed16bit = 0
    End Enum

    Public Enum SampleOutputMode As Byte
        Measuring = 0
        Therapy = 1
    End Enum

    ''' <summary>Start streaming sample data from device</summary>
    ''' <param name="data">output data</param>
    ''' <param name="format">sample data resolution and samplerate</param>
    ''' <param name="mode">sample output automatic or during therapy</param>
    ''' <param name="duration">length of sample (in seconds, default=0 means infinite)</param>
    ''' <param name="countdown">delay time before sending sample data</param>
    ''' <returns>integer</returns>
    Public Function StartSample(ByRef data As Byte(), format As Byte, mode As Byte, Optional duration As Integer = Nothing, Optional countdown As Integer = Nothing) As Integer
        ' Duration and countdown default to Nothing, which is 0 for Integer. The data array is
        ' passed by reference, so whatever the device assigns to it reaches the caller.
        Try
            Dim myFormatAS As QS525.OutputSampleDataFormat = QS525.OutputSampleDataFormat.fmt44100Hz_mono_signed16bit
            Dim myModeAS As QS525.SampleOutputMode = QS525.SampleOutputMode.Therapy
            ' Format is checked before mode, so when both are invalid only the format message
            ' appears. Either failure throws, is caught below and returns Failed (1) instead of
            ' calling the device.
            If [Enum].IsDefined(GetType(QS525.OutputSampleDataFormat), format) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'sampleFormat' Parameter bei 'StartSample' Befehl.")
            Else
                myFormatAS = CType(format, QS525.OutputSampleDataFormat)
            End If
            If [Enum].IsDefined(GetType(QS525.SampleOutputMode), mode) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'outputMode' Parameter bei 'StartSample' Befehl.")
            Else
                myModeAS = CType(mode, QS525.SampleOutputMode)
            End If
            Return _qs525.StartSample(data, myFormatAS, myModeAS, duration, countdown)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Invalid arguments are reported by message box rather than thrown to the COM caller.
            Return CommandResult.Failed
        End Try
    End Function

    ''' <summary>Stop streaming sample data from device</summary>
    ''' <returns>integer</returns>
    Public Function StopSample() As Integer
        Return _qs525.StopSample()
    End Function
#End Region

#Region "QS525 Information"
    ''' <summary>Get actual device state</summary>
    ''' <returns>integer</returns>
    Public Function GetDeviceState() As Integer
        Return _qs525.GetDeviceState()
    End Function

#End Region

#Region "QS525 Display"
    ''' <summary>Send information text 2 lines</summary>
    ''' <returns>integer</returns>
    Public Function DisplayInfoText(infoText As String) As Integer
        Return _qs525.DisplayInfoText(infoText)
    End Function

    ''' <summary>Send patient name</summary>
    ''' <param name="fullName">Patient full name</param>
    ''' <param name="age">Patient age</param>
    ''' <returns>integer</returns>
    Public Function DisplayPatientData(fullName As String, age As String) As Integer
        Return _qs525.DisplayPatientData(fullName, age)
    End Function
#End Region

#Region "QS525 Buttons"
    Public Enum ApplicatorGroupStateValue As Byte
        OfflineInactive = 0
        OnlineInactive = 1
        OnlineActive = 2
        OfflineActive = 3
    End Enum

    ''' <summary>
    ''' Each Boolean becomes a 1 or 0 byte. For example, (True, False, True) is sent as (1, 0, 1).
    ''' </summary>
    Public Function SetMainApplicators(activeStateGroupP As Boolean, activeStateGroupH As Boolean, activeStateGroupA As Boolean) As Integer
        Dim groupP, groupH, groupA As Byte
        If activeStateGroupP Then : groupP = 1 : Else : groupP = 0 : End If
        If activeStateGroupH Then : groupH = 1 : Else : groupH = 0 : End If
        If activeStateGroupA Then : groupA = 1 : Else : groupA = 0 : End If
        Return _qs525.SetMainApplicators(groupP, groupH, groupA)
    End Function

    Public Function SetDrinkApplicator(activeStateGroupD As Boolean) As Integer
        Dim groupD As Byte
        If activeStateGroupD Then : groupD = 1 : Else : groupD = 0 : End If
        Return _qs525.SetDrinkApplicator(groupD)
    End Function

#End Region

#Region "QS525 FieldStrenght"
    Public Enum ApplicatorFieldStrengthValue As Byte
        Strength1 = 1
        Strength2 = 2
        Strength3 = 3
    End Enum

    ''' <summary>
    ''' The Byte is checked against the device's field-strength enum. An undefined value shows a
    ''' message and returns Failed (1) without sending anything.
    ''' </summary>
    Public Function SetFieldStrength(fieldStrength As Byte) As Integer
        Try
            Dim myFieldQS525 As QS525.ApplicatorFieldStrengthValue
            If [Enum].IsDefined(GetType(QS525.ApplicatorFieldStrengthValue), fieldStrength) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'fieldStrength' Parameter bei 'SetFieldStrenght' Befehl.")
            Else
                myFieldQS525 = CType(fieldStrength, QS525.ApplicatorFieldStrengthValue)
            End If
            Return _qs525.SetFieldStrength(myFieldQS525)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return CommandResult.Failed
        End Try
    End Function
#End Region

#Region "QS525 Sounds"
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

    Public Function OutputSound(soundID As Byte) As Integer
        Try
            If [Enum].IsDefined(GetType(QS525.ApplicationSound), soundID) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'soundID' Parameter bei 'OutputSound' Befehl.")
            Else
                ' The Byte becomes the device's sound enum through implicit conversion, and only
                ' after the IsDefined check has passed.
                Dim myOutputSound As QS525.ApplicationSound = soundID
                Return _qs525.OutputSound(myOutputSound)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return CommandResult.Failed
        End Try
    End Function
#End Region

#Region "QS525 Volume"
    Public Function SetDeviceVolume(volume As Byte) As Integer
        ' The volume is forwarded without any range check, so any Byte value reaches the device.
        Return _qs525.SetDeviceVolume(volume)
    End Function
#End Region

#Region "QS525 Amp"
    Public Enum AmpWeightValue As Byte
        Disabled = 0
        Low = 1
        Medium = 2
        High = 3
    End Enum

    Public Enum AmpPotencyValue As Byte
        D0 = 0
        D3 = 3
        D4 = 4
        D12 = 12
        D21 = 21
        D30 = 30
        PA = 255
    End Enum

    Public Enum AmpSystemStateValue As Byte
        NoAmpConnected = 0
        PassiveAmpConnected = 1
        ActiveAmpConnected = 2
    End Enum

    ''' <summary>
    ''' Weight is checked before potency, and the first invalid value ends the call. For example, a
    ''' bad weight with a bad potency reports only the weight.
    ''' </summary>
    Public Function SetAmp(weight As Byte, potency As Byte) As Integer
        Try
            Dim myWeight As QS525.AmpWeightValue
            If [Enum].IsDefined(GetType(QS525.AmpWeightValue), weight) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'weight' Parameter bei 'SetAmp' Befehl.")
            Else
                myWeight = CType(weight, QS525.AmpWeightValue)
            End If
            Dim myPotency As QS525.AmpPotencyValue
            If [Enum].IsDefined(GetType(QS525.AmpPotencyValue), potency) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'potency' Parameter bei 'SetAmp' Befehl.")
            Else
                myPotency = CType(potency, QS525.AmpPotencyValue)
            End If
            Return _qs525.SetAmp(myWeight, myPotency)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return CommandResult.Failed
        End Try
    End Function

    Public Function SetAmpHE(status As Boolean) As Integer
        Dim myCheck As Byte
        If status Then : myCheck = 1 : Else : myCheck = 0 : End If
        Return _qs525.SetAmpHE(myCheck)
    End Function

    ''' <summary>
    ''' The format is checked before the potency, while the duration is forwarded without a check.
    ''' </summary>
    Public Function GetAmpSample(potency As Byte, duration As Integer, format As Byte) As Integer
        Try
            Dim myFormat As QS525.OutputSampleDataFormat
            If [Enum].IsDefined(GetType(QS525.OutputSampleDataFormat), format) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'sampleFormat' Parameter bei 'GetAmpSample' Befehl.")
            Else
                myFormat = CType(format, QS525.OutputSampleDataFormat)
            End If

            Dim myPotency As QS525.AmpPotencyValue
            If [Enum].IsDefined(GetType(QS525.AmpPotencyValue), potency) = False Then
                Throw New ArgumentException("Ungültiger Wert für 'potency' Parameter bei 'GetAmpSample' Befehl.")
            Else
                myPotency = CType(potency, QS525.AmpPotencyValue)
            End If
            Return _qs525.GetAmpSample(myPotency, duration, myFormat)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return CommandResult.Failed

        End Try
    End Function
#End Region

#Region "QS525 Device & Network"
    ''' <summary>
    ''' The name and the timeout are forwarded without checks. Their accepted ranges are left
    ''' entirely to the device object.
    ''' </summary>
    Public Function SetDeviceName(hostName As String) As Integer
        Return _qs525.SetDeviceName(hostName)
    End Function

    Public Function SetConnectionTimeout(timeout As Integer) As Integer
        Return _qs525.SetConnectionTimeout(timeout)
    End Function
#End Region

#Region " QS525 QCS"
    Public Enum FunctionTypeValue As Byte
        unknown = 0
        standard = 1
    End Enum

    ''' <summary>
    ''' The function type and placebo bytes go to the device unchecked, even though
    ''' FunctionTypeValue above lists values for the function type.
    ''' </summary>
    Public Function SetVendorDeviceParameter(serial As String, functionType As Byte, placebo As Byte) As Integer
        Return _qs525.SetVendorDeviceParameter(serial, functionType, placebo)
    End Function
#End Region

#End Region

#Region "QScanner events"

    ''' <summary>
    ''' The flag is set whether or not the scanner reports the scan as aborted. The aborted and
    ''' hostInfoCreated arguments are not read.
    ''' </summary>
    Private Sub IPscan_Finished(aborted As Boolean, hostInfoCreated As Boolean) Handles _ipscan.Finished
        _networkIPscanFinished = True
    End Sub

    Private Sub IPscan_Progress(statusPercent As Integer) Handles _ipscan.Progress
        ' Scanner progress fills the first half of the bar. Integer division here yields a Double
        ' that is rounded half to even on conversion, so 80 gives 40, 45 gives 22 and 47 gives 24.
        RaiseEvent SearchProgessChanged(statusPercent / 2)
    End Sub

#End Region

End Class 'ComQS525
