Imports System.IO
Imports System.Threading
Imports rentaVex
Imports Xunit
Imports zalmeno.Device.QStation

<Collection("Device")>
Public Class DeviceTests

    ''' <summary>
    ''' Fails the test immediately unless ConnectDevice returns 0. The caller owns the open session
    ''' and has to end it with DisconnectDevice.
    ''' </summary>
    Private Shared Function ConnectedDevice(ByVal ip As String) As ComQS525
        Dim device As New ComQS525()
        device.IP = ip
        Assert.Equal(0, device.ConnectDevice())
        Return device
    End Function

    ''' <summary>
    ''' Polls every 50 ms until the condition holds or the deadline passes, then evaluates the
    ''' condition once more, so a condition that turns true right at the deadline still counts.
    ''' </summary>
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal milliseconds As Integer) As Boolean
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While Not condition() AndAlso DateTime.Now < until
            Thread.Sleep(50)
        End While
        Return condition()
    End Function

    <Fact>
    Public Sub Language_follows_SetCulture_and_falls_back_to_the_5e_default()
        Dim device As New ComQS525()
        Assert.Equal("de", device.Language)
        device.SetCulture("NL")
        Assert.Equal("nl", device.Language)
        Assert.Equal("nl", Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
        ' An unknown code falls back to German on the device wrapper as well, and the wrapper's
        ' IsValidIPv4 applies the same first-octet rule as IPscanner.
        device.SetCulture("fr")
        Assert.Equal("de", device.Language)
        Assert.True(device.IsValidIPv4("192.168.1.2"))
        Assert.False(device.IsValidIPv4("224.0.0.1"))
    End Sub

    <Fact>
    Public Sub ConnectDevice_opens_a_session_and_reads_the_device()
        Dim device As New ComQS525()
        Dim stateChanges As Integer = 0
        ' Interlocked guards the counter in case the event is raised off the test thread. The
        ' count is read only after DisconnectDevice, where exactly three events are expected.
        AddHandler device.ConnectionStateChanged, Sub() Interlocked.Increment(stateChanges)
        device.IP = DeviceFixture.MAIN_IP
        ' NetworkAccess is already true before any session exists.
        Assert.True(device.NetworkAccess)

        ' A return of 0 means success. The values read afterwards are the ones the fixture host at
        ' MAIN_IP reports.
        Assert.Equal(0, device.ConnectDevice())
        Try
            Assert.True(device.Connected)
            Assert.True(device.AutoPollingActive)
            Assert.Equal("QS525-0001", device.SerialNumber)
            Assert.Equal("QS525", device.DeviceTypeName)
            Assert.Equal("2.4.1", device.VersionProgram)
            Assert.Equal("1.7.0", device.VersionInfo)
            Assert.Equal("de-DE", device.Culture)
            Assert.Equal(1, device.FunctionType)
            Assert.Equal(0, device.TestConnection())
            Assert.Equal(0, device.LastError)
        Finally
            ' Disconnecting inside Finally ends the session even when an assertion fails, so the
            ' shared fixture host is not left with this session for the other tests.
            Assert.True(device.DisconnectDevice())
        End Try
        Assert.False(device.Connected)
        Assert.False(device.AutoPollingActive)
        ' Connecting, Connected, Disconnected
        Assert.Equal(3, stateChanges)
        ' Without a session a command returns 3, the same code the argument test receives for a
        ' valid call made before connecting.
        Assert.Equal(3, device.DisplayInfoText("after the session"))
    End Sub

    <Fact>
    Public Sub ConnectDevice_reports_a_refused_password_and_an_unreachable_host()
        Dim device As New ComQS525()
        device.IP = DeviceFixture.OTHER_PASSPHRASE_IP
        ' The host at OTHER_PASSPHRASE_IP expects a different passphrase, so authentication fails
        ' and the enum value is returned as the integer result.
        Assert.Equal(CInt(ComQS525.DeviceControlError.AuthPassphraseInvalid), device.ConnectDevice())
        Assert.False(device.Connected)

        device.IP = DeviceFixture.SILENT_IP
        ' With no listener the contact fails, and the failure appears only in the return value.
        ' LastError stays 0, and DisconnectDevice still returns True with no session open.
        Assert.Equal(CInt(ComQS525.DeviceControlError.HostInterfaceContactFailed), device.ConnectDevice())
        Assert.False(device.Connected)
        Assert.Equal(0, device.LastError)
        Assert.True(device.DisconnectDevice())
    End Sub

    ''' <summary>
    ''' Collects the QS525 worker threads that log something.
    ''' </summary>
    Private Class WorkerThreads
        Inherits TraceListener

        ''' <summary>
        ''' The set is filled from whatever thread logs, so additions are locked. Because it is a
        ''' HashSet, each worker is counted once however often it logs.
        ''' </summary>
        Public ReadOnly Threads As New HashSet(Of Thread)

        ''' <summary>
        ''' Write output is dropped, because only WriteLine calls are used to recognise a worker.
        ''' </summary>
        Public Overrides Sub Write(ByVal message As String)
        End Sub

        Public Overrides Sub WriteLine(ByVal message As String)
            ' Threads are recognised only by a name starting with "QS525 worker". An unnamed
            ' thread yields Nothing, which If turns into an empty string so that StartsWith does
            ' not fail.
            If If(Thread.CurrentThread.Name, "").StartsWith("QS525 worker") Then
                SyncLock Threads
                    Threads.Add(Thread.CurrentThread)
                End SyncLock
            End If
        End Sub
    End Class

    <Fact>
    Public Sub A_worker_that_Disconnect_gave_up_on_stops_after_its_command_even_when_Connect_follows()
        ' This host takes the request and never answers, so the first worker stays in Initialization.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Parse("127.0.0.7"), 1257)
        ' The listener is started before Connect so the worker's request lands in its queue.
        ' AcceptTcpClient below then holds that connection open while Disconnect and the second
        ' Connect run.
        silent.Start()
        Dim workers As New WorkerThreads()
        ' The listener is added globally so it sees every Trace.WriteLine in the process, and it
        ' is removed in Finally so other tests are not affected.
        Trace.Listeners.Add(workers)
        Dim qs As New QS525()
        Try
            qs.IP = "127.0.0.7"
            ' Connect returns True without waiting for an answer from the device, which lets the
            ' test call Disconnect while the first worker's request is still pending.
            Assert.True(qs.Connect())
            Using request As Net.Sockets.TcpClient = silent.AcceptTcpClient()
                qs.Disconnect()
                Assert.True(qs.Connect())
            End Using
            ' The accepted connection is already closed, and stopping the listener makes both
            ' workers' commands fail. Each worker then logs, so WaitFor sees two distinct worker
            ' threads.
            silent.Stop()
            Assert.True(WaitFor(Function() workers.Threads.Count = 2, 5000))
            ' Both commands fail now; only the worker of the second Connect goes on.
            Assert.True(WaitFor(Function() workers.Threads.Where(Function(worker) worker.IsAlive).Count() = 1, 3000))
            ' Polling stays active for the second Connect even though the abandoned worker's
            ' command failed.
            Assert.True(qs.AutoPollingActive)
        Finally
            Trace.Listeners.Remove(workers)
            ' Stop is repeated here for the path where an assertion fails before the earlier call.
            ' Disconnect ends the worker that is still running.
            silent.Stop()
            qs.Disconnect()
        End Try
    End Sub

    <Fact>
    Public Sub Commands_change_what_the_device_state_reports()
        Dim device As ComQS525 = ConnectedDevice(DeviceFixture.MAIN_IP)
        Try
            ' Suspending the ticker keeps background state refreshes from running between these
            ' commands and the explicit GetDeviceState check.
            device.SuspendInitTicker = True
            Assert.Equal(0, device.SetMainApplicators(True, False, True))
            Assert.Equal(0, device.SetDrinkApplicator(True))
            Assert.Equal(0, device.SetFieldStrength(3))
            Assert.Equal(0, device.SetDeviceVolume(70))
            Assert.Equal(0, device.SetAmp(2, 12))
            Assert.Equal(0, device.SetAmpHE(True))
            Assert.Equal(0, device.OutputSound(8))
            Assert.Equal(0, device.DisplayInfoText("Therapie" & vbCrLf & "läuft"))
            Assert.Equal(0, device.DisplayPatientData("Anna Muster", "42"))
            Dim sample() As Byte = {1, 2, 3, 4}
            Assert.Equal(0, device.StartSample(sample, 0, 1))

            ' The setters do not update the state properties themselves. This single
            ' GetDeviceState call is what fills every property read below, as the init ticker test
            ' also shows with Volume.
            Assert.Equal(0, device.GetDeviceState())
            ' SetMainApplicators(True, False, True) shows up as P active, H inactive and A active,
            ' and SetDrinkApplicator(True) as D active.
            Assert.Equal(CByte(ComQS525.ApplicatorGroupStateValue.OnlineActive), device.ApplicatorsP)
            Assert.Equal(CByte(ComQS525.ApplicatorGroupStateValue.OnlineInactive), device.ApplicatorsH)
            Assert.Equal(CByte(ComQS525.ApplicatorGroupStateValue.OnlineActive), device.ApplicatorsA)
            Assert.Equal(CByte(ComQS525.ApplicatorGroupStateValue.OnlineActive), device.ApplicatorsD)
            Assert.Equal(CByte(3), device.ApplicatorFieldStrength)
            Assert.Equal(CByte(70), device.Volume)
            Assert.Equal(CByte(2), device.AmpWeight)
            Assert.Equal(CByte(12), device.AmpPotency)
            Assert.True(device.AmpHeActive)
            Assert.True(device.SamplePresent)
            Assert.True(device.SignalOutput)
            Assert.Equal(CByte(ComQS525.AmpSystemStateValue.PassiveAmpConnected), device.AmpSystemSate)

            ' StopSample clears both SamplePresent and SignalOutput, but this is only visible
            ' after another GetDeviceState.
            Assert.Equal(0, device.StopSample())
            Assert.Equal(0, device.GetDeviceState())
            Assert.False(device.SamplePresent)
            Assert.False(device.SignalOutput)

            Assert.Equal(0, device.GetAmpSample(21, 2, 0))
            ' The expected length is written as 2 * 44100 * 2, which is 176400 bytes.
            Assert.Equal(2 * 44100 * 2, device.AmpSample.Length)
        Finally
            device.DisconnectDevice()
        End Try
    End Sub

    <Fact>
    Public Sub Device_name_and_vendor_parameters_show_in_the_next_session()
        ' A separate fixture host is used because the new serial persists into the next session
        ' and would otherwise break the serial checks made against MAIN_IP.
        Dim device As ComQS525 = ConnectedDevice(DeviceFixture.VENDOR_IP)
        Assert.Equal(0, device.SetDeviceName("Behandlung 2"))
        Assert.Equal(0, device.SetVendorDeviceParameter("QS525-0444", 1, 1))
        ' ConnectDevice runs again without a DisconnectDevice in between, and only this new
        ' session reports the new name, serial and Placebo flag.
        Assert.Equal(0, device.ConnectDevice())
        Try
            Assert.Equal("Behandlung 2", device.Name)
            Assert.Equal("QS525-0444", device.SerialNumber)
            Assert.Equal(0, device.GetDeviceState())
            Assert.True(device.Placebo)
        Finally
            device.DisconnectDevice()
        End Try
    End Sub

    <Fact>
    Public Sub Rejected_arguments_answer_1_with_a_message_before_anything_is_sent()
        Dim device As New ComQS525()
        ' Each refused argument opens a message box. DialogAnswerer accepts every one so the calls
        ' do not block, and it records each text.
        Using dialogs As New DialogAnswerer()
            ' Every call returns 1 even though no session exists, so arguments are checked before
            ' the connection state. The valid call at the end returns 3 instead.
            Assert.Equal(1, device.StartSample(Nothing, 1, 0))
            Assert.Equal(1, device.StartSample(Nothing, 0, 2))
            Assert.Equal(1, device.SetFieldStrength(0))
            Assert.Equal(1, device.SetFieldStrength(4))
            Assert.Equal(1, device.OutputSound(9))
            Assert.Equal(1, device.SetAmp(4, 0))
            Assert.Equal(1, device.SetAmp(0, 5))
            Assert.Equal(1, device.GetAmpSample(5, 1, 1))
            Assert.Equal(1, device.GetAmpSample(5, 1, 0))
            ' The texts arrive from the watcher thread, which polls every 100 ms, hence WaitFor.
            ' They keep the call order, so entries 7 and 8 are the two GetAmpSample refusals.
            Assert.True(WaitFor(Function() dialogs.Texts.Count = 9, 2000))
            Assert.Contains("'sampleFormat'", dialogs.Texts(7))
            Assert.Contains("'potency'", dialogs.Texts(8))
        End Using
        ' Valid arguments without a session reach QS525, which answers ConnectionStateError.
        Assert.Equal(3, device.SetFieldStrength(2))
    End Sub

    <Fact>
    Public Sub A_lost_session_gives_SessionError_and_a_lost_host_NetworkError()
        Dim first As ComQS525 = ConnectedDevice(DeviceFixture.MAIN_IP)
        Dim second As ComQS525 = ConnectedDevice(DeviceFixture.MAIN_IP)
        Try
            ' The second session replaces the first one's token.
            Assert.Equal(4, first.DisplayInfoText("first"))
            ' A return of 4 comes together with HI_InvalidSessionKey in LastError.
            Assert.Equal(CInt(ComQS525.DeviceControlError.HI_InvalidSessionKey), first.LastError)
        Finally
            first.DisconnectDevice()
            second.DisconnectDevice()
        End Try

        ' A host of the test's own is used so it can be stopped partway through without touching
        ' the shared fixture hosts.
        Dim host As New QS525Host.DeviceHost("127.0.0.6", 1257, "QS525-0006", QS525Host.DeviceHost.DEFAULT_PASSPHRASE)
        host.Start()
        Dim device As ComQS525 = ConnectedDevice("127.0.0.6")
        Try
            device.SuspendInitTicker = True
            ' After a timeout setting of 1 and a 1500 ms pause, the next command returns 4, the
            ' same code a replaced session token gives.
            Assert.Equal(0, device.SetConnectionTimeout(1))
            Thread.Sleep(1500)
            Assert.Equal(4, device.DisplayInfoText("too late"))

            Assert.Equal(0, device.ConnectDevice())
            ' The suspension is set again after reconnecting so the check does not depend on the
            ' flag surviving ConnectDevice.
            device.SuspendInitTicker = True
            host.Stop()
            ' With the host stopped, the command returns 2 and LastError holds 1011.
            Assert.Equal(2, device.DisplayInfoText("gone"))
            Assert.Equal(1011, device.LastError)
        Finally
            device.DisconnectDevice()
        End Try
    End Sub

    <Fact>
    Public Sub The_init_ticker_refreshes_the_state_and_raises_DeviceStateChanged()
        Dim device As New ComQS525()
        Dim changes As Integer = 0
        AddHandler device.DeviceStateChanged, Sub() Interlocked.Increment(changes)
        ' The interval is set before ConnectDevice, so the ticker that starts with the session
        ' uses 200 from the beginning.
        device.InittickerInterval = 200
        device.IP = DeviceFixture.MAIN_IP
        Assert.Equal(0, device.ConnectDevice())
        Try
            Assert.Equal(200L, device.InittickerInterval)
            Assert.Equal(0, device.SetDeviceVolume(33))
            ' SetDeviceVolume alone leaves Volume unchanged, so seeing 33 proves a ticker refresh
            ' ran and raised DeviceStateChanged.
            Assert.True(WaitFor(Function() device.Volume = 33, 3000))
            Dim seen As Integer = changes
            Assert.True(seen > 0)

            ' The 300 ms pause comes before the new volume is set, giving a tick that was already
            ' due time to pass. After that, 44 must not appear while the ticker is suspended.
            device.SuspendInitTicker = True
            Thread.Sleep(300)
            Assert.Equal(0, device.SetDeviceVolume(44))
            Thread.Sleep(600)
            Assert.Equal(CByte(33), device.Volume)

            ' With a 60 s interval, resetting and resuming the ticker brings no refresh within 600
            ' ms. Only ExecuteInitTicker forces one, which then picks up 44.
            device.InittickerInterval = 60000
            device.ResetInitTicker = True
            device.SuspendInitTicker = False
            Thread.Sleep(600)
            Assert.Equal(CByte(33), device.Volume)
            device.ExecuteInitTicker = True
            Assert.True(WaitFor(Function() device.Volume = 44, 3000))
            Assert.True(changes > seen)
        Finally
            device.DisconnectDevice()
        End Try
    End Sub

    <Fact>
    Public Sub LogDebugEnabled_traces_pings_and_commands()
        ' Trace output goes to an in-memory writer, and Flush is called before each read because
        ' TextWriterTraceListener can buffer.
        Dim log As New StringWriter()
        Dim listener As New TextWriterTraceListener(log)
        Trace.Listeners.Add(listener)
        Try
            Dim device As New ComQS525()
            device.IP = DeviceFixture.MAIN_IP
            ' Logging is enabled before ConnectDevice so the authentication done while connecting
            ' is traced too.
            device.LogDebugEnabled = True
            Assert.Equal(0, device.ConnectDevice())
            device.SuspendInitTicker = True
            Assert.Equal(0, device.GetDeviceState())
            listener.Flush()
            Assert.Contains("Command Authentication: OK", log.ToString())
            Assert.Contains("Command DeviceState: OK", log.ToString())

            ' With logging off, neither a command nor DisconnectDevice adds text, which the
            ' unchanged log length proves.
            device.LogDebugEnabled = False
            Dim length As Integer = log.ToString().Length
            Assert.Equal(0, device.DisplayInfoText("quiet"))
            device.DisconnectDevice()
            listener.Flush()
            Assert.Equal(length, log.ToString().Length)
        Finally
            Trace.Listeners.Remove(listener)
        End Try
    End Sub

    <Fact>
    Public Sub AutoDetectConnection_prefers_the_serial_then_the_first_answer()
        Dim qs As New QS525()
        Dim err As QStation.HostInterfaceCodes
        ' The silent address comes first, so detection has to move past a host that never answers.
        Dim ips() As String = {DeviceFixture.SILENT_IP, DeviceFixture.MAIN_IP, DeviceFixture.OTHER_PASSPHRASE_IP}

        ' The serial is matched without regard to case, and the returned serial keeps the device's
        ' own spelling. IP is set to the matching host even though that host uses another
        ' passphrase.
        Assert.Equal("QS525-0002", qs.AutoDetectConnection(ips, err, "qs525-0002"))
        Assert.Equal(QStation.HostInterfaceCodes.OK, err)
        Assert.Equal(DeviceFixture.OTHER_PASSPHRASE_IP, qs.IP)

        ' An unknown serial falls back to the first host that answers in list order, which is
        ' MAIN_IP because SILENT_IP gives no reply.
        Assert.Equal("QS525-0001", qs.AutoDetectConnection(ips, err, "QS525-9999"))
        Assert.Equal(DeviceFixture.MAIN_IP, qs.IP)

        ' No answering host, and likewise a Nothing list, give an empty string and Undefined
        ' rather than an exception.
        Assert.Equal("", qs.AutoDetectConnection({DeviceFixture.SILENT_IP}, err, ""))
        Assert.Equal(QStation.HostInterfaceCodes.Undefined, err)
        Assert.Equal("", qs.AutoDetectConnection(Nothing, err, ""))
        Assert.Equal(QStation.HostInterfaceCodes.Undefined, err)
    End Sub

    <Fact>
    Public Sub QS525Service_answers_in_its_blocking_BeginEnd_and_Async_forms()
        Dim service As New QS525Service()
        ' The proxy is pointed straight at the fixture host's URL and bypasses ComQS525 entirely.
        service.Url = "http://" & DeviceFixture.MAIN_IP & ":1257/QS525Service.asmx"
        Dim type As String = "", serial As String = "", sw As String = "", fw As String = "", host As String = "", culture As String = ""
        Dim functionType, selfTest, placebo As Byte
        Dim rnd As Integer
        ' The results come back through ByRef arguments. A nonzero rnd is only checked here, not
        ' used further.
        Assert.Equal(0, service.Initialization("test", type, serial, sw, fw, functionType, selfTest, host, culture, rnd, placebo))
        Assert.Equal("QS525-0001", serial)
        Assert.NotEqual(0, rnd)

        Dim token As String = ""
        ' The Begin/End pair returns the result code from EndAuthentication: 3 for a wrong
        ' passphrase.
        Dim pending As IAsyncResult = service.BeginAuthentication("wrong", Nothing, Nothing)
        Assert.Equal(3, service.EndAuthentication(pending, token))

        Dim done As New ManualResetEvent(False)
        Dim answer As InitializationCompletedEventArgs = Nothing
        ' The handler is attached before InitializationAsync starts, so the completion cannot be
        ' missed. The ManualResetEvent hands the result back to the waiting test thread.
        AddHandler service.InitializationCompleted, Sub(sender, e)
                                                        answer = e
                                                        done.Set()
                                                    End Sub
        service.InitializationAsync("test")
        Assert.True(done.WaitOne(5000))
        Assert.Null(answer.Error)
        Assert.Equal(0, answer.Result)
        Assert.Equal("QS525-0001", answer.Serial)
    End Sub

End Class
