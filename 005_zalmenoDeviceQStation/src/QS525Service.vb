Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client proxy for the QS525Service SOAP endpoint. Each operation comes in a blocking form, a
''' Begin/End pair and two event-based Async overloads, all sent to the one Url. Every operation
''' returns an Integer status from the service. DebuggerStepThrough makes the debugger step over
''' these members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="QS525ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class QS525Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' One completion delegate per operation, created on the first Async call for that
    ''' operation and reused after.
    ''' </summary>
    Private InitializationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Holds the callback that AuthenticationAsync passes to InvokeAsync. It stays Nothing until
    ''' AuthenticationAsync first runs, and from then on it points at
    ''' OnAuthenticationOperationCompleted on this instance.
    ''' </summary>
    Private AuthenticationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeviceStateAsync fills and reads this field. The blocking DeviceState and the Begin/End pair
    ''' never touch it, so it can be Nothing for the whole life of a proxy that only makes blocking
    ''' calls.
    ''' </summary>
    Private DeviceStateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Only StartSampleAsync reads or writes this field. The callback holds no call arguments, so
    ''' one delegate serves every StartSample call, whatever bytes each one sends.
    ''' </summary>
    Private StartSampleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The field, the Async method that fills it, and OnStopSampleOperationCompleted are tied
    ''' together by name. Renaming one means renaming all three.
    ''' </summary>
    Private StopSampleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each operation keeps its own field. A DisplayText completion therefore always reaches
    ''' OnDisplayTextOperationCompleted and never another operation's event.
    ''' </summary>
    Private DisplayTextOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Set on the first DisplayPatientDataAsync call and never cleared. Later calls reuse it,
    ''' whatever Name and Age they carry.
    ''' </summary>
    Private DisplayPatientDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetMainApplicatorsAsync, built lazily like the others.
    ''' </summary>
    Private SetMainApplicatorsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetDrinkApplicatorAsync. It is separate from the main-applicator
    ''' one, so the two operations report through different events even when both are pending.
    ''' </summary>
    Private SetDrinkApplicatorOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetApplicatorFieldStrengthAsync.
    ''' </summary>
    Private SetApplicatorFieldStrengthOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetAmpAsync. It is not shared with SetAmpHE, which has its own field
    ''' below.
    ''' </summary>
    Private SetAmpOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for GetAmpSampleAsync. The decoded sample bytes reach the caller through
    ''' the arguments raised from its handler, not through this field.
    ''' </summary>
    Private GetAmpSampleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetDeviceNameAsync.
    ''' </summary>
    Private SetDeviceNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetConnectionTimeoutAsync. It concerns only event delivery and has
    ''' no bearing on any timeout value.
    ''' </summary>
    Private SetConnectionTimeoutOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for CloseConnectionAsync. It stays set after the session is closed,
    ''' because the proxy itself can still be used for new calls.
    ''' </summary>
    Private CloseConnectionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetVendorDeviceParameterAsync.
    ''' </summary>
    Private SetVendorDeviceParameterOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for OutputSoundAsync.
    ''' </summary>
    Private OutputSoundOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetDeviceVolumeAsync.
    ''' </summary>
    Private SetDeviceVolumeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion callback for SetAmpHEAsync, the last of the per-operation fields.
    ''' </summary>
    Private SetAmpHEOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Building the proxy sends nothing. The first request goes out only when an operation is
    ''' invoked, so construction does not need the endpoint to be up.
    ''' </summary>
    Public Sub New()
        ' The base class owns Url, Timeout and the other call settings, so its constructor must
        ' run before Url is assigned below.
        MyBase.New
        ' The default endpoint is a local address. Set Url before the first call to reach a
        ' device elsewhere. Url is read on each call, so changing it later redirects only
        ' later calls.
        Me.Url = "http://localhost:1257/QS525Service.asmx"
    End Sub
    
    ''' <summary>
    ''' These events fire only for the Async forms, never for the blocking or Begin/End calls.
    ''' </summary>
    Public Event InitializationCompleted As InitializationCompletedEventHandler
    
    ''' <summary>
    ''' Each event's handler list is read when the response arrives, not when the call starts. A
    ''' handler attached after AuthenticationAsync but before its reply still runs.
    ''' </summary>
    Public Event AuthenticationCompleted As AuthenticationCompletedEventHandler
    
    ''' <summary>
    ''' Raised for DeviceStateAsync calls only. Its arguments carry the same fourteen-entry results
    ''' array that DeviceState unpacks, status first.
    ''' </summary>
    Public Event DeviceStateCompleted As DeviceStateCompletedEventHandler
    
    ''' <summary>
    ''' For StartSampleAsync the results carry a single entry, the status at index 0.
    ''' </summary>
    Public Event StartSampleCompleted As StartSampleCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per StopSampleAsync call, with the status at index 0 of the results.
    ''' </summary>
    Public Event StopSampleCompleted As StopSampleCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per DisplayTextAsync call.
    ''' </summary>
    Public Event DisplayTextCompleted As DisplayTextCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per DisplayPatientDataAsync call.
    ''' </summary>
    Public Event DisplayPatientDataCompleted As DisplayPatientDataCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetMainApplicatorsAsync call.
    ''' </summary>
    Public Event SetMainApplicatorsCompleted As SetMainApplicatorsCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetDrinkApplicatorAsync call.
    ''' </summary>
    Public Event SetDrinkApplicatorCompleted As SetDrinkApplicatorCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetApplicatorFieldStrengthAsync call.
    ''' </summary>
    Public Event SetApplicatorFieldStrengthCompleted As SetApplicatorFieldStrengthCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetAmpAsync call.
    ''' </summary>
    Public Event SetAmpCompleted As SetAmpCompletedEventHandler
    
    ''' <summary>
    ''' For GetAmpSampleAsync the results hold three entries: status, Length, then the decoded Data.
    ''' </summary>
    Public Event GetAmpSampleCompleted As GetAmpSampleCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetDeviceNameAsync call.
    ''' </summary>
    Public Event SetDeviceNameCompleted As SetDeviceNameCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetConnectionTimeoutAsync call.
    ''' </summary>
    Public Event SetConnectionTimeoutCompleted As SetConnectionTimeoutCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per CloseConnectionAsync call. It fires even if the session was already closed,
    ''' since the status decides that, not the proxy.
    ''' </summary>
    Public Event CloseConnectionCompleted As CloseConnectionCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetVendorDeviceParameterAsync call.
    ''' </summary>
    Public Event SetVendorDeviceParameterCompleted As SetVendorDeviceParameterCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per OutputSoundAsync call.
    ''' </summary>
    Public Event OutputSoundCompleted As OutputSoundCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetDeviceVolumeAsync call.
    ''' </summary>
    Public Event SetDeviceVolumeCompleted As SetDeviceVolumeCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per SetAmpHEAsync call.
    ''' </summary>
    Public Event SetAmpHECompleted As SetAmpHECompletedEventHandler
    
    ''' <summary>
    ''' Document/literal, wrapped: the request element is named after the operation, and each
    ''' child element is named after its parameter. Renaming a parameter here renames the XML
    ''' element on the wire, and the service no longer binds it. The Begin, End and Async forms
    ''' have no attribute of their own. They find this one through the method name string, so
    ''' they change with it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Initialization", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Initialization(ByVal CID As String, ByRef Type As String, ByRef Serial As String, ByRef VersionSW As String, ByRef VersionFW As String, ByRef FunctionType As Byte, ByRef SelfTest As Byte, ByRef HostName As String, ByRef Culture As String, ByRef DeviceRnd As Integer, ByRef Placebo As Byte) As Integer
        ' The string must equal the name of the method that carries the SoapDocumentMethod
        ' attribute, because the action, namespaces and parameter mapping are read from that
        ' method. Only CID goes into the request. The values the ByRef arguments hold on entry
        ' are never sent.
        Dim results() As Object = Me.Invoke("Initialization", New Object() {CID})
        ' Invoke returns the response parts in order. Element 0 is the return value, then come
        ' the output parameters in the order the service lists them. Indices 1 to 10 must stay
        ' in step with that order; a shift puts values into the wrong variables or fails the
        ' cast.
        Type = CType(results(1),String)
        ' The outputs are assigned one at a time. If a cast throws partway, the outputs before it
        ' are already written and the later ones keep whatever the caller passed in. A Nothing
        ' entry becomes a Nothing string here with no error.
        Serial = CType(results(2),String)
        ' VersionSW and VersionFW are separate text elements at indices 3 and 4. Swapping the
        ' indices would swap the software and firmware versions silently, since both are strings.
        VersionSW = CType(results(3),String)
        VersionFW = CType(results(4),String)
        ' FunctionType arrives as an unsignedByte. CType goes through the runtime conversion, so a
        ' boxed Byte 2 gives 2, while a wider number above 255 would throw OverflowException.
        FunctionType = CType(results(5),Byte)
        ' SelfTest is a Byte at index 6. Its meaning as a code is set by the service, and nothing
        ' here interprets it.
        SelfTest = CType(results(6),Byte)
        ' HostName is read as plain text, like Type and Serial.
        HostName = CType(results(7),String)
        Culture = CType(results(8),String)
        ' DeviceRnd is the only Integer among the outputs. It sits at index 9, between Culture and
        ' Placebo.
        DeviceRnd = CType(results(9),Integer)
        ' Placebo is the last slot at index 10, so the results array must hold at least eleven
        ' entries or this line throws IndexOutOfRangeException.
        Placebo = CType(results(10),Byte)
        ' The Integer is the status the service reports for the call. A SOAP fault or a failed
        ' HTTP exchange never arrives as a status: Invoke throws instead, SoapException for a
        ' fault and WebException for the transport.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin and End follow the IAsyncResult pattern. Pass the returned IAsyncResult to
    ''' EndInitialization exactly once to collect the outputs or the exception.
    ''' </summary>
    Public Function BeginInitialization(ByVal CID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same one-element request as Initialization and returns before the reply. The
        ' callback, if not Nothing, runs once the response is in, and asyncState comes back
        ' unchanged as the AsyncState of the returned object.
        Return Me.BeginInvoke("Initialization", New Object() {CID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The IAsyncResult must come from BeginInitialization. One from BeginDeviceState would give
    ''' fourteen entries that pass every index, but results(1), a boxed Byte such as 3, would become
    ''' the text "3" in Type instead of failing.
    ''' </summary>
    Public Function EndInitialization(ByVal asyncResult As System.IAsyncResult, ByRef Type As String, ByRef Serial As String, ByRef VersionSW As String, ByRef VersionFW As String, ByRef FunctionType As Byte, ByRef SelfTest As Byte, ByRef HostName As String, ByRef Culture As String, ByRef DeviceRnd As Integer, ByRef Placebo As Byte) As Integer
        ' EndInvoke rethrows any fault or transport error from the call. The results have the
        ' same layout as in Initialization, so both index lists must change together.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Type at 1 through Placebo at 10, the same slots Initialization uses.
        Type = CType(results(1),String)
        Serial = CType(results(2),String)
        VersionSW = CType(results(3),String)
        VersionFW = CType(results(4),String)
        FunctionType = CType(results(5),Byte)
        SelfTest = CType(results(6),Byte)
        HostName = CType(results(7),String)
        Culture = CType(results(8),String)
        DeviceRnd = CType(results(9),Integer)
        Placebo = CType(results(10),Byte)
        ' The status is returned only after every output is assigned, so the caller's variables
        ' are filled even when the status reports a failure.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Event-based form: the outcome, error included, arrives through InitializationCompleted
    ''' rather than as a return value or exception.
    ''' </summary>
    Public Overloads Sub InitializationAsync(ByVal CID As String)
        ' Forwards Nothing as userState. The event then reports Nothing as UserState, so
        ' overlapping InitializationCompleted events cannot be told apart by it.
        Me.InitializationAsync(CID, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload is the only one that starts a call. The shorter one funnels into it.
    ''' </summary>
    Public Overloads Sub InitializationAsync(ByVal CID As String, ByVal userState As Object)
        ' The delegate is built on first use and kept in the field, so repeated calls do not
        ' create new ones.
        If (Me.InitializationOperationCompleted Is Nothing) Then
            ' AddressOf binds the delegate to this instance, so completions land in this proxy's
            ' handler and raise this proxy's event.
            Me.InitializationOperationCompleted = AddressOf Me.OnInitializationOperationCompleted
        End If
        ' userState identifies this call to CancelAsync and comes back in the event arguments.
        ' An object still in use by a pending call is rejected, so overlapping calls need
        ' distinct states. The completion is posted through the synchronization context
        ' current when this line runs, so a call started on a UI thread finishes on it.
        Me.InvokeAsync("Initialization", New Object() {CID}, Me.InitializationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per Async call, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnInitializationOperationCompleted(ByVal arg As Object)
        ' InitializationCompletedEvent is the hidden field behind the event. With no handler
        ' attached, the outcome, including any error, is dropped without notice.
        If (Not (Me.InitializationCompletedEvent) Is Nothing) Then
            ' Results has the same layout Invoke returns. Check Error and Cancelled before
            ' relying on it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event-args object is built per completion from the four parts of invokeArgs.
            ' Results is passed on untouched, so its layout is the one Initialization reads:
            ' status at 0, Type at 1, Placebo at 10.
            RaiseEvent InitializationCompleted(Me, New InitializationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Authentication hands back the SessionToken that the other operations take as their first
    ''' argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Authentication", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Authentication(ByVal PWD As String, ByRef SessionToken As String) As Integer
        ' PWD is the only request element. No session token exists before this call, which is why
        ' Authentication alone takes none.
        Dim results() As Object = Me.Invoke("Authentication", New Object() {PWD})
        ' SessionToken is set from the response whatever status comes back. Nothing here ties
        ' the two together, so the caller decides from the returned Integer whether to use it.
        SessionToken = CType(results(1),String)
        ' The status comes from index 0 after the token has already been assigned.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The token is not available from this call. It arrives only when the returned IAsyncResult is
    ''' passed to EndAuthentication.
    ''' </summary>
    Public Function BeginAuthentication(ByVal PWD As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Authentication", New Object() {PWD}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' An IAsyncResult from a StopSample call has a one-entry results array, so reading results(1)
    ''' here would throw IndexOutOfRangeException.
    ''' </summary>
    Public Function EndAuthentication(ByVal asyncResult As System.IAsyncResult, ByRef SessionToken As String) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The token sits at index 1, the same slot Authentication reads.
        SessionToken = CType(results(1),String)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Starts the call with no userState, so at most the Nothing state identifies it.
    ''' </summary>
    Public Overloads Sub AuthenticationAsync(ByVal PWD As String)
        Me.AuthenticationAsync(PWD, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same shape as InitializationAsync: build the callback once, then hand the single PWD element
    ''' to InvokeAsync.
    ''' </summary>
    Public Overloads Sub AuthenticationAsync(ByVal PWD As String, ByVal userState As Object)
        If (Me.AuthenticationOperationCompleted Is Nothing) Then
            Me.AuthenticationOperationCompleted = AddressOf Me.OnAuthenticationOperationCompleted
        End If
        ' The password goes into the request array in the same slot as in Authentication and
        ' BeginAuthentication.
        Me.InvokeAsync("Authentication", New Object() {PWD}, Me.AuthenticationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called through the callback field for each finished AuthenticationAsync call.
    ''' </summary>
    Private Sub OnAuthenticationOperationCompleted(ByVal arg As Object)
        ' AuthenticationCompletedEvent is Nothing until a handler is attached with AddHandler or
        ' Handles, and returns to Nothing once the last handler is removed.
        If (Not (Me.AuthenticationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The token reaches event handlers only inside Results at index 1. The proxy stores no
            ' copy of it.
            RaiseEvent AuthenticationCompleted(Me, New AuthenticationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' One token goes in, and thirteen Byte outputs plus the status come out. This is the widest
    ''' response in the class, fourteen entries in results.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeviceState(ByVal SessionToken As String, ByRef ApplicatorGroupP As Byte, ByRef ApplicatorGroupH As Byte, ByRef ApplicatorGroupA As Byte, ByRef ApplicatorGroupD As Byte, ByRef ApplicatorFieldStrength As Byte, ByRef AmpWeight As Byte, ByRef AmpPotency As Byte, ByRef AmpHE As Byte, ByRef SamplePresent As Byte, ByRef SignalOutput As Byte, ByRef Placebo As Byte, ByRef Volume As Byte, ByRef AmpSystemState As Byte) As Integer
        ' Only the token is sent. The thirteen ByRef arguments are outputs only, and their
        ' values on entry are ignored.
        Dim results() As Object = Me.Invoke("DeviceState", New Object() {SessionToken})
        ' Indices 1 to 13 follow the output elements of DeviceState in the service's order.
        ' The same list appears in EndDeviceState, and the two must change together.
        ApplicatorGroupP = CType(results(1),Byte)
        ' The four applicator groups fill indices 1 to 4 in the order P, H, A, D.
        ApplicatorGroupH = CType(results(2),Byte)
        ApplicatorGroupA = CType(results(3),Byte)
        ApplicatorGroupD = CType(results(4),Byte)
        ' ApplicatorFieldStrength at 5 comes right after the four groups.
        ApplicatorFieldStrength = CType(results(5),Byte)
        ' AmpWeight at 6 and AmpPotency at 7 keep the same weight-then-potency order that SetAmp
        ' sends.
        AmpWeight = CType(results(6),Byte)
        AmpPotency = CType(results(7),Byte)
        ' AmpHE sits at 8, between the two Amp values and SamplePresent.
        AmpHE = CType(results(8),Byte)
        ' SamplePresent at 9 is a Byte, not a Boolean. Any value from 0 to 255 passes through
        ' unchanged.
        SamplePresent = CType(results(9),Byte)
        ' SignalOutput at 10 and Placebo at 11 are read in the same order the service lists them.
        SignalOutput = CType(results(10),Byte)
        Placebo = CType(results(11),Byte)
        ' Volume at 12 is the last value before AmpSystemState.
        Volume = CType(results(12),Byte)
        ' CType of a boxed Byte to Byte just unboxes. If an entry were Nothing, CType would
        ' yield 0 rather than throw, so a 0 here cannot be told apart from an absent value.
        AmpSystemState = CType(results(13),Byte)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Only the token is sent, so this call has the same one-element request shape as
    ''' BeginStopSample and BeginCloseConnection.
    ''' </summary>
    Public Function BeginDeviceState(ByVal SessionToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeviceState", New Object() {SessionToken}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The IAsyncResult must come from BeginDeviceState. A one-entry result, such as one from
    ''' BeginStopSample, throws IndexOutOfRangeException at results(1) before any output is set.
    ''' </summary>
    Public Function EndDeviceState(ByVal asyncResult As System.IAsyncResult, ByRef ApplicatorGroupP As Byte, ByRef ApplicatorGroupH As Byte, ByRef ApplicatorGroupA As Byte, ByRef ApplicatorGroupD As Byte, ByRef ApplicatorFieldStrength As Byte, ByRef AmpWeight As Byte, ByRef AmpPotency As Byte, ByRef AmpHE As Byte, ByRef SamplePresent As Byte, ByRef SignalOutput As Byte, ByRef Placebo As Byte, ByRef Volume As Byte, ByRef AmpSystemState As Byte) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' ApplicatorGroupP at 1 through AmpSystemState at 13, the same slots DeviceState reads.
        ApplicatorGroupP = CType(results(1),Byte)
        ApplicatorGroupH = CType(results(2),Byte)
        ApplicatorGroupA = CType(results(3),Byte)
        ApplicatorGroupD = CType(results(4),Byte)
        ApplicatorFieldStrength = CType(results(5),Byte)
        AmpWeight = CType(results(6),Byte)
        AmpPotency = CType(results(7),Byte)
        AmpHE = CType(results(8),Byte)
        SamplePresent = CType(results(9),Byte)
        SignalOutput = CType(results(10),Byte)
        Placebo = CType(results(11),Byte)
        Volume = CType(results(12),Byte)
        ' AmpSystemState is read from index 13, the highest index used anywhere in this class.
        AmpSystemState = CType(results(13),Byte)
        ' The status comes last here too, so every output is filled whatever the status says.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub DeviceStateAsync(ByVal SessionToken As String)
        Me.DeviceStateAsync(SessionToken, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token alone.
    ''' </summary>
    Public Overloads Sub DeviceStateAsync(ByVal SessionToken As String, ByVal userState As Object)
        If (Me.DeviceStateOperationCompleted Is Nothing) Then
            Me.DeviceStateOperationCompleted = AddressOf Me.OnDeviceStateOperationCompleted
        End If
        ' The thirteen outputs are not passed here. They come back only inside the completion's
        ' Results.
        Me.InvokeAsync("DeviceState", New Object() {SessionToken}, Me.DeviceStateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished DeviceStateAsync call, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnDeviceStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeviceStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed unchanged, so handlers must read the fourteen-entry layout
            ' DeviceState uses.
            RaiseEvent DeviceStateCompleted(Me, New DeviceStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven request elements go out, and only a status comes back, so results holds a single
    ''' entry.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StartSample", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StartSample(ByVal SessionToken As String, ByVal Length As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Format As Byte, ByVal OutputMode As Byte, ByVal Duration As Integer, ByVal Countdown As Integer) As Integer
        ' The array is matched to the parameters by position, so it must follow the
        ' signature's order. Data travels as base64 text because of the XmlElement attribute
        ' on this signature. Base64 grows the payload by a third: 3,000 bytes become 4,000
        ' characters. Length is sent as given, and nothing here checks it against Data.Length.
        Dim results() As Object = Me.Invoke("StartSample", New Object() {SessionToken, Length, Data, Format, OutputMode, Duration, Countdown})
        ' Nothing else is read from the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' No serialization attributes here. The base64 setting for Data and the element names come
    ''' from StartSample through the name string, so the argument order must match
    ''' StartSample's.
    ''' </summary>
    Public Function BeginStartSample(ByVal SessionToken As String, ByVal Length As Integer, ByVal Data() As Byte, ByVal Format As Byte, ByVal OutputMode As Byte, ByVal Duration As Integer, ByVal Countdown As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Data sits third in the array, after SessionToken and Length, matching its position in
        ' StartSample's signature.
        Return Me.BeginInvoke("StartSample", New Object() {SessionToken, Length, Data, Format, OutputMode, Duration, Countdown}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The results carry only the status, so this one read is the whole of the unpacking.
    ''' </summary>
    Public Function EndStartSample(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState after the seven request arguments.
    ''' </summary>
    Public Overloads Sub StartSampleAsync(ByVal SessionToken As String, ByVal Length As Integer, ByVal Data() As Byte, ByVal Format As Byte, ByVal OutputMode As Byte, ByVal Duration As Integer, ByVal Countdown As Integer)
        Me.StartSampleAsync(SessionToken, Length, Data, Format, OutputMode, Duration, Countdown, Nothing)
    End Sub
    
    ''' <summary>
    ''' The seven arguments precede userState in the same order as StartSample, so the request
    ''' elements line up with its signature.
    ''' </summary>
    Public Overloads Sub StartSampleAsync(ByVal SessionToken As String, ByVal Length As Integer, ByVal Data() As Byte, ByVal Format As Byte, ByVal OutputMode As Byte, ByVal Duration As Integer, ByVal Countdown As Integer, ByVal userState As Object)
        If (Me.StartSampleOperationCompleted Is Nothing) Then
            Me.StartSampleOperationCompleted = AddressOf Me.OnStartSampleOperationCompleted
        End If
        ' Data is placed in the array in the third slot, so the base64 setting taken from
        ' StartSample applies to it.
        Me.InvokeAsync("StartSample", New Object() {SessionToken, Length, Data, Format, OutputMode, Duration, Countdown}, Me.StartSampleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished StartSampleAsync call.
    ''' </summary>
    Private Sub OnStartSampleOperationCompleted(ByVal arg As Object)
        If (Not (Me.StartSampleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results has one entry, the status, unless Error or Cancelled is set.
            RaiseEvent StartSampleCompleted(Me, New StartSampleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Token only in, status only out. Which sample stops is left to the service and the session.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StopSample", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StopSample(ByVal SessionToken As String) As Integer
        ' The request has one element, the same shape as DeviceState's.
        Dim results() As Object = Me.Invoke("StopSample", New Object() {SessionToken})
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Returns at once. The status is read through EndStopSample.
    ''' </summary>
    Public Function BeginStopSample(ByVal SessionToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("StopSample", New Object() {SessionToken}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Only index 0 is read, so any IAsyncResult from this proxy yields a status here. Pairing it
    ''' with BeginStopSample is up to the caller.
    ''' </summary>
    Public Function EndStopSample(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub StopSampleAsync(ByVal SessionToken As String)
        Me.StopSampleAsync(SessionToken, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token alone.
    ''' </summary>
    Public Overloads Sub StopSampleAsync(ByVal SessionToken As String, ByVal userState As Object)
        If (Me.StopSampleOperationCompleted Is Nothing) Then
            Me.StopSampleOperationCompleted = AddressOf Me.OnStopSampleOperationCompleted
        End If
        ' The request array matches StopSample's exactly.
        Me.InvokeAsync("StopSample", New Object() {SessionToken}, Me.StopSampleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished StopSampleAsync call.
    ''' </summary>
    Private Sub OnStopSampleOperationCompleted(ByVal arg As Object)
        If (Not (Me.StopSampleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' StopSampleCompleted gets the one-entry results.
            RaiseEvent StopSampleCompleted(Me, New StopSampleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two strings go out, the token first and then Text, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DisplayText", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DisplayText(ByVal SessionToken As String, ByVal Text As String) As Integer
        ' Text is written as escaped XML content. Characters that XML 1.0 does not allow make
        ' serialization throw before anything is sent.
        Dim results() As Object = Me.Invoke("DisplayText", New Object() {SessionToken, Text})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Text is serialized when the request is written, so an invalid character surfaces through
    ''' EndDisplayText rather than here, unless the base class fails earlier.
    ''' </summary>
    Public Function BeginDisplayText(ByVal SessionToken As String, ByVal Text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DisplayText", New Object() {SessionToken, Text}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status at index 0.
    ''' </summary>
    Public Function EndDisplayText(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub DisplayTextAsync(ByVal SessionToken As String, ByVal Text As String)
        Me.DisplayTextAsync(SessionToken, Text, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same argument order as DisplayText: token, then Text.
    ''' </summary>
    Public Overloads Sub DisplayTextAsync(ByVal SessionToken As String, ByVal Text As String, ByVal userState As Object)
        If (Me.DisplayTextOperationCompleted Is Nothing) Then
            Me.DisplayTextOperationCompleted = AddressOf Me.OnDisplayTextOperationCompleted
        End If
        ' The text is passed as given, with no trimming or length limit applied here.
        Me.InvokeAsync("DisplayText", New Object() {SessionToken, Text}, Me.DisplayTextOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished DisplayTextAsync call.
    ''' </summary>
    Private Sub OnDisplayTextOperationCompleted(ByVal arg As Object)
        If (Not (Me.DisplayTextCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers see the single-entry results.
            RaiseEvent DisplayTextCompleted(Me, New DisplayTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three strings go out, in the order token, Name, Age.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DisplayPatientData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DisplayPatientData(ByVal SessionToken As String, ByVal Name As String, ByVal Age As String) As Integer
        ' Name and Age are both strings, so swapping them compiles and sends the name in the Age
        ' element. Only the argument order keeps them right.
        Dim results() As Object = Me.Invoke("DisplayPatientData", New Object() {SessionToken, Name, Age})
        ' Age is a String on the wire, so no number format or range is applied here.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same order as DisplayPatientData: token, Name, Age.
    ''' </summary>
    Public Function BeginDisplayPatientData(ByVal SessionToken As String, ByVal Name As String, ByVal Age As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DisplayPatientData", New Object() {SessionToken, Name, Age}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndDisplayPatientData(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub DisplayPatientDataAsync(ByVal SessionToken As String, ByVal Name As String, ByVal Age As String)
        Me.DisplayPatientDataAsync(SessionToken, Name, Age, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three strings precede userState in the same order as the blocking form.
    ''' </summary>
    Public Overloads Sub DisplayPatientDataAsync(ByVal SessionToken As String, ByVal Name As String, ByVal Age As String, ByVal userState As Object)
        If (Me.DisplayPatientDataOperationCompleted Is Nothing) Then
            Me.DisplayPatientDataOperationCompleted = AddressOf Me.OnDisplayPatientDataOperationCompleted
        End If
        ' For example, Age "42" travels as the text 42, with no conversion to a number.
        Me.InvokeAsync("DisplayPatientData", New Object() {SessionToken, Name, Age}, Me.DisplayPatientDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished DisplayPatientDataAsync call.
    ''' </summary>
    Private Sub OnDisplayPatientDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.DisplayPatientDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent DisplayPatientDataCompleted(Me, New DisplayPatientDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three Byte groups follow the token, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMainApplicators", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetMainApplicators(ByVal SessionToken As String, ByVal GroupP As Byte, ByVal GroupH As Byte, ByVal GroupA As Byte) As Integer
        ' The three groups go as separate unsignedByte elements in this order. DeviceState
        ' reports them back along with group D, which SetDrinkApplicator sets.
        Dim results() As Object = Me.Invoke("SetMainApplicators", New Object() {SessionToken, GroupP, GroupH, GroupA})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The groups go out in the order P, H, A, the same as SetMainApplicators.
    ''' </summary>
    Public Function BeginSetMainApplicators(ByVal SessionToken As String, ByVal GroupP As Byte, ByVal GroupH As Byte, ByVal GroupA As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetMainApplicators", New Object() {SessionToken, GroupP, GroupH, GroupA}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetMainApplicators(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetMainApplicatorsAsync(ByVal SessionToken As String, ByVal GroupP As Byte, ByVal GroupH As Byte, ByVal GroupA As Byte)
        Me.SetMainApplicatorsAsync(SessionToken, GroupP, GroupH, GroupA, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three groups precede userState in the same order as the blocking form.
    ''' </summary>
    Public Overloads Sub SetMainApplicatorsAsync(ByVal SessionToken As String, ByVal GroupP As Byte, ByVal GroupH As Byte, ByVal GroupA As Byte, ByVal userState As Object)
        If (Me.SetMainApplicatorsOperationCompleted Is Nothing) Then
            Me.SetMainApplicatorsOperationCompleted = AddressOf Me.OnSetMainApplicatorsOperationCompleted
        End If
        ' Each group must fit 0 to 255, as the Byte parameters already enforce.
        Me.InvokeAsync("SetMainApplicators", New Object() {SessionToken, GroupP, GroupH, GroupA}, Me.SetMainApplicatorsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetMainApplicatorsAsync call.
    ''' </summary>
    Private Sub OnSetMainApplicatorsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetMainApplicatorsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetMainApplicatorsCompleted(Me, New SetMainApplicatorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sets group D on its own, which SetMainApplicators does not take.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDrinkApplicator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDrinkApplicator(ByVal SessionToken As String, ByVal GroupD As Byte) As Integer
        ' The request is the token plus one Byte.
        Dim results() As Object = Me.Invoke("SetDrinkApplicator", New Object() {SessionToken, GroupD})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same two-element request as SetDrinkApplicator.
    ''' </summary>
    Public Function BeginSetDrinkApplicator(ByVal SessionToken As String, ByVal GroupD As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetDrinkApplicator", New Object() {SessionToken, GroupD}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetDrinkApplicator(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetDrinkApplicatorAsync(ByVal SessionToken As String, ByVal GroupD As Byte)
        Me.SetDrinkApplicatorAsync(SessionToken, GroupD, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token and GroupD.
    ''' </summary>
    Public Overloads Sub SetDrinkApplicatorAsync(ByVal SessionToken As String, ByVal GroupD As Byte, ByVal userState As Object)
        If (Me.SetDrinkApplicatorOperationCompleted Is Nothing) Then
            Me.SetDrinkApplicatorOperationCompleted = AddressOf Me.OnSetDrinkApplicatorOperationCompleted
        End If
        ' GroupD travels as one unsignedByte element.
        Me.InvokeAsync("SetDrinkApplicator", New Object() {SessionToken, GroupD}, Me.SetDrinkApplicatorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetDrinkApplicatorAsync call.
    ''' </summary>
    Private Sub OnSetDrinkApplicatorOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDrinkApplicatorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetDrinkApplicatorCompleted(Me, New SetDrinkApplicatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The token and one Byte go out, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetApplicatorFieldStrength", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetApplicatorFieldStrength(ByVal SessionToken As String, ByVal OutputSignalStrength As Byte) As Integer
        ' OutputSignalStrength is a Byte, so only 0 to 255 can be sent. An Integer such as 300
        ' passed from a file with Option Strict Off fails with OverflowException before any
        ' request is built, unless overflow checks are turned off.
        Dim results() As Object = Me.Invoke("SetApplicatorFieldStrength", New Object() {SessionToken, OutputSignalStrength})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The Begin form takes a Byte too, so the same 0 to 255 limit applies before BeginInvoke is
    ''' reached.
    ''' </summary>
    Public Function BeginSetApplicatorFieldStrength(ByVal SessionToken As String, ByVal OutputSignalStrength As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetApplicatorFieldStrength", New Object() {SessionToken, OutputSignalStrength}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetApplicatorFieldStrength(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetApplicatorFieldStrengthAsync(ByVal SessionToken As String, ByVal OutputSignalStrength As Byte)
        Me.SetApplicatorFieldStrengthAsync(SessionToken, OutputSignalStrength, Nothing)
    End Sub
    
    ''' <summary>
    ''' OutputSignalStrength is a Byte here as well, so out-of-range values fail at the call site,
    ''' not in InvokeAsync.
    ''' </summary>
    Public Overloads Sub SetApplicatorFieldStrengthAsync(ByVal SessionToken As String, ByVal OutputSignalStrength As Byte, ByVal userState As Object)
        If (Me.SetApplicatorFieldStrengthOperationCompleted Is Nothing) Then
            Me.SetApplicatorFieldStrengthOperationCompleted = AddressOf Me.OnSetApplicatorFieldStrengthOperationCompleted
        End If
        ' The request array matches the blocking form's.
        Me.InvokeAsync("SetApplicatorFieldStrength", New Object() {SessionToken, OutputSignalStrength}, Me.SetApplicatorFieldStrengthOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetApplicatorFieldStrengthAsync call.
    ''' </summary>
    Private Sub OnSetApplicatorFieldStrengthOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetApplicatorFieldStrengthCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetApplicatorFieldStrengthCompleted(Me, New SetApplicatorFieldStrengthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Weight goes before potency in the request. DeviceState reports the pair back in the same
    ''' order, at indices 6 and 7.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAmp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAmp(ByVal SessionToken As String, ByVal AmpWeight As Byte, ByVal AmpPotency As Byte) As Integer
        ' Both values are Bytes, so each stays within 0 to 255.
        Dim results() As Object = Me.Invoke("SetAmp", New Object() {SessionToken, AmpWeight, AmpPotency})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same order as SetAmp: token, weight, potency.
    ''' </summary>
    Public Function BeginSetAmp(ByVal SessionToken As String, ByVal AmpWeight As Byte, ByVal AmpPotency As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetAmp", New Object() {SessionToken, AmpWeight, AmpPotency}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetAmp(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetAmpAsync(ByVal SessionToken As String, ByVal AmpWeight As Byte, ByVal AmpPotency As Byte)
        Me.SetAmpAsync(SessionToken, AmpWeight, AmpPotency, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both Amp values precede userState in the same order as SetAmp.
    ''' </summary>
    Public Overloads Sub SetAmpAsync(ByVal SessionToken As String, ByVal AmpWeight As Byte, ByVal AmpPotency As Byte, ByVal userState As Object)
        If (Me.SetAmpOperationCompleted Is Nothing) Then
            Me.SetAmpOperationCompleted = AddressOf Me.OnSetAmpOperationCompleted
        End If
        ' Swapping AmpWeight and AmpPotency in this array would compile, since both are Bytes, but
        ' would send each value in the other's element.
        Me.InvokeAsync("SetAmp", New Object() {SessionToken, AmpWeight, AmpPotency}, Me.SetAmpOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetAmpAsync call.
    ''' </summary>
    Private Sub OnSetAmpOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetAmpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetAmpCompleted(Me, New SetAmpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four inputs go out. The status, Length and Data come back, so results has three entries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAmpSample", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAmpSample(ByVal SessionToken As String, ByVal AmpPotency As Byte, ByVal Duration As Integer, ByVal Format As Byte, ByRef Length As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef Data() As Byte) As Integer
        ' Only four inputs go out. Length and Data exist only in the response, as parts 1 and
        ' 2.
        Dim results() As Object = Me.Invoke("GetAmpSample", New Object() {SessionToken, AmpPotency, Duration, Format})
        ' Both outputs are written only when Invoke returns normally. A fault leaves the caller's
        ' Length and Data as they were.
        Length = CType(results(1),Integer)
        ' Data arrives already decoded from base64. Length comes from its own response element
        ' and is not checked against Data.Length here.
        Data = CType(results(2),Byte())
        ' The status is returned after both outputs are set.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' There are no Length or Data arguments here. They are outputs and only come back through
    ''' EndGetAmpSample.
    ''' </summary>
    Public Function BeginGetAmpSample(ByVal SessionToken As String, ByVal AmpPotency As Byte, ByVal Duration As Integer, ByVal Format As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' AmpPotency, Duration and Format follow the token in the same order as GetAmpSample.
        Return Me.BeginInvoke("GetAmpSample", New Object() {SessionToken, AmpPotency, Duration, Format}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same layout as GetAmpSample: status, then Length, then Data.
    ''' </summary>
    Public Function EndGetAmpSample(ByVal asyncResult As System.IAsyncResult, ByRef Length As Integer, ByRef Data() As Byte) As Integer
        ' The IAsyncResult must come from BeginGetAmpSample. Status-only results would throw
        ' IndexOutOfRangeException at results(1).
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Length = CType(results(1),Integer)
        ' For example, a 1,000-byte sample travels as 1,336 base64 characters (334 groups of four)
        ' and arrives here as a 1,000-element array.
        Data = CType(results(2),Byte())
        ' The status is returned last, after Length and Data are assigned.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetAmpSampleAsync(ByVal SessionToken As String, ByVal AmpPotency As Byte, ByVal Duration As Integer, ByVal Format As Byte)
        Me.GetAmpSampleAsync(SessionToken, AmpPotency, Duration, Format, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Async form has no Length or Data parameters. It takes only the four inputs and
    ''' userState.
    ''' </summary>
    Public Overloads Sub GetAmpSampleAsync(ByVal SessionToken As String, ByVal AmpPotency As Byte, ByVal Duration As Integer, ByVal Format As Byte, ByVal userState As Object)
        If (Me.GetAmpSampleOperationCompleted Is Nothing) Then
            Me.GetAmpSampleOperationCompleted = AddressOf Me.OnGetAmpSampleOperationCompleted
        End If
        ' The outputs reach handlers only through the Results passed to
        ' GetAmpSampleCompletedEventArgs, at indices 1 and 2.
        Me.InvokeAsync("GetAmpSample", New Object() {SessionToken, AmpPotency, Duration, Format}, Me.GetAmpSampleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished GetAmpSampleAsync call.
    ''' </summary>
    Private Sub OnGetAmpSampleOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAmpSampleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the three-entry layout, so Data is at index 2 when the call succeeded.
            RaiseEvent GetAmpSampleCompleted(Me, New GetAmpSampleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The token and one string go out, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDeviceName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDeviceName(ByVal SessionToken As String, ByVal HostName As String) As Integer
        ' Initialization reads a HostName back.
        Dim results() As Object = Me.Invoke("SetDeviceName", New Object() {SessionToken, HostName})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same two-element request as SetDeviceName.
    ''' </summary>
    Public Function BeginSetDeviceName(ByVal SessionToken As String, ByVal HostName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetDeviceName", New Object() {SessionToken, HostName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetDeviceName(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetDeviceNameAsync(ByVal SessionToken As String, ByVal HostName As String)
        Me.SetDeviceNameAsync(SessionToken, HostName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token and HostName.
    ''' </summary>
    Public Overloads Sub SetDeviceNameAsync(ByVal SessionToken As String, ByVal HostName As String, ByVal userState As Object)
        If (Me.SetDeviceNameOperationCompleted Is Nothing) Then
            Me.SetDeviceNameOperationCompleted = AddressOf Me.OnSetDeviceNameOperationCompleted
        End If
        ' HostName is passed as given. Nothing here checks it as a host name.
        Me.InvokeAsync("SetDeviceName", New Object() {SessionToken, HostName}, Me.SetDeviceNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetDeviceNameAsync call.
    ''' </summary>
    Private Sub OnSetDeviceNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDeviceNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetDeviceNameCompleted(Me, New SetDeviceNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The token and one Integer go out, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConnectionTimeout", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetConnectionTimeout(ByVal SessionToken As String, ByVal Timeout As Integer) As Integer
        ' Timeout is a field in the message to the service. It does not touch this proxy's own
        ' Timeout property, which limits how long Invoke waits for the HTTP reply and is
        ' 100,000 ms unless set.
        Dim results() As Object = Me.Invoke("SetConnectionTimeout", New Object() {SessionToken, Timeout})
        ' Nothing here checks or converts Timeout, so 0 or a negative value goes out as given.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The Begin form passes Timeout in the same second slot.
    ''' </summary>
    Public Function BeginSetConnectionTimeout(ByVal SessionToken As String, ByVal Timeout As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetConnectionTimeout", New Object() {SessionToken, Timeout}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetConnectionTimeout(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetConnectionTimeoutAsync(ByVal SessionToken As String, ByVal Timeout As Integer)
        Me.SetConnectionTimeoutAsync(SessionToken, Timeout, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token and Timeout.
    ''' </summary>
    Public Overloads Sub SetConnectionTimeoutAsync(ByVal SessionToken As String, ByVal Timeout As Integer, ByVal userState As Object)
        If (Me.SetConnectionTimeoutOperationCompleted Is Nothing) Then
            Me.SetConnectionTimeoutOperationCompleted = AddressOf Me.OnSetConnectionTimeoutOperationCompleted
        End If
        ' As in the blocking form, this value is only message content. The wait for this very call
        ' still follows the proxy's own Timeout.
        Me.InvokeAsync("SetConnectionTimeout", New Object() {SessionToken, Timeout}, Me.SetConnectionTimeoutOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetConnectionTimeoutAsync call.
    ''' </summary>
    Private Sub OnSetConnectionTimeoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetConnectionTimeoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetConnectionTimeoutCompleted(Me, New SetConnectionTimeoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Token only in, status only out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CloseConnection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CloseConnection(ByVal SessionToken As String) As Integer
        ' The proxy keeps no session state of its own. Closing the session here does not clear
        ' the token the caller holds.
        Dim results() As Object = Me.Invoke("CloseConnection", New Object() {SessionToken})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Closing through Begin does not stop other pending calls that carry the same token. They
    ''' complete or fail on their own.
    ''' </summary>
    Public Function BeginCloseConnection(ByVal SessionToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseConnection", New Object() {SessionToken}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndCloseConnection(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub CloseConnectionAsync(ByVal SessionToken As String)
        Me.CloseConnectionAsync(SessionToken, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token alone.
    ''' </summary>
    Public Overloads Sub CloseConnectionAsync(ByVal SessionToken As String, ByVal userState As Object)
        If (Me.CloseConnectionOperationCompleted Is Nothing) Then
            Me.CloseConnectionOperationCompleted = AddressOf Me.OnCloseConnectionOperationCompleted
        End If
        ' The proxy remains usable afterwards. A new Authentication call can obtain a fresh token
        ' on the same instance.
        Me.InvokeAsync("CloseConnection", New Object() {SessionToken}, Me.CloseConnectionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished CloseConnectionAsync call.
    ''' </summary>
    Private Sub OnCloseConnectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseConnectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent CloseConnectionCompleted(Me, New CloseConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A string and two Bytes follow the token, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVendorDeviceParameter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetVendorDeviceParameter(ByVal SessionToken As String, ByVal Serial As String, ByVal FunctionType As Byte, ByVal Placebo As Byte) As Integer
        ' Initialization reads fields with the same names back. Nothing here checks the values
        ' before they are sent.
        Dim results() As Object = Me.Invoke("SetVendorDeviceParameter", New Object() {SessionToken, Serial, FunctionType, Placebo})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same order as SetVendorDeviceParameter: token, Serial, FunctionType, Placebo.
    ''' </summary>
    Public Function BeginSetVendorDeviceParameter(ByVal SessionToken As String, ByVal Serial As String, ByVal FunctionType As Byte, ByVal Placebo As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetVendorDeviceParameter", New Object() {SessionToken, Serial, FunctionType, Placebo}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetVendorDeviceParameter(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetVendorDeviceParameterAsync(ByVal SessionToken As String, ByVal Serial As String, ByVal FunctionType As Byte, ByVal Placebo As Byte)
        Me.SetVendorDeviceParameterAsync(SessionToken, Serial, FunctionType, Placebo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three values precede userState in the same order as the blocking form.
    ''' </summary>
    Public Overloads Sub SetVendorDeviceParameterAsync(ByVal SessionToken As String, ByVal Serial As String, ByVal FunctionType As Byte, ByVal Placebo As Byte, ByVal userState As Object)
        If (Me.SetVendorDeviceParameterOperationCompleted Is Nothing) Then
            Me.SetVendorDeviceParameterOperationCompleted = AddressOf Me.OnSetVendorDeviceParameterOperationCompleted
        End If
        ' FunctionType and Placebo are both Bytes, so only their position in this array tells them
        ' apart on the wire.
        Me.InvokeAsync("SetVendorDeviceParameter", New Object() {SessionToken, Serial, FunctionType, Placebo}, Me.SetVendorDeviceParameterOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetVendorDeviceParameterAsync call.
    ''' </summary>
    Private Sub OnSetVendorDeviceParameterOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetVendorDeviceParameterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetVendorDeviceParameterCompleted(Me, New SetVendorDeviceParameterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SoundID is one Byte, so at most 256 different values can be requested.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OutputSound", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function OutputSound(ByVal SessionToken As String, ByVal SoundID As Byte) As Integer
        ' The request is the token plus SoundID.
        Dim results() As Object = Me.Invoke("OutputSound", New Object() {SessionToken, SoundID})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same two-element request as OutputSound.
    ''' </summary>
    Public Function BeginOutputSound(ByVal SessionToken As String, ByVal SoundID As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OutputSound", New Object() {SessionToken, SoundID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndOutputSound(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub OutputSoundAsync(ByVal SessionToken As String, ByVal SoundID As Byte)
        Me.OutputSoundAsync(SessionToken, SoundID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token and SoundID.
    ''' </summary>
    Public Overloads Sub OutputSoundAsync(ByVal SessionToken As String, ByVal SoundID As Byte, ByVal userState As Object)
        If (Me.OutputSoundOperationCompleted Is Nothing) Then
            Me.OutputSoundOperationCompleted = AddressOf Me.OnOutputSoundOperationCompleted
        End If
        ' The request array matches the blocking form's.
        Me.InvokeAsync("OutputSound", New Object() {SessionToken, SoundID}, Me.OutputSoundOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished OutputSoundAsync call.
    ''' </summary>
    Private Sub OnOutputSoundOperationCompleted(ByVal arg As Object)
        If (Not (Me.OutputSoundCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent OutputSoundCompleted(Me, New OutputSoundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Volume is a Byte. DeviceState reports a Volume back at index 12.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDeviceVolume", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDeviceVolume(ByVal SessionToken As String, ByVal Volume As Byte) As Integer
        ' The request is the token plus Volume.
        Dim results() As Object = Me.Invoke("SetDeviceVolume", New Object() {SessionToken, Volume})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same two-element request as SetDeviceVolume.
    ''' </summary>
    Public Function BeginSetDeviceVolume(ByVal SessionToken As String, ByVal Volume As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetDeviceVolume", New Object() {SessionToken, Volume}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetDeviceVolume(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetDeviceVolumeAsync(ByVal SessionToken As String, ByVal Volume As Byte)
        Me.SetDeviceVolumeAsync(SessionToken, Volume, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token and Volume.
    ''' </summary>
    Public Overloads Sub SetDeviceVolumeAsync(ByVal SessionToken As String, ByVal Volume As Byte, ByVal userState As Object)
        If (Me.SetDeviceVolumeOperationCompleted Is Nothing) Then
            Me.SetDeviceVolumeOperationCompleted = AddressOf Me.OnSetDeviceVolumeOperationCompleted
        End If
        ' The request array matches the blocking form's.
        Me.InvokeAsync("SetDeviceVolume", New Object() {SessionToken, Volume}, Me.SetDeviceVolumeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetDeviceVolumeAsync call.
    ''' </summary>
    Private Sub OnSetDeviceVolumeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDeviceVolumeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetDeviceVolumeCompleted(Me, New SetDeviceVolumeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The token and one Byte, AmpHEState, go out, and a status comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAmpHE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAmpHE(ByVal SessionToken As String, ByVal AmpHEState As Byte) As Integer
        ' DeviceState reads a value named AmpHE back.
        Dim results() As Object = Me.Invoke("SetAmpHE", New Object() {SessionToken, AmpHEState})
        ' The status is the only value in the response.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Same two-element request as SetAmpHE.
    ''' </summary>
    Public Function BeginSetAmpHE(ByVal SessionToken As String, ByVal AmpHEState As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetAmpHE", New Object() {SessionToken, AmpHEState}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads only the status.
    ''' </summary>
    Public Function EndSetAmpHE(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetAmpHEAsync(ByVal SessionToken As String, ByVal AmpHEState As Byte)
        Me.SetAmpHEAsync(SessionToken, AmpHEState, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the callback once, then sends the token and AmpHEState.
    ''' </summary>
    Public Overloads Sub SetAmpHEAsync(ByVal SessionToken As String, ByVal AmpHEState As Byte, ByVal userState As Object)
        If (Me.SetAmpHEOperationCompleted Is Nothing) Then
            Me.SetAmpHEOperationCompleted = AddressOf Me.OnSetAmpHEOperationCompleted
        End If
        ' The element is named AmpHEState after the parameter, not AmpHE as in the DeviceState
        ' response.
        Me.InvokeAsync("SetAmpHE", New Object() {SessionToken, AmpHEState}, Me.SetAmpHEOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for each finished SetAmpHEAsync call.
    ''' </summary>
    Private Sub OnSetAmpHEOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetAmpHECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the single-entry results.
            RaiseEvent SetAmpHECompleted(Me, New SetAmpHECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base CancelAsync is Protected; Shadows makes it Public here. It only reaches calls
    ''' started through the Async forms with the same userState. A cancelled call still raises
    ''' its Completed event, with Cancelled set and no usable results.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' The userState is passed through unchanged. To cancel a call, pass the same userState
        ' that was given to the Async overload that started it.
        MyBase.CancelAsync(userState)
    End Sub
End Class
