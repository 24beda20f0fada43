Imports Microsoft.Win32
Imports Mr.OOB.My

''' <summary>
''' The tests are also a program, so that a test can run in a process of its own what ends the
''' program: "missing-oob FOLDER" installs FOLDER as the game folder, starts Form1 and presses Set
''' OOB, echoing each message; the program's End then exits with 0, and 1 means it went on.
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        If args.Length = 2 AndAlso args(0) = "missing-oob" Then
            Registry.LocalMachine.CreateSubKey(GameFolder.GameFolder.KeyPath).SetValue("installed to", args(1))
            Dim dialogs As New Dialogs With {.Echo = True}
            MyProject.Forms.Form1.Show()
            MyProject.Forms.Form1.Button1.PerformClick()
            Environment.Exit(1)
        End If
    End Sub

End Module
