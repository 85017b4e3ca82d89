''' <summary>
''' Runs a form with two separate record boards, going by its prompts one by number of attempts and
''' one by time, plus a button that closes the form. Each reset handler asks a Yes/No question,
''' empties fifteen rows of three label columns for its own board, then calls Jogo.Escreve. The two
''' boards share no controls, so resetting one leaves the other untouched.
''' </summary>
Public Class Recordes

    ''' <summary>
    ''' Closing only dismisses the form; no label text is cleared and Jogo.Escreve is not called
    ''' here.
    ''' </summary>
    Private Sub Fechar_Click(sender As Object, e As EventArgs) Handles Fechar.Click
        Me.Close()
    End Sub

    Private Sub RedRecTent_Click(sender As Object, e As EventArgs) Handles RedRecTent.Click
        ' A No answer leaves every label unchanged and skips the Jogo.Escreve call as well.
        If MsgBox("Você tem certeza de que deseja apagar todos os recordes por número de tentativas?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Rows are cleared one control at a time, so a sixteenth row would need its own added
            ' line in each of the NTent, TTent and NTTent groups.
            NTent1.Text = ""
            NTent2.Text = ""
            NTent3.Text = ""
            NTent4.Text = ""
            NTent5.Text = ""
            NTent6.Text = ""
            NTent7.Text = ""
            NTent8.Text = ""
            NTent9.Text = ""
            NTent10.Text = ""
            NTent11.Text = ""
            NTent12.Text = ""
            NTent13.Text = ""
            NTent14.Text = ""
            NTent15.Text = ""

            TTent1.Text = ""
            TTent2.Text = ""
            TTent3.Text = ""
            TTent4.Text = ""
            TTent5.Text = ""
            TTent6.Text = ""
            TTent7.Text = ""
            TTent8.Text = ""
            TTent9.Text = ""
            TTent10.Text = ""
            TTent11.Text = ""
            TTent12.Text = ""
            TTent13.Text = ""
            TTent14.Text = ""
            TTent15.Text = ""

            NTTent1.Text = ""
            NTTent2.Text = ""
            NTTent3.Text = ""
            NTTent4.Text = ""
            NTTent5.Text = ""
            NTTent6.Text = ""
            NTTent7.Text = ""
            NTTent8.Text = ""
            NTTent9.Text = ""
            NTTent10.Text = ""
            NTTent11.Text = ""
            NTTent12.Text = ""
            NTTent13.Text = ""
            NTTent14.Text = ""
            NTTent15.Text = ""

            ' Reached only after all forty-five attempt labels hold empty text, so it runs on the
            ' fully reset board.
            Jogo.Escreve()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the attempts reset but touches only the NTempo, TTempo and NTTempo labels.
    ''' </summary>
    Private Sub RedRecTempo_Click(sender As Object, e As EventArgs) Handles RedRecTempo.Click
        If MsgBox("Você tem certeza de que deseja apagar todos os recordes por tempo?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            NTempo1.Text = ""
            NTempo2.Text = ""
            NTempo3.Text = ""
            NTempo4.Text = ""
            NTempo5.Text = ""
            NTempo6.Text = ""
            NTempo7.Text = ""
            NTempo8.Text = ""
            NTempo9.Text = ""
            NTempo10.Text = ""
            NTempo11.Text = ""
            NTempo12.Text = ""
            NTempo13.Text = ""
            NTempo14.Text = ""
            NTempo15.Text = ""

            TTempo1.Text = ""
            TTempo2.Text = ""
            TTempo3.Text = ""
            TTempo4.Text = ""
            TTempo5.Text = ""
            TTempo6.Text = ""
            TTempo7.Text = ""
            TTempo8.Text = ""
            TTempo9.Text = ""
            TTempo10.Text = ""
            TTempo11.Text = ""
            TTempo12.Text = ""
            TTempo13.Text = ""
            TTempo14.Text = ""
            TTempo15.Text = ""

            NTTempo1.Text = ""
            NTTempo2.Text = ""
            NTTempo3.Text = ""
            NTTempo4.Text = ""
            NTTempo5.Text = ""
            NTTempo6.Text = ""
            NTTempo7.Text = ""
            NTTempo8.Text = ""
            NTTempo9.Text = ""
            NTTempo10.Text = ""
            NTTempo11.Text = ""
            NTTempo12.Text = ""
            NTTempo13.Text = ""
            NTTempo14.Text = ""
            NTTempo15.Text = ""

            ' Same call as the attempts reset, so each confirmed reset of either board ends with
            ' exactly one Jogo.Escreve call.
            Jogo.Escreve()
        End If
    End Sub
End Class
