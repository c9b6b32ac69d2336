''' <summary>
''' Saves the typed text as the stored passcode, then closes itself.
''' </summary>
Public Class Create

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Passcode = TextBox1.Text
        Me.Close()
    End Sub
End Class
