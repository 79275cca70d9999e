''' <summary>
''' Login form and main form of the program. Menu1 and Tabulato_Titoli read Login_Text when they
''' are created; Menu1 hides this form and closes it when it closes.
''' </summary>
Public Class Accesso

    Private Sub Entra_Click(sender As Object, e As EventArgs) Handles Entra.Click
        Menu1.Show()
    End Sub

End Class
