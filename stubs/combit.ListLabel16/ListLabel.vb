' Stand-in for the List & Label 16 report engine (a renderer), which can't be had here. It is not the
' engine and lays out nothing: it has only the members that zalmeno.Report.LLReport calls. Print writes
' a preview file (plain text: the project file's name, every variable with its value, every row of
' every table of the bound DataSet); PreviewFile appends such files and converts them to a plain PDF.
' Design shows a window that lists the project, the variables and the bound tables. It makes and
' judges no licence: LicensingInfo is kept as it is set.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

<Flags>
Public Enum LlProject
    List = 1
    FileAlsoNew = &H8000
End Enum

Public Enum LlFieldType
    [String] = 1
End Enum

Public Enum LlOptionString
    PreviewPredefinedFileName = 1
End Enum

Public Enum LlPrintMode
    OutputSilent = 1
End Enum

Public Enum LlBoxType
    NoBox = 0
End Enum

Public Class ListLabelException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
        Source = "combit.ListLabel16"
    End Sub
End Class

Public Class AutoDefineNewPageEventArgs
    Inherits EventArgs
End Class

''' <summary>
''' The report variables in the order they were first added; adding a name again replaces its value.
''' </summary>
Public Class VariableCollection
    Private ReadOnly _names As New List(Of String)
    Private ReadOnly _values As New Dictionary(Of String, String)

    Public Sub Add(ByVal name As String, ByVal value As Object, Optional ByVal fieldType As LlFieldType = LlFieldType.String)
        If Not _values.ContainsKey(name) Then _names.Add(name)
        _values(name) = Convert.ToString(value)
    End Sub

    Friend Function Lines() As List(Of String)
        Dim result As New List(Of String)
        For Each name As String In _names
            Dim parts() As String = _values(name).Split({vbCrLf, vbCr, vbLf}, StringSplitOptions.None)
            result.Add(name & " = " & parts(0))
            For i As Integer = 1 To parts.Length - 1
                If parts(i).Length > 0 Then result.Add("    " & parts(i))
            Next
        Next
        Return result
    End Function
End Class

''' <summary>
''' The stand-in exports nothing but the preview file, so there are no export options to clear.
''' </summary>
Public Class ExportOptionCollection
    Public Sub Clear()
    End Sub
End Class

Public Class LlCore
    Private ReadOnly _options As New Dictionary(Of LlOptionString, String)

    Public Sub LlSetOptionString(ByVal mode As LlOptionString, ByVal value As String)
        _options(mode) = value
    End Sub

    Friend Function GetOptionString(ByVal mode As LlOptionString) As String
        Return If(_options.ContainsKey(mode), _options(mode), "")
    End Function
End Class

Public Class ListLabel

    Public Event AutoDefineNewPage(ByVal sender As Object, ByVal e As AutoDefineNewPageEventArgs)

    Private ReadOnly _variables As New VariableCollection
    Private ReadOnly _exportOptions As New ExportOptionCollection
    Private ReadOnly _core As New LlCore
    Private _dataSource As Object

    Public Property LicensingInfo As String = ""
    Public Property AutoProjectType As LlProject = LlProject.List
    Public Property AutoDesignerPreview As Boolean
    Public Property AutoProjectFile As String = ""

    Public ReadOnly Property Variables As VariableCollection
        Get
            Return _variables
        End Get
    End Property

    Public ReadOnly Property ExportOptions As ExportOptionCollection
        Get
            Return _exportOptions
        End Get
    End Property

    Public ReadOnly Property Core As LlCore
        Get
            Return _core
        End Get
    End Property

    Public Sub SetDataBinding(ByVal dataSource As Object, Optional ByVal dataMember As String = "")
        _dataSource = dataSource
    End Sub

    ''' <summary>
    ''' Writes the preview file named by PreviewPredefinedFileName: one page of the project.
    ''' </summary>
    Public Sub Print(ByVal projectType As LlProject, ByVal projectFile As String, ByVal showFileSelect As Boolean, ByVal printMode As LlPrintMode, ByVal boxType As LlBoxType, ByVal dialogTitle As String, ByVal showPrintOptions As Boolean)
        If Not File.Exists(projectFile) Then Throw New ListLabelException("Project file not found: " & projectFile)
        Dim previewPath As String = _core.GetOptionString(LlOptionString.PreviewPredefinedFileName)
        If previewPath.Length = 0 Then Throw New ListLabelException("No preview file name set.")

        RaiseEvent AutoDefineNewPage(Me, New AutoDefineNewPageEventArgs())
        File.WriteAllText(previewPath, String.Join(vbLf, Listing(projectFile)) & vbLf, Encoding.UTF8)
    End Sub

    ''' <summary>
    ''' Shows the project, its variables and the bound data in a plain window.
    ''' </summary>
    Public Sub Design()
        If AutoDesignerPreview Then RaiseEvent AutoDefineNewPage(Me, New AutoDefineNewPageEventArgs())
        Using window As New Form, listingBox As New TextBox, closeButton As New Button
            window.Text = "List & Label 16 stand-in: " & AutoProjectType.ToString
            window.Size = New Drawing.Size(700, 500)
            listingBox.Multiline = True
            listingBox.ReadOnly = True
            listingBox.ScrollBars = ScrollBars.Both
            listingBox.Dock = DockStyle.Fill
            listingBox.Text = String.Join(vbCrLf, Listing(AutoProjectFile))
            closeButton.Text = "OK"
            closeButton.Dock = DockStyle.Bottom
            closeButton.DialogResult = DialogResult.OK
            window.Controls.Add(listingBox)
            window.Controls.Add(closeButton)
            window.AcceptButton = closeButton
            window.ShowDialog()
        End Using
    End Sub

    Private Function Listing(ByVal projectFile As String) As List(Of String)
        Dim lines As New List(Of String)
        lines.Add("Project: " & Path.GetFileName(projectFile.TrimEnd("\"c, "/"c)))
        lines.Add("")
        lines.AddRange(_variables.Lines())
        Dim data As DataSet = TryCast(_dataSource, DataSet)
        If data IsNot Nothing Then
            For Each table As DataTable In data.Tables
                lines.Add("")
                lines.Add("Table " & table.TableName & " (" & table.Rows.Count.ToString & " rows)")
                lines.Add(String.Join(" | ", table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In table.Rows
                    lines.Add(String.Join(" | ", row.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
            Next
        End If
        Return lines
    End Function

End Class
