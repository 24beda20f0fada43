Imports System.Reflection
Imports Mr.OOB
Imports Mr.OOB.My

''' <summary>
''' The program as a user starts it on the stand-in game folder: its own default instance of
''' Form1, shown, with the dialogs it opens answered by Dialogs. Dispose closes every form and
''' drops the default instances, so the next test starts afresh.
''' </summary>
Public Class Game
    Implements IDisposable

    Public Shared ReadOnly Folder As String = Install()
    Public ReadOnly Dialogs As New Dialogs

    Public Sub New(Optional ByVal show As Boolean = True)
        If show Then Main.Show()
    End Sub

    Private Shared Function Install() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "MrOOB-game-" & Process.GetCurrentProcess().Id)
        GameFolder.GameFolder.Install(path)
        Return path
    End Function

    Public ReadOnly Property Main As Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    Public ReadOnly Property Buyer As Form2
        Get
            Return MyProject.Forms.Form2
        End Get
    End Property

    Public ReadOnly Property Settings As Form3
        Get
            Return MyProject.Forms.Form3
        End Get
    End Property

    ''' <summary>
    ''' Chooses the nation and presses Set OOB.
    ''' </summary>
    Public Sub SetOob(Optional ByVal nation As Integer = 0)
        Main.ComboBox1.SelectedIndex = nation
        Main.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks row index of the program's list, as the mouse does.
    ''' </summary>
    Public Sub Pick(ByVal index As Integer)
        Main.ListBox1.SelectedIndex = index
        Raise(Main.ListBox1, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as Windows Forms does.
    ''' </summary>
    Public Shared Sub Raise(ByVal control As Object, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing,
                                    {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
            open.Close()
        Next
        MyProject.Forms.Form2 = Nothing
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Form3 = Nothing
        Dialogs.Dispose()
    End Sub

End Class
