Imports System.Drawing
Imports System.IO
Imports cynofenReportInterop
Imports Xunit
Imports zalmeno.Report

<Collection("Report")>
Public Class ReportTests

    ''' <summary>
    ''' Every path is pointed at the test folder so the print never falls back to the configured
    ''' defaults checked in the language test.
    ''' </summary>
    Private Shared Function NewComReport(ByVal folder As ReportFolder, ByVal patientID As Integer) As ComReport
        Dim report As New ComReport()
        report.ReportPath = folder.Reports
        report.ReportPrintDirectory = folder.Print
        report.ReportTempDirectory = folder.Temp
        report.DatabaseFilePath = folder.Database
        report.SystemDatabaseFilePath = folder.SystemDatabase
        report.PatientID = patientID
        Return report
    End Function

    ''' <summary>
    ''' Runs a print and returns the lines of the PDF it wrote; no message may appear.
    ''' </summary>
    Private Shared Function Printed(ByVal print As Action, ByVal pdfPath As String) As List(Of String)
        ' DialogAnswerer accepts any message so a failing print cannot block. The pause gives its
        ' 100 ms watcher time to record a message, and the Empty check turns any message into a
        ' failure.
        Using dialogs As New DialogAnswerer()
            print()
            Threading.Thread.Sleep(200)
            Assert.Empty(dialogs.Texts)
        End Using
        ' The path is passed as the failure message, so a failing assertion names the missing PDF.
        Assert.True(File.Exists(pdfPath), pdfPath)
        Return ReportFolder.PdfLines(pdfPath)
    End Function

    <Fact>
    Public Sub Handout_prints_the_priorities_with_their_charts_and_appends_the_energy_report()
        Dim folder As New ReportFolder(3)
        Dim lines = Printed(Sub() NewComReport(folder, 1).PrintReport(ComReport.LLReportPrintJob.BasicPatientHandout),
                            Path.Combine(folder.Print, "report5e.pdf"))
        ' The handout begins with the priority project and appends the energy project to the same
        ' PDF. There, KopfdatenAnzeigen is 0, whereas it is 1 when the energy report is printed
        ' alone.
        Assert.Equal("Project: priotest.lst", lines(0))
        Assert.Contains("Table ReportGTPrioritaeten (4 rows)", lines)
        Assert.Contains("4 | Priorität 4 | 100 | 4 | ASQ | " & Path.Combine(folder.Temp, "chart4.png"), lines)
        Assert.Contains("Report.Tempordner = " & folder.Temp, lines)
        Assert.Contains("Project: energiestatus.lst", lines)
        Assert.Contains("Energiestatus.KopfdatenAnzeigen = 0", lines)
        Assert.Contains("Table ReportTherapieverlauf (3 rows)", lines)

        ' 25 of 100 fill 108 of 430 pixels in the orange of class 1.
        Using chart As New Bitmap(Path.Combine(folder.Temp, "chart1.png"))
            Assert.Equal(New Size(430, 48), chart.Size)
            ' 108 filled columns occupy indices 0 to 107, so column 107 is the last coloured pixel
            ' and 108 the first grey one.
            Assert.Equal(Color.FromArgb(255, 127, 39).ToArgb, chart.GetPixel(107, 20).ToArgb)
            Assert.Equal(Color.FromArgb(195, 195, 195).ToArgb, chart.GetPixel(108, 20).ToArgb)
        End Using
        Using chart As New Bitmap(Path.Combine(folder.Temp, "chart4.png"))
            ' At a value of 100 the bar reaches the bottom-right pixel (429, 47), drawn in the
            ' colour asserted for priority 4.
            Assert.Equal(Color.FromArgb(118, 146, 60).ToArgb, chart.GetPixel(429, 47).ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub Handout_without_energy_rows_has_no_energy_pages()
        Dim folder As New ReportFolder(0)
        Dim lines = Printed(Sub() NewComReport(folder, 1).PrintReport(ComReport.LLReportPrintJob.BasicPatientHandout),
                            Path.Combine(folder.Print, "report5e.pdf"))
        Assert.Equal("Project: priotest.lst", lines(0))
        ' With no energy rows, the energy project is left out entirely rather than printed empty.
        Assert.DoesNotContain("Project: energiestatus.lst", lines)
    End Sub

    <Fact>
    Public Sub EnergyStateProgress_prints_the_newest_20_rows_oldest_first()
        Dim folder As New ReportFolder(25)
        ' ComReportLL is called directly with "energie" as the output name, which makes the print
        ' write energie.pdf instead of report5e.pdf.
        Dim report As New cynofen.ComReportLL()
        report.ReportPath = folder.Reports
        report.ReportPrintDirectory = folder.Print
        report.ReportTempDirectory = folder.Temp
        report.DatabaseFilePath = folder.Database
        report.SystemDatabaseFilePath = folder.SystemDatabase
        report.PatientID = 1
        Dim lines = Printed(Sub() report.PrintReport(cynofen.ComReportLL.LLReportPrintJob.EnergyStateProgress, "energie"),
                            Path.Combine(folder.Print, "energie.pdf"))
        Assert.Equal("Project: energiestatus.lst", lines(0))
        Assert.Contains("Energiestatus.KopfdatenAnzeigen = 1", lines)
        Assert.Contains("Energiestatus.AnzahlStatusdaten = 20", lines)
        Dim header As Integer = lines.IndexOf("Nr | Datum | Energiestatus | Therapie")
        ' With 25 rows only the newest 20 are printed, oldest first: row 6 follows the header and
        ' row 25 is the last line of the PDF.
        Assert.Equal("6 | 2026-01-07 | 6 | Sitzung 6", lines(header + 1))
        Assert.Equal("25 | 2026-01-26 | 25 | Sitzung 25", lines(header + 20))
        Assert.Equal(header + 21, lines.Count)
    End Sub

    <Fact>
    Public Sub Vectorinterpretation_prints_its_rows()
        Dim folder As New ReportFolder(0)
        Dim lines = Printed(Sub() NewComReport(folder, 1).PrintReport(ComReport.LLReportPrintJob.Vectorinterpretation),
                            Path.Combine(folder.Print, "report5e.pdf"))
        Assert.Equal("Project: vektorinterpretation.lst", lines(0))
        Assert.Contains("Table ReportVektorinterpretation (2 rows)", lines)
        ' The row prints its number, level, vector and interpretation separated by " | ".
        Assert.Contains("2 | 2 | B | erhöht", lines)
        Assert.Contains("Vektorinterpretation.Titel = Vektorinterpretation", lines)
    End Sub

    <Fact>
    Public Sub Address_practice_and_licence_lines_follow_the_patient_and_practice_data()
        Dim folder As New ReportFolder(0)
        Dim pdf As String = Path.Combine(folder.Print, "report5e.pdf")
        ' Prints the vector interpretation for the given patient and returns the PDF lines.
        Dim vectors = Function(patientID As Integer) Printed(Sub() NewComReport(folder, patientID).PrintReport(ComReport.LLReportPrintJob.Vectorinterpretation), pdf)

        Dim lines = vectors(1)
        ' The lower-case 'm' gives "Herrn". The name line joins the title, first name, last name
        ' and suffix, and the postal line follows it indented.
        Assert.Contains("Kopfdaten.PatientenStammdaten = Herrn", lines)
        Assert.Contains("    Dr. Hans Muster MSc", lines)
        Assert.Contains("    4020 Linz", lines)
        ' The CR LF in the practice name splits it into two indented lines, and the phone number
        ' follows.
        Assert.Contains("Kopfdaten.Ordination = Praxis Dr. Berger", lines)
        Assert.Contains("    Hauptstraße 1", lines)
        Assert.Contains("    +43 1 234567", lines)
        ' The licence footer ends with the practice's SN value after "#".
        Assert.Contains("Fusszeile.Lizenz = ZalmenoSpectrum 9.2 - #123", lines)

        ' Another patient's address stands under this patient's name.
        lines = vectors(2)
        ' The upper-case 'W' still gives "Frau", and the missing suffix leaves a trailing space
        ' after the name. The postal line comes from the address of patient 3.
        Assert.Contains("Kopfdaten.PatientenStammdaten = Frau", lines)
        Assert.Contains("    Anna Beispiel ", lines)
        Assert.Contains("    6020 Innsbruck", lines)
        Assert.DoesNotContain("    5020 Salzburg", lines)

        ' No gender counts as male; AndereAdresse 0 keeps the own address.
        lines = vectors(3)
        Assert.Contains("Kopfdaten.PatientenStammdaten = Herrn", lines)
        Assert.Contains("    6020 Innsbruck", lines)

        ' Setting DB to 240 removes the number from the licence line. DB 200 with a NULL SN ends
        ' the line in "??", and a NULL phone drops the phone line.
        folder.Execute("UPDATE Systeminfo SET DB = 240")
        Assert.Contains("Fusszeile.Lizenz = ZalmenoSpectrum - #123", vectors(1))
        folder.Execute("UPDATE Systeminfo SET DB = 200; UPDATE sys.Ordination SET SN = NULL, Telefon = NULL")
        lines = vectors(1)
        Assert.Contains("Fusszeile.Lizenz = ZalmenoSpectrum ??", lines)
        Assert.DoesNotContain("    +43 1 234567", lines)
    End Sub

    <Fact>
    Public Sub A_missing_template_or_folder_ends_in_its_message()
        Dim folder As New ReportFolder(0)
        ' The missing template and the missing temp folder each cause one message, and neither job
        ' writes report5e.pdf.
        File.Delete(Path.Combine(folder.Reports, "vektorinterpretation.lst"))
        Dim report As ComReport = NewComReport(folder, 1)
        Using dialogs As New DialogAnswerer()
            report.PrintReport(ComReport.LLReportPrintJob.Vectorinterpretation)
            ' The second job fails on the folder check and reports the generic folder message
            ' rather than naming a template.
            report.ReportTempDirectory = Path.Combine(folder.Root, "missing")
            report.PrintReport(ComReport.LLReportPrintJob.EnergyStateProgress)
            Threading.Thread.Sleep(300)
            Assert.Equal(2, dialogs.Texts.Count)
            Assert.Contains("vektorinterpretation.lst wurde nicht gefunden.", dialogs.Texts(0))
            Assert.Contains("Ein Berichtsordner (Vorlagen, Ausgabe oder temporäre Dateien) wurde nicht gefunden.", dialogs.Texts(1))
        End Using
        Assert.False(File.Exists(Path.Combine(folder.Print, "report5e.pdf")))
    End Sub

    <Fact>
    Public Sub ComReport_rejects_an_unknown_print_job_or_output_type()
        Dim report As New ComReport()
        ' Job 4 and output type 3 are both rejected with ArgumentException before any folder or
        ' database is touched.
        Assert.Throws(Of ArgumentException)(Sub() report.PrintReport(4))
        Assert.Throws(Of ArgumentException)(Sub() report.PrintReport(1, "", 3))
    End Sub

    <Fact>
    Public Sub Language_and_defaults_come_from_AppSettings_and_SetCulture()
        Dim report As New cynofen.ComReportLL()
        ' A new ComReportLL reports these defaults without any setup by the test. Both database
        ' paths end in a "Daten" folder.
        Assert.Equal("de", report.Language)
        Assert.Equal("Reports", report.ReportPath)
        Assert.EndsWith(Path.Combine("Daten", "daten5e.db"), report.DatabaseFilePath)
        Assert.EndsWith(Path.Combine("Daten", "system5e.db"), report.SystemDatabaseFilePath)
        Assert.Equal("report5e", report.PrintOutFileName)
        Assert.Equal("organschema.jpg", report.OrganschemaImage)

        Dim folder As New ReportFolder(0)
        Dim english As ComReport = NewComReport(folder, 2)
        ' SetCulture ignores case. In English, patient 2's 'W' becomes "Ms" and the subject line
        ' is translated.
        english.SetCulture("EN")
        Assert.Equal("en", english.Language)
        Dim lines = Printed(Sub() english.PrintReport(ComReport.LLReportPrintJob.Vectorinterpretation), Path.Combine(folder.Print, "report5e.pdf"))
        Assert.Contains("Kopfdaten.PatientenStammdaten = Ms", lines)
        Assert.Contains("Kopfdaten.Betreff = Your test results", lines)
        ' An unknown code falls back to German, as it does for the device classes.
        english.SetCulture("xx")
        Assert.Equal("de", english.Language)
    End Sub

    <Fact>
    Public Sub Design_binds_the_report_data_and_opens_the_designer()
        Dim folder As New ReportFolder(0)
        Dim report As New LLReport()
        report.ReportPath = folder.Reports
        report.ReportTempDirectory = folder.Temp
        report.DatabaseFilePath = folder.Database
        report.SystemDatabaseFilePath = folder.SystemDatabase
        report.PatientID = 1
        Using dialogs As New DialogAnswerer()
            ' design opens a designer window, which DialogAnswerer accepts. The recorded text
            ' shows the bound project, table and header data, and the chart files are still
            ' written to Temp.
            report.design(LLReport.LLReportType.PatientPriorityClasses)
            Assert.Equal(1, dialogs.Texts.Count)
            Assert.Contains("Project: priotest.lst", dialogs.Texts(0))
            Assert.Contains("Table ReportGTPrioritaeten (4 rows)", dialogs.Texts(0))
            Assert.Contains("Kopfdaten.PatientenStammdaten = Herrn", dialogs.Texts(0))
        End Using
        Assert.True(File.Exists(Path.Combine(folder.Temp, "chart2.png")))
    End Sub

End Class
