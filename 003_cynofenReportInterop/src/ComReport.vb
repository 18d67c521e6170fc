' Exposes a report engine to COM clients through a thin wrapper that owns one LLReport, created in
' the constructor. Each property passes straight through to that instance, so callers set paths,
' patient and culture first and then call PrintReport. PrintReport checks the plain integer codes
' that COM clients send before handing them on as enum values.
Imports System
Imports zalmeno.Report

''' <summary>
''' The three GUIDs fix the class, interface and event identities that COM clients register against,
''' so changing any of them breaks existing registrations.
''' </summary>
<ComClass(ComReport.ClassId, ComReport.InterfaceId, ComReport.EventsId)> _
Public Class ComReport

    Public Const ClassId As String = "0e2c7102-ffe9-4185-87ca-37b3ea752544"
    Public Const InterfaceId As String = "ee0856c0-cca9-404f-a11c-9dbb1ca2f422"
    Public Const EventsId As String = "c42c3cf2-bbb3-4bca-a18e-ea06fb4a05f2"

    Private _qreport As LLReport
    Private currPatID As Integer

    ''' <summary>
    ''' COM creation needs a public parameterless constructor. Each wrapper gets its own engine, so
    ''' settings made on one instance are not seen by another.
    ''' </summary>
    Public Sub New()
        _qreport = New LLReport
    End Sub

    Public ReadOnly Property Language() As String
        Get
            Return _qreport.Language
        End Get
    End Property

    Public Sub SetCulture(ByVal isoCultureCode As String)
        _qreport.SetCulture(isoCultureCode)
    End Sub

    Public Property ReportPrintDirectory() As String
        Get
            Return _qreport.ReportPrintDirectory
        End Get
        Set(ByVal value As String)
            _qreport.ReportPrintDirectory = value
        End Set
    End Property

    Public Property ReportTempDirectory() As String
        Get
            Return _qreport.ReportTempDirectory
        End Get
        Set(ByVal value As String)
            _qreport.ReportTempDirectory = value
        End Set
    End Property

    Public Property DatabaseFilePath() As String
        Get
            Return _qreport.DatabaseFilePath
        End Get
        Set(ByVal value As String)
            _qreport.DatabaseFilePath = value
        End Set
    End Property

    Public Property SystemDatabaseFilePath() As String
        Get
            Return _qreport.SystemDatabaseFilePath
        End Get
        Set(ByVal value As String)
            _qreport.SystemDatabaseFilePath = value
        End Set
    End Property

    Public Property ReportPath() As String
        Get
            Return _qreport.ReportPath
        End Get
        Set(ByVal value As String)
            _qreport.ReportPath = value
        End Set
    End Property

    Public Property PatientID() As Integer
        Get
            Return _qreport.PatientID
        End Get
        Set(ByVal value As Integer)
            _qreport.PatientID = value
        End Set
    End Property

    Public Property PrintOutFileName() As String
        Get
            Return _qreport.PrintOutFileName
        End Get
        Set(ByVal value As String)
            _qreport.PrintOutFileName = value
        End Set
    End Property

    Public Property OrganschemaImage() As String
        Get
            Return _qreport.OrganschemaImage
        End Get
        Set(ByVal value As String)
            _qreport.OrganschemaImage = value
        End Set
    End Property

    ''' <summary>
    ''' An empty outputFile keeps whatever PrintOutFileName was set before. The file name is
    ''' assigned before either check, so it stays changed even when an ArgumentException follows.
    ''' </summary>
    Public Sub PrintReport(ByVal printJob As Integer, Optional ByVal outputFile As String = "", Optional ByVal outputType As Integer = LLPrintOutputType.PDF)
        If (outputFile.Length > 0) Then _qreport.PrintOutFileName = outputFile

        ' CType from Integer to an enum accepts any number, so IsDefined is the only guard against
        ' codes the engine does not know. Both checks use the enums nested in LLReport, not the
        ' ones declared in this class.
        If Not [Enum].IsDefined(GetType(LLReport.LLReportPrintJob), printJob) Then
            Throw New ArgumentException("Ungültiger Wert für 'printJob' Parameter bei 'PrintReport' Funktion.")
        Else
            Dim print_job As LLReport.LLReportPrintJob = CType(printJob, LLReport.LLReportPrintJob)

            If Not [Enum].IsDefined(GetType(LLReport.LLPrintOutputType), outputType) Then
                Throw New ArgumentException("Ungültiger Wert für 'outputType' Parameter bei 'PrintReport' Funktion.")
            Else
                Dim print_output_type As LLReport.LLPrintOutputType = CType(outputType, LLReport.LLPrintOutputType)
                _qreport.print(print_job, print_output_type)
            End If
        End If
    End Sub

    Public Enum LLReportPrintJob As Integer
        None = -1
        BasicPatientHandout = 1
        EnergyStateProgress = 2
        Vectorinterpretation = 3
    End Enum

    ''' <summary>
    ''' PrintReport's default outputType takes its value, 1, from PDF here.
    ''' </summary>
    Public Enum LLPrintOutputType As Integer
        PDF = 1
        Preview = 2
    End Enum

End Class
