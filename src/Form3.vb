Public Class Form3

    'Settings are read from the radio buttons and BaseRating by Form1 and Form2; closing only hides the dialog.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
