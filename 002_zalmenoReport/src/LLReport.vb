' Produces patient reports with the List & Label engine, either by opening its designer on a
' report template or by printing silently into preview files that are merged and converted to PDF.
' A caller sets the patient ID and any paths, then calls design or print. Both load a DataSet
' through the report data layer, bind it to the one shared engine instance and reset a flag. That
' flag lets the AutoDefineNewPage handler fill the header, footer and caption variables once per
' run. print chains createReportPreview for one or two report types, writing .ll files into the
' temp folder and one PDF into the print folder; the priority report needs its bar chart bitmaps
' drawn to disk before binding.
Option Explicit On
Imports Microsoft.VisualBasic
Imports combit.ListLabel16
Imports System.IO
Imports System.Drawing
Imports zalmeno.Application5e
Imports zalmeno.DAL.Data5e.OleDB

Public Class LLReport
    ''' <summary>
    ''' Base name, without extension, of the .ll preview file in the temp folder and of the PDF in
    ''' the print folder; PrintOutFileName can replace it.
    ''' </summary>
    Private Const OUTPUTFILE As String = "report5e"
    Private Const IMAGEFILEORGANE As String = "organschema.jpg"
    ''' <summary>
    ''' Passed to GetEnergiestatus as the number of items requested for the energy state chart, in
    ''' both design and createReportPreview.
    ''' </summary>
    Private Const ITEMS_ENERGYSTATECHART As Integer = 20
    ''' <summary>
    ''' WithEvents lets LL_AutoDefineNewPage attach through Handles. The same engine instance serves
    ''' every design and print call, so its data binding is reset at the start of each run.
    ''' </summary>
    Private WithEvents LL As New ListLabel()
    Private _cntEnergyStateDataRows As Integer    ' Anzahl der Datensätzes für das Energiestatus-Chart
    Private _updateReportVar As Boolean     ' Flag, ob die Report-Variablen aktualisiert werden müssen
    Private _ReportType As LLReportType     ' Name des Reports (und der Prozedur) sowie Dateiname des Reports
    Private _PrintJob As LLReportPrintJob   ' Welche Teile des Reports angezeigt/exportiert werden sollen
    Private _language As String             ' Sprache in der die Texte der LL-Elemente angezeigt/ausgegeben werden.
    Private _reportPrintDir As String       ' Pfad der Output-Files (muss laufend gefüllt werden)
    Private _reportTempDir As String        ' Pfad der temporären Dateien (.report.5e Daten, bitmap-files)
    Private _dbFilePath As String           ' Pfad zu der Datendatei
    Private _systemdbFilePath As String     ' Pfad zu der System-Datendatei
    Private _reportPath As String           ' Pfad zu den Report-Vorlagen (.lst files)
    Private currPatID As Integer            ' ID, des Patienten
    Private _printOutFileName As String     ' Dateiname des Druck-Files
    Private _organschemaImage As String     ' Dateiname des Organschema Grafik-Files

    ''' <summary>
    ''' Reads the database, report and language settings from AppSettings. The temp and print
    ''' folders get a trailing backslash, e.g. a report path "reports" gives "reports\temp\". The
    ''' property setters below do not add one, but every later file name is joined with CombinePath.
    ''' </summary>
    Public Sub New()
        Dim appSet As AppSettings = New AppSettings()

        _dbFilePath = FileIO.FileSystem.CombinePath(appSet.DatabasePath, appSet.DatabaseFileName)
        _systemdbFilePath = FileIO.FileSystem.CombinePath(appSet.DatabasePath, appSet.SystemdatabaseFileName)
        _reportPath = appSet.ReportPath
        _reportTempDir = FileIO.FileSystem.CombinePath(_reportPath, "temp")
        If Not _reportTempDir.EndsWith("\") Then _reportTempDir += "\"
        _reportPrintDir = FileIO.FileSystem.CombinePath(_reportPath, "print")
        If Not _reportPrintDir.EndsWith("\") Then _reportPrintDir += "\"

        ' Sets _language and the UI culture, so the My.Resources texts put into the report
        ' variables later come out in that language.
        SetCulture(appSet.Language)

        _printOutFileName = LLReport.OUTPUTFILE
        _organschemaImage = LLReport.IMAGEFILEORGANE
        LL.LicensingInfo = "YOUR_LICENSING_INFO"
        ' None for both fields means nothing has been designed or printed yet; _updateReportVar
        ' True makes the first page event fill the variables.
        _ReportType = LLReportType.None
        _PrintJob = LLReportPrintJob.None
        _updateReportVar = True
        _cntEnergyStateDataRows = 0
        appSet = Nothing
    End Sub

    ' Öffentliche Properties
    Public ReadOnly Property Language() As String
        Get
            Return (_language)
        End Get
    End Property

    ''' <summary>
    ''' Accepts de, en or nl in any case, e.g. "EN" becomes "en". Any other code falls back to the
    ''' two-letter name of the default culture from AppSettings. A Nothing argument throws at
    ''' ToLower. The chosen code also changes the application UI culture, which the resource lookups
    ''' in this class follow.
    ''' </summary>
    Public Sub SetCulture(ByVal isoCultureCode As String)
        Dim code As String = isoCultureCode.ToLower()

        If code = "de" Then
            _language = "de"
        ElseIf code = "en" Then
            _language = "en"
        ElseIf code = "nl" Then
            _language = "nl"
        Else
            Dim appSet As AppSettings = New AppSettings()
            _language = appSet.GetDefault5eCulture().TwoLetterISOLanguageName
            appSet = Nothing
        End If

        My.Application.ChangeUICulture(_language)

    End Sub

    ' Destination directory für den Report
    Public Property ReportPrintDirectory() As String
        Get
            Return (_reportPrintDir)
        End Get
        Set(ByVal value As String)
            _reportPrintDir = value
        End Set
    End Property

    ' Temp-directory für temporäre Report/Bitmap Files 
    Public Property ReportTempDirectory() As String
        Get
            Return (_reportTempDir)
        End Get
        Set(ByVal value As String)
            _reportTempDir = value
        End Set
    End Property

    ' Directory und Dateis der Report-Daten Filedatenbank
    Public Property DatabaseFilePath() As String
        Get
            Return (_dbFilePath)
        End Get
        Set(ByVal value As String)
            _dbFilePath = value
        End Set
    End Property

    ' Directory und Dateis der System-Datenbank
    Public Property SystemDatabaseFilePath() As String
        Get
            Return (_systemdbFilePath)
        End Get
        Set(ByVal value As String)
            _systemdbFilePath = value
        End Set
    End Property

    ' Directory und Dateis der Report-Vorlagen
    Public Property ReportPath() As String
        Get
            Return (_reportPath)
        End Get
        Set(ByVal value As String)
            _reportPath = value
        End Set
    End Property

    ' Patient ID des Reports
    Public Property PatientID() As Integer
        Get
            ' Read by LL_AutoDefineNewPage to load the patient master data, so it must be set
            ' before design or print.
            Return (currPatID)
        End Get
        Set(ByVal value As Integer)
            currPatID = value
        End Set
    End Property


    ' Dateiname des Output Files - Name (ohne Dateiextension)
    Public Property PrintOutFileName() As String
        Get
            Return (_printOutFileName)
        End Get
        Set(ByVal value As String)
            _printOutFileName = value
        End Set
    End Property

    ' Dateiname der Organschema Grafik
    Public Property OrganschemaImage() As String
        Get
            Return (_organschemaImage)
        End Get
        Set(ByVal value As String)
            _organschemaImage = value
        End Set
    End Property


    ' Öffentliche Enumerations
    Enum LLPrintOutputType
        PDF = 1
        Preview = 2
    End Enum

    ''' <summary>
    ''' Numbered 1 to 3 so that design can pick the template file with Choose.
    ''' </summary>
    Enum LLReportType     ' Definition der Reports
        None = -1
        PatientEnergyState = 1
        PatientPriorityClasses = 2
        PatientVectors = 3
    End Enum

    ''' <summary>
    ''' Stored by print in _PrintJob; the page handler switches on the energy state header data only
    ''' for EnergyStateProgress.
    ''' </summary>
    Enum LLReportPrintJob
        None = -1
        BasicPatientHandout = 1
        EnergyStateProgress = 2
        Vectorinterpretation = 3
    End Enum


    ' Private Methoden
    Private Sub LL_AutoDefineNewPage(ByVal sender As Object, ByVal e As AutoDefineNewPageEventArgs) Handles LL.AutoDefineNewPage
        If Not _updateReportVar Then Exit Sub

        _updateReportVar = False

        ' Report-Vorlagen und temporäre Daten Ordner als Variable setzen
        LL.Variables.Add("Report.Basisordner", _reportPath, LlFieldType.String)
        LL.Variables.Add("Report.Tempordner", _reportTempDir, LlFieldType.String)

        ' Both strings stay empty when the ordination table is Nothing or has no rows, so the
        ' template then gets an empty header block and an empty licence line.
        Dim ordinationString As String = ""
        Dim licenseString As String = ""

        Dim userordDat As UserOrdinationData = New UserOrdinationData(DatabaseFilePath, SystemDatabaseFilePath)
        Dim userordTable = userordDat.GetOrdinationsdaten()

        If Not userordTable Is Nothing Then
            If userordTable.Rows.Count > 0 Then
                Dim reader As DataTableReader = New DataTableReader(userordTable)
                reader.Read()
                If Not reader.IsDBNull(reader.GetOrdinal("Ordinationsdaten")) Then
                    ordinationString = reader.GetString(reader.GetOrdinal("Ordinationsdaten"))
                    If Not reader.IsDBNull(reader.GetOrdinal("Telefon")) Then
                        ordinationString += (ControlChars.CrLf + reader.GetString(reader.GetOrdinal("Telefon")))
                    End If
                    If ordinationString.Length > 0 Then
                        ' Only the first row is read. Lines separated by CrLf are rejoined with Cr
                        ' alone, each one followed by Cr: "A" CrLf "B" becomes "A" Cr "B" Cr.
                        Dim tokens() As String = Split(ordinationString, ControlChars.CrLf)
                        ordinationString = ""
                        For i As Integer = 0 To tokens.GetUpperBound(0)
                            ordinationString += (tokens(i) + ControlChars.Cr)
                        Next
                    End If
                End If
                ' SN is read before DB because the product name is put in front of it. SN 123 with
                ' DB 231 gives "ZalmenoSpectrum 9.2 - #123". If DB is null, only " - #123"
                ' remains.
                If Not reader.IsDBNull(reader.GetOrdinal("SN")) Then
                    ' Read with GetInt32, so the SN column must hold an Int32 value; any other
                    ' column type makes the call throw.
                    Dim ordinationIDInt As Integer = reader.GetInt32(reader.GetOrdinal("SN"))
                    licenseString = ordinationIDInt.ToString()
                    If licenseString.Length > 0 Then
                        licenseString = " - #" + licenseString
                    End If
                End If
                If Not reader.IsDBNull(reader.GetOrdinal("DB")) Then
                    Dim verInt As Integer = reader.GetInt32(reader.GetOrdinal("DB"))
                    licenseString = GetProductName(verInt) + licenseString
                End If
                reader.Close()
            End If

            userordTable.Dispose()
            userordDat = Nothing

        End If

        LL.Variables.Add("Kopfdaten.Ordination", ordinationString)
        LL.Variables.Add("Fusszeile.Lizenz", licenseString)

        ' Patientenstammdaten-Variablen
        Dim patString As String = ""
        Dim patAdrID As Integer
        Dim daPat As PatientMasterData = New PatientMasterData(DatabaseFilePath, SystemDatabaseFilePath)

        ' The first row of the patient record supplies the salutation and name and, unless
        ' redirected below, the address.
        Dim patDat As DataTable = daPat.GetPatientStammdaten(PatientID)

        If Not patDat Is Nothing Then
            If patDat.Rows.Count > 0 Then
                Dim reader As DataTableReader = New DataTableReader(patDat)
                Dim tmpStr As String
                reader.Read()
                ' A missing sex defaults to "M". Any value starting with m or M selects the men
                ' title; every other value selects the women title.
                If reader.IsDBNull(reader.GetOrdinal("Geschlecht")) Then
                    tmpStr = "M"
                Else
                    tmpStr = reader.GetString(reader.GetOrdinal("Geschlecht"))
                End If
                If (UCase(tmpStr)).StartsWith("M") Then
                    patString = My.Resources.ReportPatientTitleMen & ControlChars.Cr
                Else
                    patString = My.Resources.ReportPatientTitleWomen & ControlChars.Cr
                End If

                ' Title, first name and last name are each followed by a space when non-empty, and
                ' the post-name title follows without one. The line then ends with Cr: Titel "A",
                ' Vorname "B", Name "C" give "A B C " then Cr.
                If Not reader.IsDBNull(reader.GetOrdinal("Titel")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("Titel"))
                    If tmpStr.Length > 0 Then
                        patString += (tmpStr + " ")
                    End If
                End If

                If Not reader.IsDBNull(reader.GetOrdinal("Vorname")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("Vorname"))
                    If tmpStr.Length > 0 Then
                        patString += (tmpStr + " ")
                    End If
                End If

                If Not reader.IsDBNull(reader.GetOrdinal("Name")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("Name"))
                    If tmpStr.Length > 0 Then
                        patString += (tmpStr + " ")
                    End If
                End If

                If Not reader.IsDBNull(reader.GetOrdinal("TitelNach")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("TitelNach"))
                    If tmpStr.Length > 0 Then
                        patString += tmpStr
                    End If
                End If
                patString += ControlChars.Cr

                ' A non-zero AndereAdresse is the ID of another patient record, whose street,
                ' postcode and town replace the patient's own. If that record is Nothing or has no
                ' rows, the reader stays on the original row.
                If Not reader.IsDBNull(reader.GetOrdinal("AndereAdresse")) Then
                    patAdrID = CInt(reader.GetValue(reader.GetOrdinal("AndereAdresse")))
                    If patAdrID <> 0 Then
                        patDat = daPat.GetPatientStammdaten(patAdrID)

                        If Not patDat Is Nothing Then
                            If patDat.Rows.Count > 0 Then
                                reader.Close()
                                reader = New DataTableReader(patDat)
                                reader.Read()
                            End If
                        End If
                    End If
                End If

                ' The street gets a line of its own only when non-empty.
                If Not reader.IsDBNull(reader.GetOrdinal("Strasse")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("Strasse"))
                    If tmpStr.Length > 0 Then
                        patString += (tmpStr + ControlChars.Cr)
                    End If
                End If

                ' Postcode and town share one line, separated by a space; that line always ends
                ' with Cr, even when both are empty.
                If Not reader.IsDBNull(reader.GetOrdinal("PLZ")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("PLZ"))
                    If tmpStr.Length > 0 Then
                        patString += (tmpStr + " ")
                    End If
                End If

                If Not reader.IsDBNull(reader.GetOrdinal("Ort")) Then
                    tmpStr = reader.GetString(reader.GetOrdinal("Ort"))
                    If tmpStr.Length > 0 Then
                        patString += tmpStr
                    End If
                End If
                patString += ControlChars.Cr

                reader.Close()

            End If

            patDat.Dispose()
            daPat = Nothing

        End If

        LL.Variables.Add("Kopfdaten.PatientenStammdaten", patString, LlFieldType.String)
        LL.Variables.Add("Kopfdaten.Betreff", My.Resources.ReportPatientHandoutTitle, LlFieldType.String)

        ' _PrintJob is set only by print, so during design this flag follows the print job that
        ' last ran on this instance, or None on a fresh one.
        If _PrintJob = LLReportPrintJob.EnergyStateProgress Then
            LL.Variables.Add("Energiestatus.KopfdatenAnzeigen", "1")
        Else
            LL.Variables.Add("Energiestatus.KopfdatenAnzeigen", "0")
        End If
        ' The row count is stored by design and createReportPreview before LL.Design or LL.Print
        ' starts, because this handler runs inside those calls and reads it.
        LL.Variables.Add("Energiestatus.AnzahlStatusdaten", _cntEnergyStateDataRows)
        LL.Variables.Add("Energiestatus.Titel", My.Resources.ReportEnergiestatusCaption)
        LL.Variables.Add("Priotest.Titel", My.Resources.ReportPriotestCaption)
        LL.Variables.Add("Vektorinterpretation.Titel", My.Resources.ReportVectorsCaption)
        LL.Variables.Add("Vektorinterpretation.TitelChartA", My.Resources.ReportVectorsTitleChartA)
        LL.Variables.Add("Vektorinterpretation.TitelChartB", My.Resources.ReportVectorsTitleChartB)
        LL.Variables.Add("Vektorinterpretation.TitelChartC", My.Resources.ReportVectorsTitleChartC)
        LL.Variables.Add("Vektorinterpretation.TitelGV", My.Resources.ReportVectorsTitleGV)
        LL.Variables.Add("Organschema.Titel", My.Resources.ReportAnatomy3DCaption)
        ' The organ schema image is looked up in the temp folder. If the file is absent, the
        ' template receives an empty string instead of a path to a missing file.
        Dim imgPath As String = FileIO.FileSystem.CombinePath(ReportTempDirectory, OrganschemaImage)

        If Not FileIO.FileSystem.FileExists(imgPath) Then imgPath = ""

        LL.Variables.Add("Organschema.Grafik", imgPath)

        LL.Variables.Add("Fusszeile.Druck", My.Resources.ReportFooterCreatedOnText)
        LL.Variables.Add("Fusszeile.SeiteInfo1", My.Resources.ReportFooterPageInfoText1)
        LL.Variables.Add("Fusszeile.SeiteInfo2", My.Resources.ReportFooterPageInfoText2)

    End Sub

    ''' <summary>
    ''' Returns True when the file was absent or has been removed. Returns False when it still
    ''' exists after Delete. Delete errors propagate to the caller, and print turns a False into
    ''' UnauthorizedAccessException.
    ''' </summary>
    Private Function DeleteReportTempFile(ByVal fileName As String) As Boolean
        Dim fullName As String = FileIO.FileSystem.CombinePath(_reportTempDir, fileName)

        Try
            If (File.Exists(fullName)) Then
                File.Delete(fullName)
                If (Not File.Exists(fullName)) Then DeleteReportTempFile = True
            Else
                DeleteReportTempFile = True
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Works in two passes over the rows. The first pass deletes every existing bitmap named in the
    ''' Chart column. The second pass draws a fresh bar for each row whose file is now absent, so
    ''' when two rows name the same path, only the first of them is drawn. Returns False only when
    ''' the table is Nothing; the callers then skip binding and printing.
    ''' </summary>
    Private Function CreatePrioClassChartBitmaps(ByVal priodata As DataTable) As Boolean
        CreatePrioClassChartBitmaps = False

        Dim chartPath As String
        Dim reader As DataTableReader
        Dim reportValue, prioTypeID As Integer
        Dim chartColor, chartBGColor As Color
        Dim chartColumnOrdinal As Integer

        Try
            If Not (priodata Is Nothing) Then
                reader = New DataTableReader(priodata)

                If reader.HasRows() Then
                    While reader.Read()
                        If Not reader.IsDBNull(reader.GetOrdinal("Chart")) Then
                            chartPath = reader.GetString(reader.GetOrdinal("Chart"))
                            ' Deleting in a separate first pass keeps old bitmaps from blocking
                            ' the File.Exists test in the drawing pass.
                            If File.Exists(chartPath) Then File.Delete(chartPath)
                        End If
                    End While
                End If
                reader.Close()

                reader = New DataTableReader(priodata)
                If reader.HasRows Then
                    ' All bars share this grey background and the 430 by 48 pixel size; only the
                    ' bar colour depends on PrioID.
                    chartBGColor = Color.FromArgb(195, 195, 195)
                    chartColumnOrdinal = reader.GetOrdinal("Chart")
                    While reader.Read()
                        If Not reader.IsDBNull(reader.GetOrdinal("Chart")) Then
                            chartPath = reader.GetString(reader.GetOrdinal("Chart"))
                            If Not File.Exists(chartPath) Then
                                If Not reader.IsDBNull(reader.GetOrdinal("Wert")) Then
                                    reportValue = CInt(reader.GetValue(reader.GetOrdinal("Wert")))
                                End If
                                ' Farbe des Reports anhand der Prio-Klasse wählen
                                If Not reader.IsDBNull(reader.GetOrdinal("PrioID")) Then
                                    prioTypeID = CInt(reader.GetValue(reader.GetOrdinal("PrioID")))
                                End If

                                ' PrioID 1 to 4 pick orange, blue, violet and green, as the case
                                ' comments name them; any other value gets grey.
                                Select Case prioTypeID
                                    Case 1       ' EFA - orange
                                        chartColor = Color.FromArgb(255, 127, 39)
                                        DrawChartBar(reportValue, 430, 48, chartColor, chartBGColor, chartPath)
                                    Case 2   ' EFA+B - blau
                                        chartColor = Color.FromArgb(0, 83, 166)
                                        DrawChartBar(reportValue, 430, 48, chartColor, chartBGColor, chartPath)
                                    Case 3       ' LYMP - violett
                                        chartColor = Color.FromArgb(163, 73, 164)
                                        DrawChartBar(reportValue, 430, 48, chartColor, chartBGColor, chartPath)
                                    Case 4       ' ASQ - grün
                                        chartColor = Color.FromArgb(118, 146, 60)
                                        DrawChartBar(reportValue, 430, 48, chartColor, chartBGColor, chartPath)
                                    Case Else      ' undefined - grau
                                        chartColor = Color.FromArgb(127, 127, 127)
                                        DrawChartBar(reportValue, 430, 48, chartColor, chartBGColor, chartPath)
                                End Select
                            End If

                        End If
                    End While
                End If
                reader.Close()
                ' True also for a table without rows, in which case no bitmap is drawn and the
                ' report is still bound.
                CreatePrioClassChartBitmaps = True
            End If

        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Fills a w by h bitmap pixel by pixel. Columns left of barValue percent of the width take the
    ''' bar colour and the rest take the background. The result is saved as PNG at bmpFilePath,
    ''' replacing any file there.
    ''' </summary>
    Private Sub DrawChartBar(ByVal barValue As Integer, ByVal w As Integer, ByVal h As Integer, ByVal barColor As Color, ByVal barBGColor As Color, ByVal bmpFilePath As String)
        Dim barPixel As Integer
        Dim bmp As Bitmap
        Dim i, j As Integer

        Try
            If System.IO.File.Exists(bmpFilePath) Then System.IO.File.Delete(bmpFilePath)

            ' With w 430 and value 50 this gives 215 pixels; value 33 gives 141.9, which rounds to
            ' 142. Values of 100 or more fill the whole bar, and values of 0 or less leave it
            ' empty.
            barPixel = CInt(w / 100 * barValue) 'Wert in Pixel umrechnen
            bmp = New Bitmap(w, h)
            For i = 0 To w - 1
                For j = 0 To h - 1
                    If i < barPixel Then 'Balken, Vordergrund
                        bmp.SetPixel(i, j, barColor)
                    Else 'Hintergrund
                        bmp.SetPixel(i, j, barBGColor)
                    End If
                Next j
            Next i
            bmp.Save(bmpFilePath, System.Drawing.Imaging.ImageFormat.Png)
            bmp.Dispose()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Versions below 229 get the name followed by "??". Versions 229 to 234 each map to one
    ''' release label. Anything above 234 gets the bare name with no release number.
    ''' </summary>
    Private Function GetProductName(ByVal databaseVersion As Integer) As String
        Select Case databaseVersion
            Case Is < 229
                Return ("ZalmenoSpectrum ??")
            Case 229 : Return ("ZalmenoSpectrum 9.0")
            Case 230 : Return ("ZalmenoSpectrum 9.1")
            Case 231 : Return ("ZalmenoSpectrum 9.2")
            Case 232 : Return ("ZalmenoSpectrum 9.3")
            Case 233 : Return ("ZalmenoSpectrum 10.0")
            Case 234 : Return ("ZalmenoSpectrum 11.0")
            Case Else
                Return ("ZalmenoSpectrum")
        End Select
    End Function

    ''' <summary>
    ''' Uses Or, so all three directory checks run. Any missing folder throws
    ''' DirectoryNotFoundException with the resource message; otherwise the result is True.
    ''' </summary>
    Private Function ValidateReportDirectorys() As Boolean
        Try
            If Not FileIO.FileSystem.DirectoryExists(ReportPath) Or _
                Not FileIO.FileSystem.DirectoryExists(ReportPrintDirectory) Or _
                Not FileIO.FileSystem.DirectoryExists(ReportTempDirectory) Then
                Throw New DirectoryNotFoundException(My.Resources.MessageLLReportDirNotFoundException)
            Else
                Return True
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ' Öffentliche Methoden
    ' design() öffnet den Designer für die Report-Vorlage des angegebenen Reports
    Public Sub design(ByVal reportType As LLReportType)
        _ReportType = reportType

        Try
            _updateReportVar = True
            LL.SetDataBinding(Nothing, "")
            LL.AutoProjectType = LlProject.List Or LlProject.FileAlsoNew
            LL.AutoDesignerPreview = True
            ' The template of the report type (values 1 to 3); None leaves the template folder.
            LL.AutoProjectFile = FileIO.FileSystem.CombinePath(_reportPath, Choose(reportType, "energiestatus.lst", "priotest.lst", "vektorinterpretation.lst"))

            Select Case reportType
                Case LLReportType.PatientEnergyState        ' Energiestatus Fortschrittsdiagramm
                    Dim daPat As ReportPatientData = New ReportPatientData(DatabaseFilePath, SystemDatabaseFilePath)

                    ' For the energy state template, the designer opens only when the DataSet has
                    ' a ReportTherapieverlauf table; the table's row count is stored first for the
                    ' page handler.
                    Dim energiestatusDat As DataSet = daPat.GetEnergiestatus(ITEMS_ENERGYSTATECHART)

                    If Not energiestatusDat Is Nothing Then
                        If Not energiestatusDat.Tables("ReportTherapieverlauf") Is Nothing Then
                            _cntEnergyStateDataRows = energiestatusDat.Tables("ReportTherapieverlauf").Rows.Count
                            LL.SetDataBinding(energiestatusDat, "")
                            LL.Design()
                            energiestatusDat.Dispose()
                        End If

                        daPat = Nothing
                        energiestatusDat = Nothing
                    End If

                Case LLReportType.PatientPriorityClasses        ' Prioritätentest
                    Dim daPat As ReportPatientData = New ReportPatientData(DatabaseFilePath, SystemDatabaseFilePath)

                    Dim priotestDat As DataSet = daPat.GetPrioritaetenKlassenDetails()

                    If Not priotestDat Is Nothing Then
                        ' The Chart column holds bitmap file paths, so the bitmaps are drawn to
                        ' disk before the designer is opened on the priority template.
                        If (CreatePrioClassChartBitmaps(priotestDat.Tables("ReportGTPrioritaeten"))) Then
                            LL.SetDataBinding(priotestDat, "")
                            LL.Design()
                        End If
                        priotestDat.Dispose()
                    End If

                    priotestDat = Nothing
                    daPat = Nothing

                Case LLReportType.PatientVectors            ' Vektorinterpretation
                    Dim daPat As ReportPatientData = New ReportPatientData(DatabaseFilePath, SystemDatabaseFilePath)

                    Dim vectorDat As DataSet = daPat.GetVectorinterpretation()

                    If Not vectorDat Is Nothing Then
                        LL.SetDataBinding(vectorDat, "")
                        LL.Design()
                        vectorDat.Dispose()
                    End If

                    vectorDat = Nothing
                    daPat = Nothing
            End Select

        Catch ex As Exception
            ' A ListLabelException is reported as information with the engine text; any other
            ' exception is reported as a warning with the report creation text.
            If TypeOf (ex) Is combit.ListLabel16.ListLabelException Then
                MsgBox(My.Resources.MessageTypeInfoText & ": " & ex.Message & ControlChars.CrLf & ex.Source.ToString() & _
                 ControlChars.CrLf & My.Resources.MessageLLException, MsgBoxStyle.Information, My.Resources.MessageTitleText)
            Else
                MsgBox(My.Resources.MessageTypeExceptionText & ": " & ex.Message & ControlChars.CrLf & _
                    ex.Source.ToString() & ControlChars.CrLf & My.Resources.MessageReportCreationException, _
                    MsgBoxStyle.Exclamation, My.Resources.MessageTitleText)
            End If
        End Try
    End Sub

    ' Print() erstellt via createReportPreview() einen PDF Report
    Public Sub print(ByVal printJob As LLReportPrintJob, ByVal outputType As LLPrintOutputType)
        _PrintJob = printJob    ' Welche der Subreports ausgegeben werden sollen
        Dim pdfReportPath As String

        Try
            ' Sicherstellen, dass die Reportdateien verfügbar sind (Reportpaths)
            If Not ValidateReportDirectorys() Then Exit Sub

            Select Case printJob
                Case LLReportPrintJob.BasicPatientHandout       ' Patientendossier
                    ' Both temp preview names must be free. A file that cannot be removed raises
                    ' UnauthorizedAccessException, which the catch below reports in its final
                    ' branch.
                    If (Not DeleteReportTempFile(_printOutFileName & ".ll") Or _
                            Not DeleteReportTempFile("temp1.ll")) Then
                        Throw New System.UnauthorizedAccessException
                    End If

                    pdfReportPath = FileIO.FileSystem.CombinePath(_reportPrintDir, _printOutFileName & ".pdf")
                    If System.IO.File.Exists(pdfReportPath) Then File.Delete(pdfReportPath)

                    ' Hier sind zwei Berichte zu erstellen : PrioTest und Energiestatus (nur wenn Daten vorhanden sind)
                    If (createReportPreview(LLReportType.PatientPriorityClasses, _printOutFileName)) Then
                        ' Erster Report ok, nun ist der zweite zu erstellen und an den ersten anzuhängen

                        Dim prioClassesFile As PreviewFile
                        Dim energyStateFile As PreviewFile

                        If File.Exists(FileIO.FileSystem.CombinePath(_reportTempDir, _printOutFileName & ".ll")) Then
                            ' The preview file is opened by its path without the .ll extension,
                            ' which is the same base name passed to createReportPreview.
                            prioClassesFile = New PreviewFile(FileIO.FileSystem.CombinePath(_reportTempDir, _printOutFileName), False)
                            ' Using closes the preview files also when Append or ConvertTo throws.
                            Using prioClassesFile
                                If (createReportPreview(LLReportType.PatientEnergyState, "temp1")) Then
                                    ' append-file nur als pdf erzeugen wenn es effektiv Daten gibt
                                    If _cntEnergyStateDataRows > 0 Then
                                        If File.Exists(FileIO.FileSystem.CombinePath(_reportTempDir, "temp1.ll")) Then
                                            energyStateFile = New PreviewFile(FileIO.FileSystem.CombinePath(_reportTempDir, "temp1"), True)
                                            Using energyStateFile
                                                prioClassesFile.Append(energyStateFile)
                                            End Using
                                        End If
                                    End If
                                End If
                                prioClassesFile.ConvertTo(pdfReportPath)
                            End Using
                        End If
                    End If

                Case LLReportPrintJob.EnergyStateProgress       ' Energiestatus Verlauf
                    ' The single-report jobs use only the PrintOutFileName preview, so only that
                    ' temp file must be free.
                    If (Not DeleteReportTempFile(_printOutFileName & ".ll")) Then
                        Throw New System.UnauthorizedAccessException
                    End If

                    pdfReportPath = FileIO.FileSystem.CombinePath(_reportPrintDir, _printOutFileName & ".pdf")
                    If System.IO.File.Exists(pdfReportPath) Then File.Delete(pdfReportPath)

                    If (createReportPreview(LLReportType.PatientEnergyState, _printOutFileName)) Then
                        If File.Exists(FileIO.FileSystem.CombinePath(_reportTempDir, _printOutFileName & ".ll")) Then
                            Dim llPf As PreviewFile
                            llPf = New PreviewFile(FileIO.FileSystem.CombinePath(_reportTempDir, _printOutFileName))
                            Using llPf
                                llPf.ConvertTo(pdfReportPath)
                            End Using
                        End If
                    End If

                Case LLReportPrintJob.Vectorinterpretation      ' Vektoren Interpretation
                    If (Not DeleteReportTempFile(_printOutFileName & ".ll")) Then
                        Throw New System.UnauthorizedAccessException
                    End If

                    pdfReportPath = FileIO.FileSystem.CombinePath(_reportPrintDir, _printOutFileName & ".pdf")
                    If File.Exists(pdfReportPath) Then File.Delete(pdfReportPath)

                    If (createReportPreview(LLReportType.PatientVectors, _printOutFileName)) Then
                        If File.Exists(FileIO.FileSystem.CombinePath(_reportTempDir, _printOutFileName & ".ll")) Then
                            Dim llPf As PreviewFile
                            llPf = New PreviewFile(FileIO.FileSystem.CombinePath(_reportTempDir, _printOutFileName))
                            Using llPf
                                llPf.ConvertTo(pdfReportPath)
                            End Using
                        End If
                    End If

                ' None or any other value produces no report; only the previous PDF is removed.
                Case Else
                    pdfReportPath = FileIO.FileSystem.CombinePath(_reportPrintDir, _printOutFileName & ".pdf")
                    If System.IO.File.Exists(pdfReportPath) Then File.Delete(pdfReportPath)
            End Select

        Catch ex As Exception
            ' FileNotFoundException and DirectoryNotFoundException derive from IOException, so
            ' they are tested before the IOException branch to get their own message.
            If TypeOf (ex) Is combit.ListLabel16.ListLabelException Then
                MsgBox(My.Resources.MessageTypeInfoText & ": " & ex.Message & ControlChars.CrLf & ex.Source.ToString() & _
                 ControlChars.CrLf & My.Resources.MessageLLException, MsgBoxStyle.Information, My.Resources.MessageTitleText)
            ElseIf (TypeOf (ex) Is FileNotFoundException) Or TypeOf (ex) Is DirectoryNotFoundException Then
                ' Ordner nicht gefunden, keine Berichte gespeichert
                MsgBox(My.Resources.MessageTypeErrorText & ": " & ex.Message, MsgBoxStyle.Exclamation, My.Resources.MessageTitleText)
            ElseIf TypeOf (ex) Is System.IO.IOException Then
                MsgBox(My.Resources.MessageTypeExceptionText & ": " & ex.Message & ControlChars.CrLf & _
                    My.Resources.MessageReportCreationException, MsgBoxStyle.Exclamation, My.Resources.MessageTitleText)
            Else
                MsgBox(My.Resources.MessageTypeExceptionText & ": " & ex.Message & ControlChars.CrLf & _
                    ex.Source.ToString(), MsgBoxStyle.Exclamation, My.Resources.MessageTitleText)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Prints reportType silently into previewFileName.ll in the temp folder. It returns True only
    ''' when data was bound and Print ran. A missing .lst template throws FileNotFoundException.
    ''' Only ListLabelException is caught, and it is rethrown; all other exceptions pass to the
    ''' caller unchanged.
    ''' </summary>
    Private Function createReportPreview(ByVal reportType As LLReportType, Optional ByVal previewFileName As String = "") As Boolean
        createReportPreview = False

        _ReportType = reportType

        Try
            LL.SetDataBinding(Nothing, "")
            _updateReportVar = True
            ' With the default empty name, the file is just ".ll" inside the temp folder.
            Dim patFileName As String = FileIO.FileSystem.CombinePath(_reportTempDir, previewFileName & ".ll")  ' Temporaere Patientendaten

            Select Case reportType
                Case LLReportType.PatientEnergyState        ' Energiestatus Fortschrittsdiagramm
                    Dim energiestatusProjectFile As String = FileIO.FileSystem.CombinePath(_reportPath, "energiestatus.lst")
                    If (Not FileIO.FileSystem.FileExists(energiestatusProjectFile)) Then
                        Throw New FileNotFoundException(energiestatusProjectFile & " " & My.Resources.MessageLLReportFileNotFoundException)
                    End If
                    Dim daPat As ReportPatientData = New ReportPatientData(DatabaseFilePath, SystemDatabaseFilePath)

                    Dim energiestatusDat As DataSet = daPat.GetEnergiestatus(ITEMS_ENERGYSTATECHART)

                    If Not energiestatusDat Is Nothing Then
                        ' Reportdaten liegen vor
                        If Not energiestatusDat.Tables("ReportTherapieverlauf") Is Nothing Then
                            ' The count is stored before Print, because the page handler reads it
                            ' during the print.
                            _cntEnergyStateDataRows = energiestatusDat.Tables("ReportTherapieverlauf").Rows.Count
                            LL.SetDataBinding(energiestatusDat)
                            ' Clearing the export options drops any settings left on the shared
                            ' engine by an earlier run.
                            LL.ExportOptions.Clear()
                            ' Makes the silent print write its preview to patFileName, which print
                            ' then opens as a PreviewFile.
                            LL.Core.LlSetOptionString(LlOptionString.PreviewPredefinedFileName, patFileName)
                            LL.Print(LlProject.List, energiestatusProjectFile, False, LlPrintMode.OutputSilent, LlBoxType.NoBox, "", False)
                            createReportPreview = True
                            energiestatusDat.Dispose()
                        End If

                        daPat = Nothing
                        energiestatusDat = Nothing
                    End If

                Case LLReportType.PatientPriorityClasses        ' Prioritätentest
                    Dim priotestProjectFile As String = FileIO.FileSystem.CombinePath(_reportPath, "priotest.lst")
                    If (Not FileIO.FileSystem.FileExists(priotestProjectFile)) Then
                        Throw New FileNotFoundException(priotestProjectFile & " " & My.Resources.MessageLLReportFileNotFoundException)
                    End If

                    ' Daten auslesen
                    Dim daPat As ReportPatientData = New ReportPatientData(DatabaseFilePath, SystemDatabaseFilePath)

                    Dim priotestDat As DataSet = daPat.GetPrioritaetenKlassenDetails()

                    If Not priotestDat Is Nothing Then
                        ' As in design, a False from the chart step skips printing and leaves the
                        ' result False.
                        If (CreatePrioClassChartBitmaps(priotestDat.Tables("ReportGTPrioritaeten"))) Then
                            LL.SetDataBinding(priotestDat)
                            LL.ExportOptions.Clear()
                            LL.Core.LlSetOptionString(LlOptionString.PreviewPredefinedFileName, patFileName)
                            LL.Print(LlProject.List, priotestProjectFile, False, LlPrintMode.OutputSilent, LlBoxType.NoBox, "", False)
                            createReportPreview = True
                        End If
                        priotestDat.Dispose()
                    End If

                    priotestDat = Nothing
                    daPat = Nothing

                Case LLReportType.PatientVectors            ' Vektorinterpretation
                    Dim vectorProjectFile As String = FileIO.FileSystem.CombinePath(_reportPath, "vektorinterpretation.lst")
                    If (Not FileIO.FileSystem.FileExists(vectorProjectFile)) Then
                        Throw New FileNotFoundException(vectorProjectFile & " " & My.Resources.MessageLLReportFileNotFoundException)
                    End If

                    ' Daten auslesen
                    Dim daPat As ReportPatientData = New ReportPatientData(DatabaseFilePath, SystemDatabaseFilePath)

                    Dim vectorDat As DataSet = daPat.GetVectorinterpretation()

                    ' The vector report has no table check: any DataSet that is not Nothing is
                    ' printed.
                    If Not vectorDat Is Nothing Then
                        LL.SetDataBinding(vectorDat)
                        LL.ExportOptions.Clear()
                        LL.Core.LlSetOptionString(LlOptionString.PreviewPredefinedFileName, patFileName)
                        LL.Print(LlProject.List, vectorProjectFile, False, LlPrintMode.OutputSilent, LlBoxType.NoBox, "", False)
                        createReportPreview = True
                        vectorDat.Dispose()
                    End If

                    vectorDat = Nothing
                    daPat = Nothing
            End Select

        Catch ex As ListLabelException
            Throw

        End Try
    End Function

End Class
