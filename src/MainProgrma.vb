''' <summary>
''' Closing this window also closes the hidden Loading form.
''' </summary>
Public Class MainProgrma

    Private Sub MainProgrma_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Loading.Close()
    End Sub
End Class
