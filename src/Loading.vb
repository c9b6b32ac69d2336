''' <summary>
''' Hides itself once shown, then opens Login if a passcode is stored, otherwise MainProgrma.
''' </summary>
Public Class Loading

    Private Sub Loading_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Hide()
        If My.Settings.Passcode <> "" Then
            Login.Show()
        Else
            MainProgrma.Show()
        End If
    End Sub
End Class
