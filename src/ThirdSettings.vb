''' <summary>
''' Declares two empty event handlers, so raising the base Load event changes no state.
''' </summary>
Public Class ThirdSettings

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ThirdSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
