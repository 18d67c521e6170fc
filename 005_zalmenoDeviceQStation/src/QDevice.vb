Namespace Global.zalmeno.Device

    ''' <summary>
    ''' Connection state of a device. QStation sets Connecting while its worker opens the session.
    ''' </summary>
    Public Enum IQDeviceState
        Disconnected = 0
        Connecting = 1
        Connected = 2
    End Enum

    ''' <summary>
    ''' Base of every device driver: the connection state with its event, and the debug log.
    ''' </summary>
    Public MustInherit Class QDevice

        Public Event ConnectionStateChanged(ByVal sender As Object, ByVal e As EventArgs)

        Private _connectionState As IQDeviceState = IQDeviceState.Disconnected
        Private _logDebugEnabled As Boolean = False

        ''' <summary>
        ''' Raises ConnectionStateChanged whenever the value changes.
        ''' </summary>
        Public Property ConnectionState() As IQDeviceState
            Get
                Return _connectionState
            End Get
            Protected Set(ByVal value As IQDeviceState)
                If value <> _connectionState Then
                    _connectionState = value
                    RaiseEvent ConnectionStateChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Public Property LogDebugEnabled() As Boolean
            Get
                Return _logDebugEnabled
            End Get
            Set(ByVal value As Boolean)
                _logDebugEnabled = value
            End Set
        End Property

        Public Overridable Function Connect() As Boolean
            ConnectionState = IQDeviceState.Connected
            Return True
        End Function

        Public Overridable Function Disconnect() As Boolean
            ConnectionState = IQDeviceState.Disconnected
            Return True
        End Function

        ''' <summary>
        ''' Written to the trace listeners only while LogDebugEnabled is on.
        ''' </summary>
        Public Sub LogDebug(ByVal message As String)
            If _logDebugEnabled Then
                Trace.WriteLine(Me.GetType.Name & " " & DateTime.Now.ToString("HH:mm:ss.fff") & " " & message, "Debug")
            End If
        End Sub

        Public Sub LogException(ByVal ex As Exception)
            Trace.WriteLine(Me.GetType.Name & " " & DateTime.Now.ToString("HH:mm:ss.fff") & " " & ex.ToString, "Exception")
        End Sub

    End Class

End Namespace
