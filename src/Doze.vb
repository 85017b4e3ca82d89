''' <summary>
''' A window closed by its OK button; its code holds no other logic.
''' </summary>
Public Class Doze

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Me.Close()
    End Sub
End Class
