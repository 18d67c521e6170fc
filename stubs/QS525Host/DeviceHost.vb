' Stand-in for the QS525 treatment device, which can't be had here. It is not the device: a small
' HTTP listener that answers the SOAP 1.1 document/literal requests of the device's host interface
' (namespace http://tempuri.org/, the 19 operations of QS525Service) from a device state held in
' memory. What a Set... command stores, DeviceState reports; Initialization hands out a random
' number that Authentication expects back as SHA-256 of "number:passphrase".
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports System.Xml.Linq

Public Class DeviceHost

    Public Const DEFAULT_PASSPHRASE As String = "QS525-HostInterface"

    Private Enum Code
        OK = 0
        UnknownClientID = 1
        InvalidSessionKey = 2
        InvalidParameter = 3
        ClientAlreadyConnected = 4
        CommandOutOfOrder = 5
        InternalError = 6
        OperationNotValid = 7
    End Enum

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Tns As XNamespace = "http://tempuri.org/"
    Private Shared ReadOnly Potencies() As Byte = {0, 3, 4, 12, 21, 30, 255}
    Private Const SAMPLE_RATE As Integer = 44100

    Private ReadOnly _listener As New HttpListener
    Private ReadOnly _passphrase As String
    Private ReadOnly _random As New Random
    Private ReadOnly _lock As New Object
    Private _thread As Thread

    ' The device's state.
    Private _serial As String
    Private _hostName As String = "QS525"
    Private _functionType As Byte = 1
    Private _placebo As Byte = 0
    Private _deviceRnd As Integer = 0
    Private _sessionToken As String = ""
    Private _lastRequest As DateTime = DateTime.Now
    Private _connectionTimeout As Integer = 0
    Private _groupActive(3) As Boolean
    Private _fieldStrength As Byte = 1
    Private _ampWeight As Byte = 0
    Private _ampPotency As Byte = 0
    Private _ampHE As Byte = 0
    Private _volume As Byte = 50
    Private _ampSystemState As Byte = 1
    Private _samplePresent As Boolean = False
    Private _signalFrom As DateTime
    Private _signalUntil As DateTime

    Public Property Log As Boolean

    Public Sub New(ByVal address As String, ByVal port As Integer, ByVal serial As String, ByVal passphrase As String)
        _serial = serial
        _passphrase = passphrase
        _listener.Prefixes.Add("http://" & address & ":" & port.ToString & "/")
    End Sub

    Public Sub Start()
        _listener.Start()
        _thread = New Thread(AddressOf Listen)
        _thread.IsBackground = True
        _thread.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Close()
    End Sub

    Private Sub Listen()
        While _listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = _listener.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                If Log Then Console.Error.WriteLine(ex.ToString)
                context.Response.StatusCode = 500
                context.Response.Close()
            End Try
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
        Dim operation As String = request.Name.LocalName
        Dim outputs As New List(Of XElement)
        Dim rc As Code
        SyncLock _lock
            rc = Execute(operation, Function(name) CStr(request.Element(Tns + name)), outputs)
        End SyncLock
        If Log Then Console.WriteLine(operation & " -> " & rc.ToString)

        Dim body As New XElement(Tns + (operation & "Response"), New XElement(Tns + (operation & "Result"), CInt(rc)))
        If rc = Code.OK Then body.Add(outputs)
        Dim envelope As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName), New XElement(Soap + "Body", body)))
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(envelope.Declaration.ToString & envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Function Execute(ByVal operation As String, ByVal param As Func(Of String, String), ByVal outputs As List(Of XElement)) As Code
        Dim out = Sub(name As String, value As Object) outputs.Add(New XElement(Tns + name, value))

        Select Case operation
            Case "Initialization"
                If String.IsNullOrEmpty(param("CID")) Then Return Code.UnknownClientID
                _deviceRnd = _random.Next(1, Integer.MaxValue)
                out("Type", "QS525") : out("Serial", _serial) : out("VersionSW", "2.4.1") : out("VersionFW", "1.7.0")
                out("FunctionType", _functionType) : out("SelfTest", 0) : out("HostName", _hostName) : out("Culture", "de-DE")
                out("DeviceRnd", _deviceRnd) : out("Placebo", _placebo)
                Return Code.OK
            Case "Authentication"
                If _deviceRnd = 0 Then Return Code.CommandOutOfOrder
                Dim expected As String = Password(_deviceRnd)
                _deviceRnd = 0
                If param("PWD") <> expected Then Return Code.InvalidParameter
                _sessionToken = Guid.NewGuid.ToString("N")
                _lastRequest = DateTime.Now
                out("SessionToken", _sessionToken)
                Return Code.OK
        End Select

        ' Every other operation needs the open session, which ends after the connection timeout.
        If _connectionTimeout > 0 AndAlso DateTime.Now.Subtract(_lastRequest).TotalSeconds > _connectionTimeout Then _sessionToken = ""
        If _sessionToken.Length = 0 OrElse param("SessionToken") <> _sessionToken Then Return Code.InvalidSessionKey
        _lastRequest = DateTime.Now

        Select Case operation
            Case "DeviceState"
                Dim signal As Boolean = _samplePresent AndAlso DateTime.Now >= _signalFrom AndAlso DateTime.Now < _signalUntil
                out("ApplicatorGroupP", GroupState(0)) : out("ApplicatorGroupH", GroupState(1))
                out("ApplicatorGroupA", GroupState(2)) : out("ApplicatorGroupD", GroupState(3))
                out("ApplicatorFieldStrength", _fieldStrength) : out("AmpWeight", _ampWeight) : out("AmpPotency", _ampPotency)
                out("AmpHE", _ampHE) : out("SamplePresent", If(_samplePresent, 1, 0)) : out("SignalOutput", If(signal, 1, 0))
                out("Placebo", _placebo) : out("Volume", _volume) : out("AmpSystemState", _ampSystemState)
            Case "StartSample"
                Dim data() As Byte = Convert.FromBase64String(If(param("Data"), ""))
                If CInt(param("Length")) <> data.Length OrElse CInt(param("Format")) <> 0 OrElse CInt(param("OutputMode")) > 1 Then Return Code.InvalidParameter
                Dim duration As Integer = CInt(param("Duration"))
                _samplePresent = True
                _signalFrom = DateTime.Now.AddSeconds(CInt(param("Countdown")))
                _signalUntil = If(duration > 0, _signalFrom.AddSeconds(duration), DateTime.MaxValue)
            Case "StopSample"
                _samplePresent = False
            Case "DisplayText"
                If Log Then Console.WriteLine("display: " & param("Text"))
            Case "DisplayPatientData"
                If Log Then Console.WriteLine("patient: " & param("Name") & ", " & param("Age"))
            Case "SetMainApplicators"
                _groupActive(0) = CInt(param("GroupP")) <> 0
                _groupActive(1) = CInt(param("GroupH")) <> 0
                _groupActive(2) = CInt(param("GroupA")) <> 0
            Case "SetDrinkApplicator"
                _groupActive(3) = CInt(param("GroupD")) <> 0
            Case "SetApplicatorFieldStrength"
                Dim strength As Integer = CInt(param("OutputSignalStrength"))
                If strength < 1 OrElse strength > 3 Then Return Code.InvalidParameter
                _fieldStrength = CByte(strength)
            Case "SetAmp"
                Dim weight As Integer = CInt(param("AmpWeight"))
                Dim potency As Byte = CByte(param("AmpPotency"))
                If weight > 3 OrElse Not Potencies.Contains(potency) Then Return Code.InvalidParameter
                _ampWeight = CByte(weight)
                _ampPotency = potency
            Case "SetAmpHE"
                _ampHE = If(CInt(param("AmpHEState")) <> 0, CByte(1), CByte(0))
            Case "GetAmpSample"
                Dim potency As Byte = CByte(param("AmpPotency"))
                Dim duration As Integer = CInt(param("Duration"))
                If CInt(param("Format")) <> 0 OrElse Not Potencies.Contains(potency) OrElse duration < 1 Then Return Code.InvalidParameter
                If _ampSystemState = 0 Then Return Code.OperationNotValid
                Dim samples() As Byte = AmpSamples(potency, duration)
                out("Length", samples.Length) : out("Data", Convert.ToBase64String(samples))
            Case "SetDeviceName"
                If String.IsNullOrEmpty(param("HostName")) Then Return Code.InvalidParameter
                _hostName = param("HostName")
            Case "SetConnectionTimeout"
                Dim timeout As Integer = CInt(param("Timeout"))
                If timeout < 0 Then Return Code.InvalidParameter
                _connectionTimeout = timeout
            Case "CloseConnection"
                _sessionToken = ""
            Case "SetVendorDeviceParameter"
                If String.IsNullOrEmpty(param("Serial")) Then Return Code.InvalidParameter
                _serial = param("Serial")
                _functionType = CByte(param("FunctionType"))
                _placebo = CByte(param("Placebo"))
            Case "OutputSound"
                If CInt(param("SoundID")) > 8 Then Return Code.InvalidParameter
                If Log Then Console.WriteLine("sound: " & param("SoundID"))
            Case "SetDeviceVolume"
                Dim volume As Integer = CInt(param("Volume"))
                If volume > 100 Then Return Code.InvalidParameter
                _volume = CByte(volume)
            Case Else
                Return Code.OperationNotValid
        End Select
        Return Code.OK
    End Function

    ''' <summary>
    ''' 2 = online and active, 1 = online and inactive: every applicator of the stand-in is plugged in.
    ''' </summary>
    Private Function GroupState(ByVal group As Integer) As Byte
        Return If(_groupActive(group), CByte(2), CByte(1))
    End Function

    Private Function Password(ByVal deviceRnd As Integer) As String
        Using sha As SHA256 = SHA256.Create()
            Return BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(deviceRnd.ToString & ":" & _passphrase))).Replace("-", "")
        End Using
    End Function

    ''' <summary>
    ''' duration seconds of 44.1 kHz signed 16-bit mono: a tone whose pitch follows the potency and
    ''' whose level follows the amp weight.
    ''' </summary>
    Private Function AmpSamples(ByVal potency As Byte, ByVal duration As Integer) As Byte()
        Dim count As Integer = SAMPLE_RATE * duration
        Dim data(count * 2 - 1) As Byte
        Dim frequency As Double = 220 + potency * 4
        Dim amplitude As Double = 8000 * (_ampWeight + 1)
        For i As Integer = 0 To count - 1
            Dim value As Short = CShort(Math.Round(amplitude * Math.Sin(2 * Math.PI * frequency * i / SAMPLE_RATE)))
            data(2 * i) = CByte(value And &HFF)
            data(2 * i + 1) = CByte((value >> 8) And &HFF)
        Next
        Return data
    End Function

End Class
