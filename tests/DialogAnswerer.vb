Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Answers every dialog (MsgBox, InputBox) that the code under test opens: it records the texts,
''' types the answer that the given function returns for an input field, and accepts the dialog.
''' </summary>
Friend NotInheritable Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly _answer As Func(Of String, String)
    Private ReadOnly _handled As New HashSet(Of Form)
    Private ReadOnly _thread As Thread
    Private _stop As Boolean

    Public Sub New(Optional ByVal answer As Func(Of String, String) = Nothing)
        _answer = If(answer, Function(prompt) "")
        _thread = New Thread(AddressOf Watch)
        _thread.IsBackground = True
        _thread.Start()
    End Sub

    Private Sub Watch()
        While Not _stop
            Thread.Sleep(100)
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                If _handled.Add(f) Then
                    Try
                        f.Invoke(Sub() Accept(f))
                    Catch ex As Exception
                        _handled.Remove(f)
                    End Try
                End If
            Next
        End While
    End Sub

    Private Sub Accept(ByVal f As Form)
        ' Mono's message box draws its text itself and keeps it in a field of its own.
        Dim drawn = f.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly) _
            .Where(Function(field) field.FieldType Is GetType(String)).Select(Function(field) CStr(field.GetValue(f)))
        Dim labels = f.Controls.Cast(Of Control).Where(Function(c) Not TypeOf c Is Button AndAlso Not IsInput(c)).Select(Function(c) c.Text)
        Dim text As String = String.Join(vbLf, drawn.Concat(labels))
        SyncLock Texts
            Texts.Add(f.Text & vbLf & text)
        End SyncLock
        For Each box As TextBox In f.Controls.OfType(Of TextBox)().Where(AddressOf IsInput)
            box.Text = _answer(text)
        Next
        If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.DialogResult = DialogResult.Yes
    End Sub

    Private Shared Function IsInput(ByVal c As Control) As Boolean
        Return TypeOf c Is TextBox AndAlso Not CType(c, TextBox).ReadOnly
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _stop = True
        _thread.Join()
    End Sub
End Class
