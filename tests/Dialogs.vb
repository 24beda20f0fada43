Imports System.Reflection

''' <summary>
''' Answers the modal windows that the program opens while a test drives it on this thread: a
''' message box is closed with OK and its text kept in Messages; a folder dialog gets Folder, or
''' is cancelled while Folder is Nothing; any other modal form is handed to Answer, then closed.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Folder As String
    Public Answer As Action(Of Form)
    Public Echo As Boolean
    Private ReadOnly Clock As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler Clock.Tick, AddressOf Tick
        Clock.Start()
    End Sub

    Private Shared Function Field(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each shown As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
            Select Case shown.GetType().Name
                Case "MessageBoxForm"
                    Messages.Add(CStr(Field(shown, "msgbox_text")))
                    If Echo Then Console.WriteLine(Messages.Last())
                    shown.DialogResult = DialogResult.OK
                Case "DialogForm"
                    If Folder Is Nothing Then
                        shown.DialogResult = DialogResult.Cancel
                    Else
                        CType(Field(shown, "owner"), FolderBrowserDialog).SelectedPath = Folder
                        shown.DialogResult = DialogResult.OK
                    End If
                Case Else
                    Answer(shown)
                    shown.Close()
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub

End Class
