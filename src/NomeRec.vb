Public Class NomeRec

    ''' <summary>
    ''' Tempo and Tentativa tell which of the two record tables the round entered.
    ''' </summary>
    Sub New(ByVal Tempo As Boolean, ByVal Tentativa As Boolean)

        ' Essa chamada é requerida pelo designer.
        InitializeComponent()

        If Tempo And Tentativa Then
            M2.Text = "por tempo e por número de tentativas!"
        ElseIf Tempo Then
            M2.Text = "por tempo!"
        Else
            M2.Text = "por número de tentativas!"
        End If
    End Sub

    ''' <summary>
    ''' The name goes to the running main form, where Arruma writes it into the tables.
    ''' </summary>
    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Jogo.Nome = TNome.Text
        Me.Close()
    End Sub
End Class
