''' <summary>
''' A window closed by its Fechar button; its code holds no other logic.
''' </summary>
Public Class Regrasdojogo

    Private Sub Fechar_Click(sender As Object, e As EventArgs) Handles Fechar.Click
        Me.Close()
    End Sub
End Class
