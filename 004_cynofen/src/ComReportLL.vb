' Exposes a report printer to COM clients by handing every property and call to one LLReport
' instance created in the constructor. Callers first set the database paths, directories, report
' path, patient ID, culture and output options, which are stored on that engine. PrintReport then
' triggers printing with those settings. The class keeps no print state of its own.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports zalmeno.Report
<ComClass()>
Public Class ComReportLL

    ''' <summary>
    ''' The one engine that every public member reads from or writes to. Each ComReportLL instance
    ''' creates and holds its own.
    ''' </summary>
    Private _qreport As zalmeno.Report.LLReport

    Private currPatID As Integer

    Public Sub New()
        _qreport = New zalmeno.Report.LLReport
    End Sub

#Region "Public Report Print Enumerations"

    ''' <summary>
    ''' PrintReport takes plain Integers, so COM callers pass these values as numbers and nothing
    ''' checks them against the enum.
    ''' </summary>
    Public Enum LLReportPrintJob
        None = -1
        BasicPatientHandout = 1
        EnergyStateProgress = 2
        Vectorinterpretation = 3
    End Enum

    Public Enum LLPrintOutputType
        PDF = 1
        Preview = 2
    End Enum

#End Region

#Region "public Methods"

    ''' <summary>
    ''' An empty outputFile leaves the engine's current PrintOutFileName unchanged. A name set
    ''' earlier through that property is then still used. When outputType is omitted it defaults to
    ''' PDF, which is 1.
    ''' </summary>
    Public Sub PrintReport(ByVal printJob As Integer, Optional ByVal outputFile As String = "", Optional ByVal outputType As Integer = LLPrintOutputType.PDF)
        If outputFile.Length > 0 Then
            _qreport.PrintOutFileName = outputFile
        End If
        _qreport.print(printJob, outputType)
    End Sub

#End Region

#Region " public Properties"
    Public ReadOnly Property Language() As String
        Get
            Return _qreport.Language()
        End Get
    End Property

    ''' <summary>
    ''' The culture is kept on the engine, so it should be set before PrintReport is called.
    ''' </summary>
    Public Sub SetCulture(ByVal isoCultureCode As String)
        _qreport.SetCulture(isoCultureCode)
    End Sub

    Public Property ReportPrintDirectory() As String
        Get
            Return _qreport.ReportPrintDirectory()
        End Get
        Set(ByVal Value As String)
            _qreport.ReportPrintDirectory() = Value
        End Set
    End Property

    Public Property ReportTempDirectory() As String
        Get
            Return _qreport.ReportTempDirectory()
        End Get
        Set(ByVal Value As String)
            _qreport.ReportTempDirectory() = Value
        End Set
    End Property

    Public Property DatabaseFilePath() As String
        Get
            Return _qreport.DatabaseFilePath()
        End Get
        Set(ByVal Value As String)
            _qreport.DatabaseFilePath() = Value
        End Set
    End Property

    Public Property SystemDatabaseFilePath As String
        Get
            Return _qreport.SystemDatabaseFilePath()
        End Get
        Set(value As String)
            _qreport.SystemDatabaseFilePath() = value
        End Set
    End Property


    Public Property ReportPath() As String
        Get
            Return _qreport.ReportPath()
        End Get
        Set(ByVal Value As String)
            _qreport.ReportPath() = Value
        End Set
    End Property


    Public Property PatientID() As Integer
        Get
            ' Assigning to the property name sets the Get's return value, the same as Return.
            PatientID = _qreport.PatientID
        End Get
        Set(ByVal Value As Integer)
            _qreport.PatientID = Value
        End Set
    End Property

    Public Property PrintOutFileName As String
        Get
            Return _qreport.PrintOutFileName
        End Get
        Set(value As String)
            _qreport.PrintOutFileName = value
        End Set
    End Property

    Public Property OrganschemaImage As String
        Get
            Return _qreport.OrganschemaImage
        End Get
        Set(value As String)
            _qreport.OrganschemaImage = value
        End Set
    End Property

#End Region

End Class
