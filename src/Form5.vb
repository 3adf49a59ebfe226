Public Class Form5

    ' The options are kept: closing only hides the form, which Module1 reads later.
    Private Sub Form5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
        get_set()
        salva_set()
    End Sub

End Class
