Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' A report folder (templates, print, temp) and the two databases made from the shipped schema,
''' with a practice, three patients and rows for every report table.
''' </summary>
Friend NotInheritable Class ReportFolder

    ''' <summary>
    ''' Each instance gets its own folder under the temp path, so tests that change the databases
    ''' never see each other's rows.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "reports-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Reports As String = Path.Combine(Root, "Reports")
    Public ReadOnly Print As String = Path.Combine(Root, "Reports", "print")
    Public ReadOnly Temp As String = Path.Combine(Root, "Reports", "temp")
    Public ReadOnly Database As String = Path.Combine(Root, "daten5e.db")
    Public ReadOnly SystemDatabase As String = Path.Combine(Root, "system5e.db")

    Public Sub New(ByVal energyRows As Integer)
        ' CreateDirectory also creates the missing parents, so these two calls create Root and
        ' Reports as well.
        Directory.CreateDirectory(Print)
        Directory.CreateDirectory(Temp)
        ' The templates and schema.sql are read from the folder that holds the test assembly.
        Dim bin As String = Path.GetDirectoryName(GetType(ReportFolder).Assembly.Location)
        For Each template As String In Directory.GetFiles(Path.Combine(bin, "Reports"), "*.lst")
            File.Copy(template, Path.Combine(Reports, Path.GetFileName(template)))
        Next
        ' Execute attaches the system database as sys, so statements that name sys. reach
        ' system5e.db while everything else goes into the patient database.
        Execute(File.ReadAllText(Path.Combine(bin, "schema.sql")))
        ' The practice name has a CR LF built with char(13, 10), which the report header later
        ' shows as two indented lines.
        Execute("INSERT INTO sys.Ordination VALUES ('Praxis Dr. Berger' || char(13, 10) || 'Hauptstraße 1', '+43 1 234567', 123);" &
                "INSERT INTO Systeminfo VALUES (231);" &
                "INSERT INTO Patienten VALUES (1, 'm', 'Dr.', 'Hans', 'Muster', 'MSc', NULL, 'Gartenweg 5', '4020', 'Linz');" &
                "INSERT INTO Patienten VALUES (2, 'W', NULL, 'Anna', 'Beispiel', NULL, 3, 'Altweg 1', '5020', 'Salzburg');" &
                "INSERT INTO Patienten VALUES (3, NULL, NULL, 'Karl', 'Beispiel', NULL, 0, 'Elternstraße 9', '6020', 'Innsbruck');" &
                "INSERT INTO ReportVektorinterpretation (Ebene, Vektor, Interpretation) VALUES ('1', 'A', 'ausgeglichen'), ('2', 'B', 'erhöht');")
        ' Each priority row gets value i * 25, so 25 through 100. The chart paths point into Temp,
        ' where the report writes the PNG files.
        For i As Integer = 1 To 4
            Execute("INSERT INTO ReportGTPrioritaeten (Bezeichnung, Wert, PrioID, Chart) VALUES (@name, @value, @prio, @chart)",
                    "Priorität " & i, i * 25, i, Path.Combine(Temp, "chart" & i & ".png"))
        Next
        ' Row i gets the date i days after the start date and energy value i, so with 25 rows the
        ' newest 20 are rows 6 to 25.
        For i As Integer = 1 To energyRows
            Execute("INSERT INTO ReportTherapieverlauf (Datum, Energiestatus, Therapie) VALUES (@date, @value, @therapy)",
                    New DateTime(2026, 1, 1).AddDays(i).ToString("yyyy-MM-dd"), i, "Sitzung " & i)
        Next
    End Sub

    ''' <summary>
    ''' A new connection is opened for each call and the system database is attached each time,
    ''' because an SQLite attachment lasts only as long as its connection.
    ''' </summary>
    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & Database)
            connection.Open()
            Using attach As New SqliteCommand("ATTACH DATABASE @path AS sys", connection)
                attach.Parameters.AddWithValue("@path", SystemDatabase)
                attach.ExecuteNonQuery()
            End Using
            Using command As New SqliteCommand(sql, connection)
                ' Parameter names are taken in order of first appearance, with repeats removed,
                ' and values are matched to them by position. For example, "@name, @value, @prio,
                ' @chart" takes four values in that order.
                Dim names = Regex.Matches(sql, "@\w+").Cast(Of Match).Select(Function(m) m.Value).Distinct().ToArray()
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue(names(i), values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The text lines of a PDF that the report engine stand-in wrote.
    ''' </summary>
    Public Shared Function PdfLines(ByVal pdfPath As String) As List(Of String)
        ' ISO-8859-1 maps every byte to exactly one character, so the binary PDF reads as text
        ' without decoding errors.
        Dim content As String = Text.Encoding.GetEncoding("iso-8859-1").GetString(File.ReadAllBytes(pdfPath))
        ' Only whole lines of the form "(text) Tj T*" are kept. Each backslash escape is replaced
        ' by the escaped character, so "\(" becomes "(".
        Return Regex.Matches(content, "^\((.*)\) Tj T\*$", RegexOptions.Multiline).Cast(Of Match) _
            .Select(Function(m) Regex.Replace(m.Groups(1).Value, "\\(.)", "$1")).ToList()
    End Function
End Class
