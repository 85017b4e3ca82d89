' Ends a round: stops the timer, shows the result dialog and, when W is nonzero, compares the time
' and W with the slot-15 record before naming, running Arruma then Escreve, and showing Recordes.
Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    Sub Termino()


        'OCORRÊNCIAS EM BOX
        Timer.Enabled = False
        WL = True
        Dim Msg As New Msg(auxts1, auxts2, auxtm1, auxtm2, W, S1, S2, S3, S4)
        Msg.ShowDialog()
        If W <> 0 Then
            Joia.Visible = True
            ' Verifica must run first, since it sets the two flags tested next.
            Verifica()
            If RecordeTempo = True Or RecordeTentativa = True Then
                Dim nova As NomeRec = New NomeRec(RecordeTempo, RecordeTentativa)
                nova.ShowDialog()
                Arruma()
                Escreve()
            End If
            Recordes.ShowDialog()
        End If
    End Sub

    Sub Verifica()
        ' The digits are seconds, tens of seconds, minutes and tens of minutes, so 12:34 gives
        ' 4+30+120+600=754.
        TempoSeg = auxts1 + (auxts2 * 10) + (auxtm1 * 60) + (auxtm2 * 600)
        If Recordes.TTempo15.Text = "" Then
            ' With an empty slot, any time beats 999999.
            TempoDecQuintoSeg = 999999
        Else
            TempoDecQuintoSeg = (Mid(Recordes.TTempo15.Text, 1, 1) * 600) + (Mid(Recordes.TTempo15.Text, 2, 1) * 60) + (Mid(Recordes.TTempo15.Text, 4, 1) * 10) + Mid(Recordes.TTempo15.Text, 5, 1)
        End If
        If TempoSeg < TempoDecQuintoSeg Then
            RecordeTempo = True
        End If
        Dim Tent15 As Integer
        If Recordes.NTTent15.Text = "" Then
            ' With an empty slot, any W below 11 counts as a record.
            Tent15 = 11
        Else
            Tent15 = Recordes.NTTent15.Text
        End If
        If W < Tent15 Then
            RecordeTentativa = True
        End If
    End Sub


End Class
