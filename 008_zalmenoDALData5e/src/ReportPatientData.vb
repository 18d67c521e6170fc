''' <summary>
''' The report tables that the host program fills for the patient before it prints.
''' </summary>
Public Class ReportPatientData

    Private ReadOnly _databaseFilePath As String
    Private ReadOnly _systemDatabaseFilePath As String

    Public Sub New(ByVal databaseFilePath As String, ByVal systemDatabaseFilePath As String)
        _databaseFilePath = databaseFilePath
        _systemDatabaseFilePath = systemDatabaseFilePath
    End Sub

    ''' <summary>
    ''' The newest maxItems rows of the therapy progress, oldest first.
    ''' </summary>
    Public Function GetEnergiestatus(ByVal maxItems As Integer) As DataSet
        Return Report("ReportTherapieverlauf",
            "SELECT Nr, Datum, Energiestatus, Therapie FROM " &
            "(SELECT Nr, Datum, Energiestatus, Therapie FROM ReportTherapieverlauf ORDER BY Datum DESC, Nr DESC LIMIT @maxItems) " &
            "ORDER BY Datum, Nr", False, New Mono.Data.Sqlite.SqliteParameter("@maxItems", maxItems))
    End Function

    ''' <summary>
    ''' One row a priority with its value (0-100), class and the path of its bar chart.
    ''' </summary>
    Public Function GetPrioritaetenKlassenDetails() As DataSet
        Return Report("ReportGTPrioritaeten",
            "SELECT r.Nr, r.Bezeichnung, r.Wert, r.PrioID, k.Klasse, r.Chart FROM ReportGTPrioritaeten r " &
            "LEFT JOIN sys.Prioritaetsklassen k ON k.PrioID = r.PrioID ORDER BY r.Nr", True)
    End Function

    Public Function GetVectorinterpretation() As DataSet
        Return Report("ReportVektorinterpretation",
            "SELECT Nr, Ebene, Vektor, Interpretation FROM ReportVektorinterpretation ORDER BY Nr", False)
    End Function

    Private Function Report(ByVal tableName As String, ByVal sql As String, ByVal attachSystemDatabase As Boolean, ByVal ParamArray parameters() As Mono.Data.Sqlite.SqliteParameter) As DataSet
        Dim data As New DataSet("Report")
        data.Tables.Add(Data5eDatabase.Fill(_databaseFilePath, _systemDatabaseFilePath, New DataTable(tableName), sql, attachSystemDatabase, parameters))
        Return data
    End Function

End Class
