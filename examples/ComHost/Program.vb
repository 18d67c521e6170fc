' The host's part: a short host program that creates the libraries' COM classes directly (there is no
' COM here) and calls them as a host would.
'   ComHost.exe device <ip> [de|en|nl]
'   ComHost.exe search [de|en|nl]
'   ComHost.exe report <dataFolder> <patientID> <printJob 1-3> [de|en|nl] [ll]
' The data folder holds Daten\daten5e.db, Daten\system5e.db and Reports\ (templates, print, temp);
' "ll" prints through cynofen.ComReportLL instead of cynofenReportInterop.ComReport.
Imports System.IO

Module Program

    Function Main(ByVal args() As String) As Integer
        ' Exit codes: 2 for a missing or unknown mode or too few arguments, 1 when the chosen
        ' operation fails, 0 on success.
        Dim mode As String = If(args.Length > 0, args(0), "")
        If mode = "device" AndAlso args.Length >= 2 Then Return Device(args(1), Language(args, 2))
        If mode = "search" Then Return Search(Language(args, 1))
        ' A non-numeric patient ID or print job makes CInt throw instead of reaching the usage
        ' line. "ll" is only recognised as the sixth argument, so "report dir 1 2 ll" hands "ll"
        ' to Language as the culture and prints through ComReport.
        If mode = "report" AndAlso args.Length >= 4 Then Return Report(args(1), CInt(args(2)), CInt(args(3)), Language(args, 4), args.Length > 5 AndAlso args(5) = "ll")
        Console.Error.WriteLine("usage: ComHost.exe device <ip> [de|en|nl] | search [de|en|nl] | report <dataFolder> <patientID> <printJob 1-3> [de|en|nl] [ll]")
        Return 2
    End Function

    ''' <summary>
    ''' The host's UI culture, set through ComCultureResourcen.
    ''' </summary>
    Private Function Language(ByVal args() As String, ByVal index As Integer) As String
        Dim culture As New cynofen.ComCultureResourcen()
        ' With no language argument "de" is used, and Language returns the class's Language
        ' property after SetCulture, not the raw argument.
        culture.SetCulture(If(args.Length > index, args(index), "de"))
        Return culture.Language
    End Function

    Private Function Device(ByVal ip As String, ByVal culture As String) As Integer
        Dim qs525 As New rentaVex.ComQS525()
        qs525.SetCulture(culture)
        ' The lambda reads Connected when the event fires, so each line shows the state at that
        ' moment.
        AddHandler qs525.ConnectionStateChanged, Sub() Console.WriteLine("ConnectionStateChanged: connected = " & qs525.Connected.ToString)
        qs525.IP = ip
        Dim result As Integer = qs525.ConnectDevice()
        Console.WriteLine("ConnectDevice(" & ip & "): " & result.ToString)
        ' Any nonzero ConnectDevice result ends with exit code 1 before a property is read or
        ' DisconnectDevice is called.
        If result <> 0 Then Return 1

        Console.WriteLine("Name: " & qs525.Name & ", serial: " & qs525.SerialNumber & ", type: " & qs525.DeviceTypeName)
        Console.WriteLine("Versions: program " & qs525.VersionProgram & ", info " & qs525.VersionInfo & ", culture " & qs525.Culture)
        Console.WriteLine("GetDeviceState: " & qs525.GetDeviceState().ToString)
        PrintState(qs525)
        ' Wraps the volume upward by 10 within 0 to 99 so it fits a Byte: 50 gives 60, 95 gives
        ' 105 Mod 100 = 5.
        Dim volume As Byte = CByte((qs525.Volume + 10) Mod 100)
        Console.WriteLine("SetDeviceVolume(" & volume.ToString & "): " & qs525.SetDeviceVolume(volume).ToString)
        Console.WriteLine("GetDeviceState: " & qs525.GetDeviceState().ToString)
        PrintState(qs525)
        Console.WriteLine("DisconnectDevice: " & qs525.DisconnectDevice().ToString)
        Return 0
    End Function

    Private Sub PrintState(ByVal qs525 As rentaVex.ComQS525)
        Console.WriteLine("  volume " & qs525.Volume.ToString & ", placebo " & qs525.Placebo.ToString & ", field strength " & qs525.ApplicatorFieldStrength.ToString &
                          ", applicators P/H/A/D " & qs525.ApplicatorsP.ToString & "/" & qs525.ApplicatorsH.ToString & "/" & qs525.ApplicatorsA.ToString & "/" & qs525.ApplicatorsD.ToString &
                          ", amp " & qs525.AmpSystemSate.ToString & " weight " & qs525.AmpWeight.ToString & " potency " & qs525.AmpPotency.ToString &
                          ", sample " & qs525.SamplePresent.ToString & ", signal " & qs525.SignalOutput.ToString)
    End Sub

    Private Function Search(ByVal culture As String) As Integer
        Dim qs525 As New rentaVex.ComQS525()
        qs525.SetCulture(culture)
        AddHandler qs525.SearchProgessChanged, Sub(percent) Console.WriteLine("SearchProgessChanged: " & percent.ToString)
        Dim ip As String = qs525.AutoResearchIP(True)
        Console.WriteLine("AutoResearchIP: '" & ip & "'")
        Return If(ip.Length > 0, 0, 1)
    End Function

    Private Function Report(ByVal dataFolder As String, ByVal patientID As Integer, ByVal printJob As Integer, ByVal culture As String, ByVal throughComReportLL As Boolean) As Integer
        ' Late bound, as a COM host calls it.
        Dim printer As Object
        ' Declared as Object so the calls below bind by name at run time to whichever class was
        ' created; this needs Option Strict Off.
        If throughComReportLL Then printer = New cynofen.ComReportLL() Else printer = New cynofenReportInterop.ComReport()
        printer.SetCulture(culture)
        printer.ReportPath = Path.Combine(dataFolder, "Reports")
        printer.ReportPrintDirectory = Path.Combine(dataFolder, "Reports", "print")
        printer.ReportTempDirectory = Path.Combine(dataFolder, "Reports", "temp")
        printer.DatabaseFilePath = Path.Combine(dataFolder, "Daten", "daten5e.db")
        printer.SystemDatabaseFilePath = Path.Combine(dataFolder, "Daten", "system5e.db")
        printer.PatientID = patientID
        ' The culture, all paths and the patient are set first; PrintReport is the only call that
        ' takes the print job.
        printer.PrintReport(printJob)

        ' Reads ReportPrintDirectory back from the printer; with dataFolder C:\data it expects
        ' C:\data\Reports\print\ followed by PrintOutFileName and ".pdf".
        Dim pdf As String = Path.Combine(printer.ReportPrintDirectory, printer.PrintOutFileName & ".pdf")
        If Not File.Exists(pdf) Then
            Console.Error.WriteLine("No PDF was written.")
            Return 1
        End If
        ' GetFullPath turns a relative data folder into an absolute path in the output.
        Console.WriteLine("PDF: " & Path.GetFullPath(pdf))
        Return 0
    End Function

End Module
