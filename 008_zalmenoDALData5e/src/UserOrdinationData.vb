''' <summary>
''' The practice: its address lines, phone, licence number (SN) and the data database's version (DB).
''' </summary>
Public Class UserOrdinationData

    Private ReadOnly _databaseFilePath As String
    Private ReadOnly _systemDatabaseFilePath As String

    Public Sub New(ByVal databaseFilePath As String, ByVal systemDatabaseFilePath As String)
        _databaseFilePath = databaseFilePath
        _systemDatabaseFilePath = systemDatabaseFilePath
    End Sub

    ''' <summary>
    ''' Always one row; a value that is not stored is DBNull.
    ''' </summary>
    Public Function GetOrdinationsdaten() As DataTable
        Dim table As New DataTable("Ordinationsdaten")
        table.Columns.Add("Ordinationsdaten", GetType(String))
        table.Columns.Add("Telefon", GetType(String))
        table.Columns.Add("SN", GetType(Integer))
        table.Columns.Add("DB", GetType(Integer))
        Return Data5eDatabase.Fill(_databaseFilePath, _systemDatabaseFilePath, table,
            "SELECT (SELECT Ordinationsdaten FROM sys.Ordination LIMIT 1) AS Ordinationsdaten, " &
            "(SELECT Telefon FROM sys.Ordination LIMIT 1) AS Telefon, " &
            "(SELECT SN FROM sys.Ordination LIMIT 1) AS SN, " &
            "(SELECT DB FROM Systeminfo LIMIT 1) AS DB", True)
    End Function

End Class
