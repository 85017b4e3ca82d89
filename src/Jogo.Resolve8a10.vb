' Scores the last three guess rows of a color-code guessing game against a four-slot secret held
' in S1 to S4. It also runs a digit-by-digit elapsed-time display and watches keystrokes for two
' typed words that open hidden dialogs. Each Resolve handler reads its row's four color buttons
' and turns them into codes 1 to 8 in T1 to T4. It then counts exact hits in auxA and all color
' hits in auxC, using the shared BA and auxT fields, and locks its row. On a miss the next row is
' enabled; on a win, or after row 10, Termino is called with W set to the row number, or 0 when
' row 10 also misses. The auxT fields must be zero on entry, and each handler zeroes them again
' after scoring.
Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores row H. Every exact hit raises both auxA and auxC, while a misplaced hit raises only
    ''' auxC, so auxC is never below auxA.
    ''' </summary>
    Private Sub Resolve8_Click(sender As Object, e As EventArgs) Handles Resolve8.Click
        ' Counters and exact-hit flags are cleared before validation, so each press starts from
        ' zero whether or not the row passes.
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False
        ' Transparent marks an unfilled slot. Any unfilled slot stops scoring and leaves the row
        ' enabled, so the player can finish it and press again.
        If H1.BackColor = Color.Transparent Or H2.BackColor = Color.Transparent Or H3.BackColor = Color.Transparent Or H4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
        Else
            ' Scoring compares these codes with S1 to S4 as plain numbers, so this color-to-number
            ' mapping decides which color equals which secret value.
            If H1.BackColor = Color.Red Then
                T1 = 1
            ElseIf H1.BackColor = Color.Green Then
                T1 = 2
            ElseIf H1.BackColor = Color.Yellow Then
                T1 = 3
            ElseIf H1.BackColor = Color.Blue Then
                T1 = 4
            ElseIf H1.BackColor = Color.Lime Then
                T1 = 5
            ElseIf H1.BackColor = Color.Purple Then
                T1 = 6
            ElseIf H1.BackColor = Color.Cyan Then
                T1 = 7
            ElseIf H1.BackColor = Color.Black Then
                T1 = 8
            End If
            If H2.BackColor = Color.Red Then
                T2 = 1
            ElseIf H2.BackColor = Color.Green Then
                T2 = 2
            ElseIf H2.BackColor = Color.Yellow Then
                T2 = 3
            ElseIf H2.BackColor = Color.Blue Then
                T2 = 4
            ElseIf H2.BackColor = Color.Lime Then
                T2 = 5
            ElseIf H2.BackColor = Color.Purple Then
                T2 = 6
            ElseIf H2.BackColor = Color.Cyan Then
                T2 = 7
            ElseIf H2.BackColor = Color.Black Then
                T2 = 8
            End If
            If H3.BackColor = Color.Red Then
                T3 = 1
            ElseIf H3.BackColor = Color.Green Then
                T3 = 2
            ElseIf H3.BackColor = Color.Yellow Then
                T3 = 3
            ElseIf H3.BackColor = Color.Blue Then
                T3 = 4
            ElseIf H3.BackColor = Color.Lime Then
                T3 = 5
            ElseIf H3.BackColor = Color.Purple Then
                T3 = 6
            ElseIf H3.BackColor = Color.Cyan Then
                T3 = 7
            ElseIf H3.BackColor = Color.Black Then
                T3 = 8
            End If
            If H4.BackColor = Color.Red Then
                T4 = 1
            ElseIf H4.BackColor = Color.Green Then
                T4 = 2
            ElseIf H4.BackColor = Color.Yellow Then
                T4 = 3
            ElseIf H4.BackColor = Color.Blue Then
                T4 = 4
            ElseIf H4.BackColor = Color.Lime Then
                T4 = 5
            ElseIf H4.BackColor = Color.Purple Then
                T4 = 6
            ElseIf H4.BackColor = Color.Cyan Then
                T4 = 7
            ElseIf H4.BackColor = Color.Black Then
                T4 = 8
            End If
            ' Exact pass: a slot whose code equals the secret at the same position counts toward
            ' both totals. It is also marked in BA, so the misplaced pass below neither rescores
            ' that guess slot nor reuses that secret slot.
            If T1 = S1 Then
                auxC += 1
                auxA += 1
                BA1 = True
            End If
            If T2 = S2 Then
                auxC += 1
                auxA += 1
                BA2 = True
            End If
            If T3 = S3 Then
                auxC += 1
                auxA += 1
                BA3 = True
            End If
            If T4 = S4 Then
                auxC += 1
                auxA += 1
                BA4 = True
            End If
            ' Misplaced pass: each unmatched guess slot claims the first unmatched secret slot
            ' with the same code and records which one in auxT1 to auxT3. Later slots skip claimed
            ' secret slots, so each secret color counts once. Example: secret 1,2,2,3 and guess
            ' 2,1,3,2 give no exact hits. Slot 1 claims S2, slot 2 claims S1 and slot 3 claims S4.
            ' Slot 4 skips S2 (auxT1 = 2) and claims S3, so auxC = 4 and auxA = 0.
            If BA1 = False Then
                If T1 = S2 And BA2 = False Then
                    auxC += 1
                    auxT1 = 2
                ElseIf T1 = S3 And BA3 = False Then
                    auxC += 1
                    auxT1 = 3
                ElseIf T1 = S4 And BA4 = False Then
                    auxC += 1
                    auxT1 = 4
                End If
            End If
            If BA2 = False Then
                If T2 = S1 And BA1 = False Then
                    auxC += 1
                    auxT2 = 1
                ElseIf T2 = S3 And BA3 = False And auxT1 <> 3 Then
                    auxC += 1
                    auxT2 = 3
                ElseIf T2 = S4 And BA4 = False And auxT1 <> 4 Then
                    auxC += 1
                    auxT2 = 4
                End If
            End If
            If BA3 = False Then
                ' Each test checks only the earlier slots that could have claimed that target: S1
                ' only by slot 2, S2 only by slot 1, S4 by slots 1 and 2.
                If T3 = S1 And BA1 = False And auxT2 <> 1 Then
                    auxC += 1
                    auxT3 = 1
                ElseIf T3 = S2 And BA2 = False And auxT1 <> 2 Then
                    auxC += 1
                    auxT3 = 2
                ElseIf T3 = S4 And BA4 = False And auxT1 <> 4 And auxT2 <> 4 Then
                    auxC += 1
                    auxT3 = 4
                End If
            End If
            ' Slot 4 is the last claimant, so it records no auxT value. Example with repeats:
            ' secret 1,1,2,3 and guess 2,2,2,2 give one exact hit at slot 3. Slots 1, 2 and 4 then
            ' find no unclaimed 2, so auxC = 1 and auxA = 1.
            If BA4 = False Then
                If T4 = S1 And BA1 = False And auxT2 <> 1 And auxT3 <> 1 Then
                    auxC += 1
                ElseIf T4 = S2 And BA2 = False And auxT1 <> 2 And auxT3 <> 2 Then
                    auxC += 1
                ElseIf T4 = S3 And BA3 = False And auxT1 <> 3 And auxT2 <> 3 Then
                    auxC += 1
                End If
            End If
            ' The Integer totals become text on assignment, which is why the win test below
            ' compares AH.Text with the string 4.
            CH.Text = auxC
            AH.Text = auxA
            ' Zeroing auxT1 to auxT3 here gives the next row's misplaced pass the clean start it
            ' relies on. BA flags and counters are instead reset at the top of each handler.
            aux1 = 0
            aux2 = 0
            aux3 = 0
            aux4 = 0
            auxT1 = 0
            auxT2 = 0
            auxT3 = 0
            ' Only a fully colored row reaches this point. Its buttons and Resolve8 are then
            ' locked, so the same row cannot be rescored with different colors.
            Resolve8.Visible = False
            H1.Enabled = False
            H2.Enabled = False
            H3.Enabled = False
            H4.Enabled = False
            If AH.Text = "4" Then
                W = 8
                Termino()
            Else
                Resolve9.Visible = True
                I1.Enabled = True
                I2.Enabled = True
                I3.Enabled = True
                I4.Enabled = True
            End If
        End If
    End Sub

    Private Sub Resolve9_Click(sender As Object, e As EventArgs) Handles Resolve9.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False
        If I1.BackColor = Color.Transparent Or I2.BackColor = Color.Transparent Or I3.BackColor = Color.Transparent Or I4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
        Else
            If I1.BackColor = Color.Red Then
                T1 = 1
            ElseIf I1.BackColor = Color.Green Then
                T1 = 2
            ElseIf I1.BackColor = Color.Yellow Then
                T1 = 3
            ElseIf I1.BackColor = Color.Blue Then
                T1 = 4
            ElseIf I1.BackColor = Color.Lime Then
                T1 = 5
            ElseIf I1.BackColor = Color.Purple Then
                T1 = 6
            ElseIf I1.BackColor = Color.Cyan Then
                T1 = 7
            ElseIf I1.BackColor = Color.Black Then
                T1 = 8
            End If
            If I2.BackColor = Color.Red Then
                T2 = 1
            ElseIf I2.BackColor = Color.Green Then
                T2 = 2
            ElseIf I2.BackColor = Color.Yellow Then
                T2 = 3
            ElseIf I2.BackColor = Color.Blue Then
                T2 = 4
            ElseIf I2.BackColor = Color.Lime Then
                T2 = 5
            ElseIf I2.BackColor = Color.Purple Then
                T2 = 6
            ElseIf I2.BackColor = Color.Cyan Then
                T2 = 7
            ElseIf I2.BackColor = Color.Black Then
                T2 = 8
            End If
            If I3.BackColor = Color.Red Then
                T3 = 1
            ElseIf I3.BackColor = Color.Green Then
                T3 = 2
            ElseIf I3.BackColor = Color.Yellow Then
                T3 = 3
            ElseIf I3.BackColor = Color.Blue Then
                T3 = 4
            ElseIf I3.BackColor = Color.Lime Then
                T3 = 5
            ElseIf I3.BackColor = Color.Purple Then
                T3 = 6
            ElseIf I3.BackColor = Color.Cyan Then
                T3 = 7
            ElseIf I3.BackColor = Color.Black Then
                T3 = 8
            End If
            If I4.BackColor = Color.Red Then
                T4 = 1
            ElseIf I4.BackColor = Color.Green Then
                T4 = 2
            ElseIf I4.BackColor = Color.Yellow Then
                T4 = 3
            ElseIf I4.BackColor = Color.Blue Then
                T4 = 4
            ElseIf I4.BackColor = Color.Lime Then
                T4 = 5
            ElseIf I4.BackColor = Color.Purple Then
                T4 = 6
            ElseIf I4.BackColor = Color.Cyan Then
                T4 = 7
            ElseIf I4.BackColor = Color.Black Then
                T4 = 8
            End If
            ' Same exact and misplaced passes as row H, with the same claim rules. The auxT fields
            ' start at zero because the previous row's scoring cleared them.
            If T1 = S1 Then
                auxC += 1
                auxA += 1
                BA1 = True
            End If
            If T2 = S2 Then
                auxC += 1
                auxA += 1
                BA2 = True
            End If
            If T3 = S3 Then
                auxC += 1
                auxA += 1
                BA3 = True
            End If
            If T4 = S4 Then
                auxC += 1
                auxA += 1
                BA4 = True
            End If
            If BA1 = False Then
                If T1 = S2 And BA2 = False Then
                    auxC += 1
                    auxT1 = 2
                ElseIf T1 = S3 And BA3 = False Then
                    auxC += 1
                    auxT1 = 3
                ElseIf T1 = S4 And BA4 = False Then
                    auxC += 1
                    auxT1 = 4
                End If
            End If
            If BA2 = False Then
                If T2 = S1 And BA1 = False Then
                    auxC += 1
                    auxT2 = 1
                ElseIf T2 = S3 And BA3 = False And auxT1 <> 3 Then
                    auxC += 1
                    auxT2 = 3
                ElseIf T2 = S4 And BA4 = False And auxT1 <> 4 Then
                    auxC += 1
                    auxT2 = 4
                End If
            End If
            If BA3 = False Then
                If T3 = S1 And BA1 = False And auxT2 <> 1 Then
                    auxC += 1
                    auxT3 = 1
                ElseIf T3 = S2 And BA2 = False And auxT1 <> 2 Then
                    auxC += 1
                    auxT3 = 2
                ElseIf T3 = S4 And BA4 = False And auxT1 <> 4 And auxT2 <> 4 Then
                    auxC += 1
                    auxT3 = 4
                End If
            End If
            If BA4 = False Then
                If T4 = S1 And BA1 = False And auxT2 <> 1 And auxT3 <> 1 Then
                    auxC += 1
                ElseIf T4 = S2 And BA2 = False And auxT1 <> 2 And auxT3 <> 2 Then
                    auxC += 1
                ElseIf T4 = S3 And BA3 = False And auxT1 <> 3 And auxT2 <> 3 Then
                    auxC += 1
                End If
            End If
            CI.Text = auxC
            AI.Text = auxA
            ' Clearing the claim records again leaves them zero for row J.
            aux1 = 0
            aux2 = 0
            aux3 = 0
            aux4 = 0
            auxT1 = 0
            auxT2 = 0
            auxT3 = 0
            Resolve9.Visible = False
            I1.Enabled = False
            I2.Enabled = False
            I3.Enabled = False
            I4.Enabled = False
            If AI.Text = "4" Then
                W = 9
                Termino()
            Else
                Resolve10.Visible = True
                J1.Enabled = True
                J2.Enabled = True
                J3.Enabled = True
                J4.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scores the final row J. Unlike the earlier rows it always ends the game: W = 10 on four
    ''' exact hits, W = 0 otherwise.
    ''' </summary>
    Private Sub Resolve10_Click(sender As Object, e As EventArgs) Handles Resolve10.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False
        If J1.BackColor = Color.Transparent Or J2.BackColor = Color.Transparent Or J3.BackColor = Color.Transparent Or J4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
        Else
            If J1.BackColor = Color.Red Then
                T1 = 1
            ElseIf J1.BackColor = Color.Green Then
                T1 = 2
            ElseIf J1.BackColor = Color.Yellow Then
                T1 = 3
            ElseIf J1.BackColor = Color.Blue Then
                T1 = 4
            ElseIf J1.BackColor = Color.Lime Then
                T1 = 5
            ElseIf J1.BackColor = Color.Purple Then
                T1 = 6
            ElseIf J1.BackColor = Color.Cyan Then
                T1 = 7
            ElseIf J1.BackColor = Color.Black Then
                T1 = 8
            End If
            If J2.BackColor = Color.Red Then
                T2 = 1
            ElseIf J2.BackColor = Color.Green Then
                T2 = 2
            ElseIf J2.BackColor = Color.Yellow Then
                T2 = 3
            ElseIf J2.BackColor = Color.Blue Then
                T2 = 4
            ElseIf J2.BackColor = Color.Lime Then
                T2 = 5
            ElseIf J2.BackColor = Color.Purple Then
                T2 = 6
            ElseIf J2.BackColor = Color.Cyan Then
                T2 = 7
            ElseIf J2.BackColor = Color.Black Then
                T2 = 8
            End If
            If J3.BackColor = Color.Red Then
                T3 = 1
            ElseIf J3.BackColor = Color.Green Then
                T3 = 2
            ElseIf J3.BackColor = Color.Yellow Then
                T3 = 3
            ElseIf J3.BackColor = Color.Blue Then
                T3 = 4
            ElseIf J3.BackColor = Color.Lime Then
                T3 = 5
            ElseIf J3.BackColor = Color.Purple Then
                T3 = 6
            ElseIf J3.BackColor = Color.Cyan Then
                T3 = 7
            ElseIf J3.BackColor = Color.Black Then
                T3 = 8
            End If
            If J4.BackColor = Color.Red Then
                T4 = 1
            ElseIf J4.BackColor = Color.Green Then
                T4 = 2
            ElseIf J4.BackColor = Color.Yellow Then
                T4 = 3
            ElseIf J4.BackColor = Color.Blue Then
                T4 = 4
            ElseIf J4.BackColor = Color.Lime Then
                T4 = 5
            ElseIf J4.BackColor = Color.Purple Then
                T4 = 6
            ElseIf J4.BackColor = Color.Cyan Then
                T4 = 7
            ElseIf J4.BackColor = Color.Black Then
                T4 = 8
            End If
            ' These passes match the other Resolve handlers line for line, so any change to the
            ' scoring rules has to be repeated in each of them.
            If T1 = S1 Then
                auxC += 1
                auxA += 1
                BA1 = True
            End If
            If T2 = S2 Then
                auxC += 1
                auxA += 1
                BA2 = True
            End If
            If T3 = S3 Then
                auxC += 1
                auxA += 1
                BA3 = True
            End If
            If T4 = S4 Then
                auxC += 1
                auxA += 1
                BA4 = True
            End If
            If BA1 = False Then
                If T1 = S2 And BA2 = False Then
                    auxC += 1
                    auxT1 = 2
                ElseIf T1 = S3 And BA3 = False Then
                    auxC += 1
                    auxT1 = 3
                ElseIf T1 = S4 And BA4 = False Then
                    auxC += 1
                    auxT1 = 4
                End If
            End If
            If BA2 = False Then
                If T2 = S1 And BA1 = False Then
                    auxC += 1
                    auxT2 = 1
                ElseIf T2 = S3 And BA3 = False And auxT1 <> 3 Then
                    auxC += 1
                    auxT2 = 3
                ElseIf T2 = S4 And BA4 = False And auxT1 <> 4 Then
                    auxC += 1
                    auxT2 = 4
                End If
            End If
            If BA3 = False Then
                If T3 = S1 And BA1 = False And auxT2 <> 1 Then
                    auxC += 1
                    auxT3 = 1
                ElseIf T3 = S2 And BA2 = False And auxT1 <> 2 Then
                    auxC += 1
                    auxT3 = 2
                ElseIf T3 = S4 And BA4 = False And auxT1 <> 4 And auxT2 <> 4 Then
                    auxC += 1
                    auxT3 = 4
                End If
            End If
            If BA4 = False Then
                If T4 = S1 And BA1 = False And auxT2 <> 1 And auxT3 <> 1 Then
                    auxC += 1
                ElseIf T4 = S2 And BA2 = False And auxT1 <> 2 And auxT3 <> 2 Then
                    auxC += 1
                ElseIf T4 = S3 And BA3 = False And auxT1 <> 3 And auxT2 <> 3 Then
                    auxC += 1
                End If
            End If
            CJ.Text = auxC
            AJ.Text = auxA
            aux1 = 0
            aux2 = 0
            aux3 = 0
            aux4 = 0
            auxT1 = 0
            auxT2 = 0
            auxT3 = 0
            Resolve10.Visible = False
            J1.Enabled = False
            J2.Enabled = False
            J3.Enabled = False
            J4.Enabled = False
            ' No row follows J, so both outcomes call Termino. W = 0 marks that row J was also
            ' missed.
            If AJ.Text = "4" Then
                W = 10
                Termino()
            Else
                W = 0
                Termino()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Show opens the rules form without blocking, so play continues and the timer keeps ticking
    ''' while it is open.
    ''' </summary>
    Private Sub Regras_Click(sender As Object, e As EventArgs) Handles Regras.Click
        Regrasdojogo.Show()
    End Sub

    ''' <summary>
    ''' Advances a minutes:seconds display held as four separate digits by one step per tick,
    ''' carrying like an odometer. Seconds units roll over after 9, seconds tens after 5, and minute
    ''' units after 9. Example: 09:59 (auxtm2 0, auxtm1 9, auxts2 5, auxts1 9) becomes 10:00. Minute
    ''' tens has no upper limit, so past 99 minutes its label shows two digits.
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        If auxts1 <> 9 Then
            auxts1 += 1
        ElseIf auxts2 <> 5 Then
            auxts2 += 1
            auxts1 = 0
        ElseIf auxtm1 <> 9 Then
            auxtm1 += 1
            auxts1 = 0
            auxts2 = 0
        Else
            auxtm2 += 1
            auxts1 = 0
            auxts2 = 0
            auxtm1 = 0
        End If
        ' All four labels are rewritten on every tick, including digits that did not change.
        Seg1.Text = auxts1
        Seg2.Text = auxts2
        Min1.Text = auxtm1
        Min2.Text = auxtm2
    End Sub

    ''' <summary>
    ''' Detects two hidden words typed on the form. RECORDES opens Recordes whenever it is typed,
    ''' and TWELVE typed while Ctrl and Alt are held opens Doze.
    ''' </summary>
    Private Sub Oculto(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyDown also fires for modifier keys such as Ctrl and Alt. Their codes are never part of
        ' RECORDES, so pressing one resets this buffer. KeyCode is the key alone; under Mono,
        ' KeyValue also carries the modifier bits, and Chr throws on such a value.
        palavraoculta = (palavraoculta & Chr(e.KeyCode))
        ' A buffer that is no longer a prefix of RECORDES falls back to the longest prefix it can
        ' still continue. Example: typing RECORE is not a prefix. Its last key is not R, but its
        ' last two characters are RE, so the buffer becomes RE, and typing CORDES next still
        ' completes the word.
        If palavraoculta <> "R" And palavraoculta <> "RE" And palavraoculta <> "REC" And palavraoculta <> "RECO" And palavraoculta <> "RECOR" And palavraoculta <> "RECORD" And palavraoculta <> "RECORDE" And palavraoculta <> "RECORDES" Then
            If Chr(e.KeyCode) = "R" Then
                palavraoculta = "R"
            ElseIf Strings.Right(palavraoculta, 2) = "RE" Then
                palavraoculta = "RE"
            Else
                palavraoculta = ""
            End If
        End If
        ' After the word completes, the buffer stays RECORDES until the next key. That key fails
        ' the prefix test, so matching restarts.
        If palavraoculta = "RECORDES" Then
            ' The elapsed-time timer is paused while the modal dialog is open, so viewing it adds
            ' no time. It is restarted only if it was running before.
            If Timer.Enabled = True Then
                Timer.Stop()
                Recordes.ShowDialog()
                Timer.Start()
            Else
                Recordes.ShowDialog()
            End If
        End If
        ' e.Alt and e.Control reflect the held modifiers, so this buffer only grows while both are
        ' down. The KeyDown of the second modifier itself arrives with both flags set and a code
        ' that is not T, which clears the buffer. The word must therefore be typed after both keys
        ' are held.
        If e.Alt And e.Control Then
            ChriseTaltavo = (ChriseTaltavo & Chr(e.KeyCode))
            If ChriseTaltavo <> "T" And ChriseTaltavo <> "TW" And ChriseTaltavo <> "TWE" And ChriseTaltavo <> "TWEL" And ChriseTaltavo <> "TWELV" And ChriseTaltavo <> "TWELVE" Then
                ' T occurs only once in TWELVE, so after a mismatch the only prefix that can
                ' survive is a fresh T.
                If Chr(e.KeyCode) = "T" Then
                    ChriseTaltavo = "T"
                Else
                    ChriseTaltavo = ""
                End If
            End If
            ' Same pause and resume of the timer as for Recordes, around the modal Doze dialog.
            If ChriseTaltavo = "TWELVE" Then
                If Timer.Enabled = True Then
                    Timer.Stop()
                    Doze.ShowDialog()
                    Timer.Start()
                Else
                    Doze.ShowDialog()
                End If
            End If
        End If
    End Sub
End Class
