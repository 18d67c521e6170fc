' Carries the outcome of asynchronous service operations back to callers, and defines plain
' holders for the data those operations send and receive. Each CompletedEventArgs class is built
' through a Friend constructor from four things: an object array, an exception, a cancel flag and
' a user state. Its typed properties read fixed positions of that array, but only after the base
' class has checked for an error or cancellation. The QS525ServiceData namespace holds command
' classes, most of which inherit a session token from BasicCommandData. It also holds response
' classes whose fields start at zero, empty strings or Nothing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Imports zalmeno.Device.QStation.QS525ServiceData


''' <summary>
''' The attributes make the debugger step over this class's members and make design tools open it as
''' code rather than in a visual designer. The class exposes the eleven values of an initialization
''' result, with Result at position 0 and the remaining device fields at positions 1 through 10.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class InitializationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Positional result values whose meaning comes only from their index, so the code that fills
    ''' the array and the properties below must agree on order. A property reading past the end
    ''' throws IndexOutOfRangeException, and reading any property while this is Nothing throws
    ''' NullReferenceException, unless the error or cancel check fires first.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to the same assembly. The base constructor records the exception,
    ''' the cancel flag and the caller's state object. The array reference itself is kept, not
    ''' copied, so later changes made to that array through another reference show up in the
    ''' properties.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' RaiseExceptionIfNecessary throws TargetInvocationException wrapping Error when the
            ' call failed, and InvalidOperationException when it was cancelled. Running it first
            ' keeps a failed call from surfacing as a cast or index error on an incomplete array.
            Me.RaiseExceptionIfNecessary
            ' CType from Object uses a Visual Basic runtime conversion. A boxed Integer unboxes
            ' directly, a Nothing element yields 0, and an element that cannot convert throws
            ' InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Type() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Position 1 holds a string, and a Nothing element comes back as Nothing rather than
            ' as an empty string, so callers should test it before use.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Serial() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Serial is position 2, with Type, VersionSW and VersionFW at 1, 3 and 4. Inserting a
            ' value into the array would shift every later property.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property VersionSW() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property VersionFW() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(4),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property FunctionType() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' Conversion to Byte accepts 0 through 255. A boxed Integer such as 300 at position 5
            ' makes this getter throw OverflowException instead of truncating.
            Return CType(Me.results(5),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property SelfTest() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' SelfTest is a raw Byte at position 6, and nothing here interprets its value.
            Return CType(Me.results(6),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property HostName() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' HostName and Culture at positions 7 and 8 are the only strings after the version
            ' fields, and both read Nothing as Nothing.
            Return CType(Me.results(7),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Culture() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(8),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property DeviceRnd() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' DeviceRnd at position 9 is an Integer, unlike the Byte fields around it, so its
            ' element must hold a value within Integer range.
            Return CType(Me.results(9),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Placebo() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' Placebo is the last element. An array of exactly eleven entries, indexes 0 to 10,
            ' satisfies every property of this class.
            Return CType(Me.results(10),Byte)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class AuthenticationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' An authentication result uses two positions: Result at 0 and SessionToken at 1. With a
    ''' one-element array, Result works but SessionToken throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Like every getter here, it checks for error or cancellation before touching the
            ' array, so Result throws on a failed call rather than returning 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property SessionToken() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The token comes back as a string. The command classes that inherit BasicCommandData
            ' take a string token in their constructors, but nothing here passes one to the other.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class DeviceStateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A device state result uses fourteen positions: Result at 0 and thirteen Byte values at 1
    ''' through 13, in the order of the properties below. The names parallel StatusResponseData, but
    ''' no code here copies one into the other.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Result is the only Integer in this result, and every other position must convert to
            ' Byte.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ApplicatorGroupP() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' Positions 1 to 4 hold the four applicator group values in the order P, H, A, D.
            ' SetMainAppCommandData carries P, H and A, while SetDrinkAppCommandData carries D on
            ' its own.
            Return CType(Me.results(1),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ApplicatorGroupH() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ApplicatorGroupA() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ApplicatorGroupD() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(4),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ApplicatorFieldStrength() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' Position 5. Like the other Byte getters, it throws OverflowException for a value
            ' above 255 and InvalidCastException for a value that is not numeric.
            Return CType(Me.results(5),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property AmpWeight() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' AmpWeight, AmpPotency and AmpHE sit consecutively at positions 6, 7 and 8.
            Return CType(Me.results(6),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property AmpPotency() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(7),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property AmpHE() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(8),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property SamplePresent() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' SamplePresent and SignalOutput at 9 and 10 come back as raw Byte values. Nothing
            ' here maps them to Boolean.
            Return CType(Me.results(9),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property SignalOutput() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(10),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Placebo() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(11),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Volume() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            ' Volume at 12 and AmpSystemState at 13 close the array, so it needs at least fourteen
            ' elements for every property to work.
            Return CType(Me.results(12),Byte)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property AmpSystemState() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(13),Byte)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class StartSampleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only position 0 is read, so the array needs at least one element. Every result class from
    ''' here through SetAmpHECompletedEventArgs follows this single-value pattern, except
    ''' GetAmpSampleCompletedEventArgs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed or cancelled operation throws here instead of producing a value.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class StopSampleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-position layout as the start result. Only the type differs, so handlers for
    ''' starting and stopping can be told apart by their event-args class.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Because this throws before the read when the operation failed, a handler that wants
            ' to inspect a failure should check Error or Cancelled before reading Result.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class DisplayTextCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-element result for a text display call. As in the other single-value classes, Result is
    ''' the only property and it reads index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element at index 0 converts to 0, which a caller cannot tell apart from a
            ' zero actually placed in the array.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class DisplayPatientDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for displaying patient data, with the same layout and checks as the
    ''' other one-element classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' UserState from the base class is available alongside Result, so one handler can
            ' match this completion to the call that started it.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetMainApplicatorsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for setting the main applicators; only index 0 is defined.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetDrinkApplicatorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for setting the drink applicator, following the same index 0 layout.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetApplicatorFieldStrengthCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for setting the applicator field strength.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetAmpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for the amp setting call; Weight and Potency are not echoed back here.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetAmpSampleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three positions are used: Result at 0, Length at 1 and Data at 2. An array shorter than
    ''' three makes Data or Length throw IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Length() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Length is a separate Integer element. Nothing here compares it with the size of
            ' Data, so both values reach the caller exactly as stored.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Data() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the array reference stored at index 2, so changes a caller makes to the
            ' returned bytes are seen by every later read of Data. A Nothing element gives
            ' Nothing.
            Return CType(Me.results(2),Byte())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetDeviceNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for renaming the device.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetConnectionTimeoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for the connection timeout call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class CloseConnectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for closing the connection. Reading Result on a failed close throws, so
    ''' the failure reaches any handler that reads it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetVendorDeviceParameterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for the vendor parameter call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class OutputSoundCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for the sound output call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetDeviceVolumeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for setting the device volume.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SetAmpHECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-value result for the amp HE call, and the last of the one-element classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class


Namespace QS525ServiceData
    
    ''' <summary>
    ''' Base for command payloads that carry a session token. Its only constructor takes the token,
    ''' so every subclass must pass one through MyBase.New, although Nothing is accepted as that
    ''' argument.
    ''' </summary>
    Public Class BasicCommandData
        ''' <summary>
        ''' Protected, so derived commands can read or replace the token directly without going
        ''' through the SessionToken property.
        ''' </summary>
        Protected _sessionToken As String
        
        Public Sub New(ByVal token As String)
            _sessionToken = token
        End Sub
        
        ''' <summary>
        ''' The setter lets the token change after construction, so one command object can be reused
        ''' under a different token.
        ''' </summary>
        Public Property SessionToken() As String
            Get
                Return _sessionToken
            End Get
            Set
                _sessionToken = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Authentication payload. It does not inherit BasicCommandData, so it carries no session
    ''' token.
    ''' </summary>
    Public Class AuthCommandData
        ''' <summary>
        ''' Starts as an empty string, so a parameterless instance reports an empty password until
        ''' another value, possibly Nothing, is assigned.
        ''' </summary>
        Private _passwd As String = ""
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal pwd As String)
            ' Me.New() runs first so the field initializer sets the empty string, and then the
            ' supplied password replaces it. Passing Nothing leaves the field Nothing.
            Me.New()
            Me._passwd = pwd
        End Sub
        
        Public Property Passwd() As String
            Get
                Return _passwd
            End Get
            Set
                _passwd = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Initialization payload. Like AuthCommandData, it has no session token, only a client string.
    ''' </summary>
    Public Class InitCommandData
        Private _clientID As String = ""
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal clientString As String)
            ' Chains to the parameterless constructor before overwriting the default empty client
            ' string with the argument.
            Me.New()
            Me._clientID = clientString
        End Sub
        
        Public Property ClientID() As String
            Get
                Return _clientID
            End Get
            Set
                _clientID = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sample start payload that adds six sample settings to the token from the base class.
    ''' </summary>
    Public Class StartSampleCommandData
        Inherits BasicCommandData
        
        ''' <summary>
        ''' Starts as Nothing, and nothing here allocates it, so readers must handle an unset array.
        ''' </summary>
        Private _sampleData() As Byte
        
        ''' <summary>
        ''' Kept separately from the array. Setting SampleData does not update this value, so
        ''' callers set both.
        ''' </summary>
        Private _sampleLength As Integer
        
        ''' <summary>
        ''' Explicitly set to 0, the same value a Byte field would have anyway; _outputMode follows
        ''' the same pattern.
        ''' </summary>
        Private _sampleFormat As Byte = 0
        
        Private _outputMode As Byte = 0
        
        ''' <summary>
        ''' _duration and _countdown default to 0 and have no range checks, so negative values are
        ''' stored as given.
        ''' </summary>
        Private _duration As Integer
        
        Private _countdown As Integer
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        ''' <summary>
        ''' Getter and setter pass the array reference through, so the caller and this object share
        ''' the same bytes.
        ''' </summary>
        Public Property SampleData() As Byte()
            Get
                Return _sampleData
            End Get
            Set
                _sampleData = Value
            End Set
        End Property
        
        Public Property SampleLength() As Integer
            Get
                Return _sampleLength
            End Get
            Set
                _sampleLength = Value
            End Set
        End Property
        
        Public Property SampleFormat() As Byte
            Get
                Return _sampleFormat
            End Get
            Set
                _sampleFormat = Value
            End Set
        End Property
        
        Public Property OutputMode() As Byte
            Get
                Return _outputMode
            End Get
            Set
                _outputMode = Value
            End Set
        End Property
        
        Public Property Duration() As Integer
            Get
                Return _duration
            End Get
            Set
                _duration = Value
            End Set
        End Property
        
        Public Property Countdown() As Integer
            Get
                Return _countdown
            End Get
            Set
                _countdown = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Text display payload. _text starts empty, and the setter accepts any string, including
    ''' Nothing.
    ''' </summary>
    Public Class DisplayTextCommandData
        Inherits BasicCommandData
        
        Private _text As String = ""
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Text() As String
            Get
                Return _text
            End Get
            Set
                _text = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sound output payload with a single Byte identifier, bounded to 0 through 255 by its type.
    ''' </summary>
    Public Class OutputSoundCommandData
        Inherits BasicCommandData
        
        Private _soundID As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property SoundID() As Byte
            Get
                Return _soundID
            End Get
            Set
                _soundID = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Volume payload. The Byte type limits the value to 0 through 255, and no further check is
    ''' made.
    ''' </summary>
    Public Class SetDeviceVolumeCommandData
        Inherits BasicCommandData
        
        Private _volume As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Volume() As Byte
            Get
                Return _volume
            End Get
            Set
                _volume = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Patient display payload. Age is kept as a string, so no numeric validation happens here.
    ''' </summary>
    Public Class DisplayPatientCommandData
        Inherits BasicCommandData
        
        Private _age As String = ""
        
        ''' <summary>
        ''' Backs FullName; the property and field names differ.
        ''' </summary>
        Private _name As String = ""
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Age() As String
            Get
                Return _age
            End Get
            Set
                _age = Value
            End Set
        End Property
        
        Public Property FullName() As String
            Get
                Return _name
            End Get
            Set
                _name = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the three applicator group bytes P, H and A in one command; group D is set through
    ''' SetDrinkAppCommandData instead.
    ''' </summary>
    Public Class SetMainAppCommandData
        Inherits BasicCommandData
        
        Private _groupP As Byte
        
        Private _groupH As Byte
        
        Private _groupA As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property GroupP() As Byte
            Get
                Return _groupP
            End Get
            Set
                _groupP = Value
            End Set
        End Property
        
        Public Property GroupH() As Byte
            Get
                Return _groupH
            End Get
            Set
                _groupH = Value
            End Set
        End Property
        
        Public Property GroupA() As Byte
            Get
                Return _groupA
            End Get
            Set
                _groupA = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-byte payload for group D, with the token inherited from BasicCommandData.
    ''' </summary>
    Public Class SetDrinkAppCommandData
        Inherits BasicCommandData
        
        Private _groupD As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property GroupD() As Byte
            Get
                Return _groupD
            End Get
            Set
                _groupD = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Field strength payload; the FieldStrength property is backed by _strength.
    ''' </summary>
    Public Class SetAppFieldStrengthCommandData
        Inherits BasicCommandData
        
        Private _strength As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property FieldStrength() As Byte
            Get
                Return _strength
            End Get
            Set
                _strength = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two-byte payload; Weight is backed by _ampWeight and Potency by _ampPot.
    ''' </summary>
    Public Class SetAmpCommandData
        Inherits BasicCommandData
        
        Private _ampWeight As Byte
        
        Private _ampPot As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Weight() As Byte
            Get
                Return _ampWeight
            End Get
            Set
                _ampWeight = Value
            End Set
        End Property
        
        Public Property Potency() As Byte
            Get
                Return _ampPot
            End Get
            Set
                _ampPot = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status is backed by _state; only the names differ.
    ''' </summary>
    Public Class SetAmpHECommandData
        Inherits BasicCommandData
        
        Private _state As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Status() As Byte
            Get
                Return _state
            End Get
            Set
                _state = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for an amp sample. Duration is an Integer while Potency and Format are Bytes, and
    ''' none of them is validated.
    ''' </summary>
    Public Class GetAmpSampleCommandData
        Inherits BasicCommandData
        
        Private _ampPot As Byte
        
        Private _duration As Integer
        
        Private _format As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Potency() As Byte
            Get
                Return _ampPot
            End Get
            Set
                _ampPot = Value
            End Set
        End Property
        
        Public Property Duration() As Integer
            Get
                Return _duration
            End Get
            Set
                _duration = Value
            End Set
        End Property
        
        Public Property Format() As Byte
            Get
                Return _format
            End Get
            Set
                _format = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' HostName is backed by _name, which starts as an empty string.
    ''' </summary>
    Public Class SetDeviceNameCommandData
        Inherits BasicCommandData
        
        Private _name As String = ""
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property HostName() As String
            Get
                Return _name
            End Get
            Set
                _name = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Timeout is a plain Integer with no unit or range enforced here, and 0 is its default.
    ''' </summary>
    Public Class SetConnectionTimeoutCommandData
        Inherits BasicCommandData
        
        Private _timeout As Integer
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Timeout() As Integer
            Get
                Return _timeout
            End Get
            Set
                _timeout = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Vendor parameter payload. Unlike most string fields in this namespace, _serial has no
    ''' initializer and starts as Nothing.
    ''' </summary>
    Public Class SetVendorParameterCommandData
        Inherits BasicCommandData
        
        Private _serial As String
        
        Private _funcType As Byte
        
        Private _placebo As Byte
        
        Public Sub New(ByVal token As String)
            MyBase.New(token)
        End Sub
        
        Public Property Serial() As String
            Get
                Return _serial
            End Get
            Set
                _serial = Value
            End Set
        End Property
        
        Public Property FunctionType() As Byte
            Get
                Return _funcType
            End Get
            Set
                _funcType = Value
            End Set
        End Property
        
        Public Property Placebo() As Byte
            Get
                Return _placebo
            End Get
            Set
                _placebo = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holder whose thirteen Byte fields match, by name, the thirteen Byte properties of
    ''' DeviceStateCompletedEventArgs.
    ''' </summary>
    Public Class StatusResponseData
        Private _applicatorsP As Byte
        
        Private _applicatorsH As Byte
        
        Private _applicatorsA As Byte
        
        Private _applicatorsD As Byte
        
        Private _applicatorFieldStrength As Byte
        
        Private _ampWeight As Byte
        
        Private _ampPotency As Byte
        
        Private _ampHe As Byte
        
        Private _samplePresent As Byte
        
        Private _signalOutput As Byte
        
        Private _placebo As Byte
        
        Private _volume As Byte
        
        Private _ampSystemState As Byte
        
        Public Property ApplicatorsP() As Byte
            Get
                Return _applicatorsP
            End Get
            Set
                _applicatorsP = Value
            End Set
        End Property
        
        Public Property ApplicatorsH() As Byte
            Get
                Return _applicatorsH
            End Get
            Set
                _applicatorsH = Value
            End Set
        End Property
        
        Public Property ApplicatorsA() As Byte
            Get
                Return _applicatorsA
            End Get
            Set
                _applicatorsA = Value
            End Set
        End Property
        
        Public Property ApplicatorsD() As Byte
            Get
                Return _applicatorsD
            End Get
            Set
                _applicatorsD = Value
            End Set
        End Property
        
        Public Property ApplicatorFieldStrength() As Byte
            Get
                Return _applicatorFieldStrength
            End Get
            Set
                _applicatorFieldStrength = Value
            End Set
        End Property
        
        Public Property AmpWeight() As Byte
            Get
                Return _ampWeight
            End Get
            Set
                _ampWeight = Value
            End Set
        End Property
        
        Public Property AmpPotency() As Byte
            Get
                Return _ampPotency
            End Get
            Set
                _ampPotency = Value
            End Set
        End Property
        
        Public Property AmpHe() As Byte
            Get
                Return _ampHe
            End Get
            Set
                _ampHe = Value
            End Set
        End Property
        
        Public Property SamplePresent() As Byte
            Get
                Return _samplePresent
            End Get
            Set
                _samplePresent = Value
            End Set
        End Property
        
        Public Property SignalOutput() As Byte
            Get
                Return _signalOutput
            End Get
            Set
                _signalOutput = Value
            End Set
        End Property
        
        Public Property Placebo() As Byte
            Get
                Return _placebo
            End Get
            Set
                _placebo = Value
            End Set
        End Property
        
        Public Property Volume() As Byte
            Get
                Return _volume
            End Get
            Set
                _volume = Value
            End Set
        End Property
        
        Public Property AmpSystemState() As Byte
            Get
                Return _ampSystemState
            End Get
            Set
                _ampSystemState = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigns zero to all thirteen fields. Byte fields already start at zero, so this
        ''' constructor leaves every value at its default.
        ''' </summary>
        Public Sub New()
            _placebo = 0
            _applicatorsA = 0
            _applicatorsD = 0
            _applicatorsH = 0
            _applicatorsP = 0
            _applicatorFieldStrength = 0
            _ampWeight = 0
            _ampPotency = 0
            _ampHe = 0
            _samplePresent = 0
            _signalOutput = 0
            _volume = 0
            _ampSystemState = 0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response holder for initialization data with ten fields, each given an explicit default.
    ''' They match positions 1 through 10 of InitializationCompletedEventArgs, except that Type and
    ''' Serial appear here as DeviceType and DeviceSerial.
    ''' </summary>
    Public Class InitResponseData
        Private _placebo As Byte = 0
        
        ''' <summary>
        ''' DeviceRnd is the only Integer field; the rest are Bytes or strings.
        ''' </summary>
        Private _deviceRnd As Integer = 0
        
        Private _culture As String = ""
        
        Private _hostName As String = ""
        
        Private _selfTest As Byte = 0
        
        Private _functionType As Byte = 0
        
        Private _versionFW As String = ""
        
        Private _versionSW As String = ""
        
        Private _deviceSerial As String = ""
        
        Private _deviceType As String = ""
        
        Public Property Placebo() As Byte
            Get
                Return _placebo
            End Get
            Set
                _placebo = Value
            End Set
        End Property
        
        Public Property DeviceRnd() As Integer
            Get
                Return _deviceRnd
            End Get
            Set
                _deviceRnd = Value
            End Set
        End Property
        
        Public Property Culture() As String
            Get
                Return _culture
            End Get
            Set
                _culture = Value
            End Set
        End Property
        
        Public Property HostName() As String
            Get
                Return _hostName
            End Get
            Set
                _hostName = Value
            End Set
        End Property
        
        Public Property SelfTest() As Byte
            Get
                Return _selfTest
            End Get
            Set
                _selfTest = Value
            End Set
        End Property
        
        Public Property FunctionType() As Byte
            Get
                Return _functionType
            End Get
            Set
                _functionType = Value
            End Set
        End Property
        
        Public Property VersionFW() As String
            Get
                Return _versionFW
            End Get
            Set
                _versionFW = Value
            End Set
        End Property
        
        Public Property VersionSW() As String
            Get
                Return _versionSW
            End Get
            Set
                _versionSW = Value
            End Set
        End Property
        
        Public Property DeviceSerial() As String
            Get
                Return _deviceSerial
            End Get
            Set
                _deviceSerial = Value
            End Set
        End Property
        
        Public Property DeviceType() As String
            Get
                Return _deviceType
            End Get
            Set
                _deviceType = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holder with just a password string, which defaults to empty.
    ''' </summary>
    Public Class AuthResponseData
        Private _passwd As String = ""
        
        Public Property Passwd() As String
            Get
                Return _passwd
            End Get
            Set
                _passwd = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holder for sample bytes. _data starts as Nothing and _length at 0, and the two are
    ''' set independently.
    ''' </summary>
    Public Class GetAmpSampleResponseData
        Private _data() As Byte
        
        Private _length As Integer
        
        ''' <summary>
        ''' Explicit parameterless constructor that only calls the Object base constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Property Data() As Byte()
            Get
                Return _data
            End Get
            Set
                _data = Value
            End Set
        End Property
        
        Public Property Length() As Integer
            Get
                Return _length
            End Get
            Set
                _length = Value
            End Set
        End Property
    End Class
    
End Namespace
