''' <summary>
''' The patients' master data.
''' </summary>
Public Class PatientMasterData

    Private ReadOnly _databaseFilePath As String
    Private ReadOnly _systemDatabaseFilePath As String

    Public Sub New(ByVal databaseFilePath As String, ByVal systemDatabaseFilePath As String)
        _databaseFilePath = databaseFilePath
        _systemDatabaseFilePath = systemDatabaseFilePath
    End Sub

    ''' <summary>
    ''' The patient's name and address; no row when the patient does not exist.
    ''' </summary>
    Public Function GetPatientStammdaten(ByVal patientID As Integer) As DataTable
        Return Data5eDatabase.Fill(_databaseFilePath, _systemDatabaseFilePath, New DataTable("Patienten"),
            "SELECT Geschlecht, Titel, Vorname, Name, TitelNach, AndereAdresse, Strasse, PLZ, Ort FROM Patienten WHERE PatientID = @patientID",
            False, New Mono.Data.Sqlite.SqliteParameter("@patientID", patientID))
    End Function

End Class
