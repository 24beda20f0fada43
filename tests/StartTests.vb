Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub OpensOnTheGameFolderWithItsNations()
        Using game As New Game()
            Assert.Equal("Mr.OOB < " & Game.Folder & " >", game.Main.Text)
            Assert.Equal(12, game.Main.ComboBox1.Items.Count)
            Assert.Equal("Germany", game.Main.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsWithForm1AsItsMainWindow()
        ' The doubled quotes put literal quotes around the title, so it is matched as a quoted
        ' window name in the xwininfo tree listing.
        Dim title As String = """Mr.OOB < " & Game.Folder & " >"""
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MrOOB.exe") & """") With {.UseShellExecute = False}
        Using program As Process = Process.Start(start)
            Try
                Dim seen As Boolean = False
                ' Polls up to 120 times, and each WaitForExit waits up to half a second, so the
                ' test gives up after about a minute; if the program exits first, seen stays False
                ' and the assertion fails.
                For i As Integer = 1 To 120
                    If program.WaitForExit(500) Then Exit For
                    Dim windows As New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True}
                    seen = Process.Start(windows).StandardOutput.ReadToEnd().Contains(title)
                    If seen Then Exit For
                Next
                Assert.True(seen, "no window titled " & title)
            Finally
                ' Killing the program in Finally stops a failed assertion from leaving it running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTheRegistryEntryTheFolderDialogAsks()
        ' The process id in the folder name keeps concurrent test runs from sharing one empty
        ' folder.
        Dim bare As String = Path.Combine(Path.GetTempPath(), "MrOOB-bare-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(bare)
        Using game As New Game(show:=False)
            ' Deleting the key means startup has no stored folder, so the folder dialog is used;
            ' the Finally block recreates the key with Game.Folder.
            Registry.LocalMachine.DeleteSubKeyTree(GameFolder.GameFolder.KeyPath)
            Try
                game.Dialogs.Folder = bare
                game.Main.Show()
                Assert.Equal({"The selected directory is not appropriate."}, game.Dialogs.Messages)
                Assert.Equal("Mr.OOB < No Path >", game.Main.Text)

                ' Set OOB without a folder asks again; Change Directory keeps it when the next is refused.
                game.Dialogs.Folder = Game.Folder
                game.Main.Button1.PerformClick()
                Assert.Equal("You should select an appropriate directory.", game.Dialogs.Messages(1))
                Assert.Equal("Mr.OOB < " & Game.Folder & " >", game.Main.Text)
                game.Dialogs.Folder = bare
                game.Main.ChangeDirectoryToolStripMenuItem1.PerformClick()
                Assert.Equal("Mr.OOB < " & Game.Folder & " >", game.Main.Text)
                ' The refused Change Directory adds the third message while the title keeps the
                ' earlier folder.
                Assert.Equal(3, game.Dialogs.Messages.Count)
            Finally
                Registry.LocalMachine.CreateSubKey(GameFolder.GameFolder.KeyPath).SetValue("installed to", Game.Folder)
            End Try
        End Using
    End Sub

End Class
