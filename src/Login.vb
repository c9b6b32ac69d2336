''' <summary>
''' Checks the typed passcode against the stored Passcode setting, opening MainProgrma on a match
''' and showing a message otherwise; closing this form also closes Loading.
''' </summary>
Public Class Login

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = My.Settings.Passcode Then
            MainProgrma.Show()
            ' Hiding rather than closing keeps FormClosing from firing, which would close Loading.
            Me.Hide()
        Else
            MsgBox("Sorry, that passcode is invalid. Please try again.", MsgBoxStyle.Information, "Oops!")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Create.Show()
    End Sub

    Private Sub Login_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Loading.Close()
    End Sub
End Class
