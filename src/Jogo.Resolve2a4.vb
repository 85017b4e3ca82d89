' Scores the second, third and fourth rows of a four-peg color-guessing game, one click handler
' per row. Each handler reads the BackColor of its four peg buttons and turns each into a code
' from 1 to 8 in T1..T4. It compares these codes with S1..S4, counting exact position matches in
' auxA and all matches, exact plus misplaced, in auxC, then writes both counts to that row's two
' labels. The row is then locked and its button hidden. With four exact matches the handler stores
' the row number in W and calls Termino; otherwise it shows the next row's button and enables that
' row's pegs. All handlers share the same form-level fields, which is why each one resets them
' before and after scoring.
Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores the second row (B1..B4) and writes the counts to CB and AB. The counters and
    ''' exact-match flags are reset first because the previous row's scoring left the same shared
    ''' fields set.
    ''' </summary>
    Private Sub Resolve2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resolve2.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False

        ' Transparent marks a peg with no color chosen. The row is refused with a message before
        ' any scoring, and B1..B4 stay enabled so the player can finish the row and click again.
        If B1.BackColor = Color.Transparent Or B2.BackColor = Color.Transparent Or B3.BackColor = Color.Transparent Or B4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
            Exit Sub
        End If


        ' Each color maps to a fixed code: Red 1, Green 2, Yellow 3, Blue 4, Lime 5, Purple 6,
        ' Cyan 7, Black 8. S1..S4 are compared against these numbers, so the table must stay
        ' identical in every row handler.
        If B1.BackColor = Color.Red Then
            T1 = 1
        ElseIf B1.BackColor = Color.Green Then
            T1 = 2
        ElseIf B1.BackColor = Color.Yellow Then
            T1 = 3
        ElseIf B1.BackColor = Color.Blue Then
            T1 = 4
        ElseIf B1.BackColor = Color.Lime Then
            T1 = 5
        ElseIf B1.BackColor = Color.Purple Then
            T1 = 6
        ElseIf B1.BackColor = Color.Cyan Then
            T1 = 7
        ElseIf B1.BackColor = Color.Black Then
            T1 = 8
        End If
        If B2.BackColor = Color.Red Then
            T2 = 1
        ElseIf B2.BackColor = Color.Green Then
            T2 = 2
        ElseIf B2.BackColor = Color.Yellow Then
            T2 = 3
        ElseIf B2.BackColor = Color.Blue Then
            T2 = 4
        ElseIf B2.BackColor = Color.Lime Then
            T2 = 5
        ElseIf B2.BackColor = Color.Purple Then
            T2 = 6
        ElseIf B2.BackColor = Color.Cyan Then
            T2 = 7
        ElseIf B2.BackColor = Color.Black Then
            T2 = 8
        End If
        If B3.BackColor = Color.Red Then
            T3 = 1
        ElseIf B3.BackColor = Color.Green Then
            T3 = 2
        ElseIf B3.BackColor = Color.Yellow Then
            T3 = 3
        ElseIf B3.BackColor = Color.Blue Then
            T3 = 4
        ElseIf B3.BackColor = Color.Lime Then
            T3 = 5
        ElseIf B3.BackColor = Color.Purple Then
            T3 = 6
        ElseIf B3.BackColor = Color.Cyan Then
            T3 = 7
        ElseIf B3.BackColor = Color.Black Then
            T3 = 8
        End If
        If B4.BackColor = Color.Red Then
            T4 = 1
        ElseIf B4.BackColor = Color.Green Then
            T4 = 2
        ElseIf B4.BackColor = Color.Yellow Then
            T4 = 3
        ElseIf B4.BackColor = Color.Blue Then
            T4 = 4
        ElseIf B4.BackColor = Color.Lime Then
            T4 = 5
        ElseIf B4.BackColor = Color.Purple Then
            T4 = 6
        ElseIf B4.BackColor = Color.Cyan Then
            T4 = 7
        ElseIf B4.BackColor = Color.Black Then
            T4 = 8
        End If


        ' Exact matches are counted first. Each one adds to both auxA and auxC, and its BA flag
        ' marks that secret position as used so the misplaced-color pass below cannot match it a
        ' second time.
        If T1 = S1 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA1 = True
        End If
        If T2 = S2 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA2 = True
        End If
        If T3 = S3 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA3 = True
        End If
        If T4 = S4 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA4 = True
        End If

        ' Misplaced-color pass: each guess slot without an exact match tries the other secret
        ' positions in order. It stops at the first one that is equal, not exactly matched and not
        ' already claimed. Example with S = 1,2,3,4 and T = 2,1,3,5: slot 3 is exact (auxA 1, auxC
        ' 1), slot 1 claims S2 (auxC 2), slot 2 claims S1 (auxC 3) and slot 4 matches nothing,
        ' giving auxC 3 and auxA 1.
        If BA1 = False Then
            If T1 = S2 And Not (BA2) Then
                auxC = auxC + 1
                auxT1 = 2
            ElseIf T1 = S3 And Not (BA3) Then
                auxC = auxC + 1
                auxT1 = 3
            ElseIf T1 = S4 And Not (BA4) Then
                auxC = auxC + 1
                auxT1 = 4
            End If
        End If
        ' Slot 2 only has to avoid positions claimed by slot 1, so only auxT1 is checked here. A
        ' position it claims is stored in auxT2 for slots 3 and 4.
        If BA2 = False Then
            If T2 = S1 And Not (BA1) Then
                auxC = auxC + 1
                auxT2 = 1
            ElseIf T2 = S3 And Not (BA3) And Not (auxT1 = 3) Then
                auxC = auxC + 1
                auxT2 = 3
            ElseIf T2 = S4 And Not (BA4) And Not (auxT1 = 4) Then
                auxC = auxC + 1
                auxT2 = 4
            End If
        End If
        If BA3 = False Then
            If T3 = S1 And Not (BA1) And Not (auxT2 = 1) Then
                auxC = auxC + 1
                auxT3 = 1
            ElseIf T3 = S2 And Not (BA2) And Not (auxT1 = 2) Then
                auxC = auxC + 1
                auxT3 = 2
            ElseIf T3 = S4 And Not (BA4) And Not (auxT1 = 4) And Not (auxT2 = 4) Then
                auxC = auxC + 1
                auxT3 = 4
            End If
        End If
        ' The last slot checks the claims made by slots 1 to 3. It records no claim of its own,
        ' since no later slot would read it.
        If BA4 = False Then
            If T4 = S1 And Not (BA1) And Not (auxT2 = 1) And Not (auxT3 = 1) Then
                auxC = auxC + 1
            ElseIf T4 = S2 And Not (BA2) And Not (auxT1 = 2) And Not (auxT3 = 2) Then
                auxC = auxC + 1
            ElseIf T4 = S3 And Not (BA3) And Not (auxT1 = 3) And Not (auxT2 = 3) Then
                auxC = auxC + 1
            End If
        End If

        ' auxC includes the exact matches, so CB shows every color match and AB only the exact
        ' ones. Both integers become label text through implicit conversion.
        CB.Text = auxC
        AB.Text = auxA

        ' The claim markers are cleared here because the pass above only ever sets them. Left
        ' over, they would block legitimate matches when the next row is scored.
        aux1 = 0
        aux2 = 0
        aux3 = 0
        aux4 = 0
        auxT1 = 0
        auxT2 = 0
        auxT3 = 0

        ' Hiding the button and disabling B1..B4 freezes the scored row so it cannot be submitted
        ' again.
        Resolve2.Visible = False

        B1.Enabled = False
        B2.Enabled = False
        B3.Enabled = False
        B4.Enabled = False

        ' AB holds auxA as text, so "4" means every position matched exactly. W is set to the
        ' winning row, 2 here, before Termino is called.
        If AB.Text = "4" Then
            W = 2
            Termino()
        Else
            ' Otherwise the third row becomes playable: its scoring button is shown and the C pegs
            ' are enabled.
            Resolve3.Visible = True

            C1.Enabled = True
            C2.Enabled = True
            C3.Enabled = True
            C4.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Scores the third row (C1..C4) with the same steps as the second-row handler and writes the
    ''' counts to CC and AC. Flags and counters are reset first because the second row left them
    ''' set.
    ''' </summary>
    Private Sub Resolve3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resolve3.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False

        ' A Transparent peg stops scoring before any counting, leaving C1..C4 enabled for
        ' correction.
        If C1.BackColor = Color.Transparent Or C2.BackColor = Color.Transparent Or C3.BackColor = Color.Transparent Or C4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
            Exit Sub
        End If


        ' Same color-to-code table as the other rows, so comparisons with S1..S4 mean the same
        ' thing in every row.
        If C1.BackColor = Color.Red Then
            T1 = 1
        ElseIf C1.BackColor = Color.Green Then
            T1 = 2
        ElseIf C1.BackColor = Color.Yellow Then
            T1 = 3
        ElseIf C1.BackColor = Color.Blue Then
            T1 = 4
        ElseIf C1.BackColor = Color.Lime Then
            T1 = 5
        ElseIf C1.BackColor = Color.Purple Then
            T1 = 6
        ElseIf C1.BackColor = Color.Cyan Then
            T1 = 7
        ElseIf C1.BackColor = Color.Black Then
            T1 = 8
        End If
        If C2.BackColor = Color.Red Then
            T2 = 1
        ElseIf C2.BackColor = Color.Green Then
            T2 = 2
        ElseIf C2.BackColor = Color.Yellow Then
            T2 = 3
        ElseIf C2.BackColor = Color.Blue Then
            T2 = 4
        ElseIf C2.BackColor = Color.Lime Then
            T2 = 5
        ElseIf C2.BackColor = Color.Purple Then
            T2 = 6
        ElseIf C2.BackColor = Color.Cyan Then
            T2 = 7
        ElseIf C2.BackColor = Color.Black Then
            T2 = 8
        End If
        If C3.BackColor = Color.Red Then
            T3 = 1
        ElseIf C3.BackColor = Color.Green Then
            T3 = 2
        ElseIf C3.BackColor = Color.Yellow Then
            T3 = 3
        ElseIf C3.BackColor = Color.Blue Then
            T3 = 4
        ElseIf C3.BackColor = Color.Lime Then
            T3 = 5
        ElseIf C3.BackColor = Color.Purple Then
            T3 = 6
        ElseIf C3.BackColor = Color.Cyan Then
            T3 = 7
        ElseIf C3.BackColor = Color.Black Then
            T3 = 8
        End If
        If C4.BackColor = Color.Red Then
            T4 = 1
        ElseIf C4.BackColor = Color.Green Then
            T4 = 2
        ElseIf C4.BackColor = Color.Yellow Then
            T4 = 3
        ElseIf C4.BackColor = Color.Blue Then
            T4 = 4
        ElseIf C4.BackColor = Color.Lime Then
            T4 = 5
        ElseIf C4.BackColor = Color.Purple Then
            T4 = 6
        ElseIf C4.BackColor = Color.Cyan Then
            T4 = 7
        ElseIf C4.BackColor = Color.Black Then
            T4 = 8
        End If

        ' Exact matches set BA so the misplaced pass below leaves those secret positions alone.
        If T1 = S1 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA1 = True
        End If
        If T2 = S2 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA2 = True
        End If
        If T3 = S3 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA3 = True
        End If
        If T4 = S4 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA4 = True
        End If

        ' Misplaced matches: the first eligible secret position wins, and auxT1..auxT3 keep later
        ' slots off positions already claimed.
        If BA1 = False Then
            If T1 = S2 And Not (BA2) Then
                auxC = auxC + 1
                auxT1 = 2
            ElseIf T1 = S3 And Not (BA3) Then
                auxC = auxC + 1
                auxT1 = 3
            ElseIf T1 = S4 And Not (BA4) Then
                auxC = auxC + 1
                auxT1 = 4
            End If
        End If
        If BA2 = False Then
            If T2 = S1 And Not (BA1) Then
                auxC = auxC + 1
                auxT2 = 1
            ElseIf T2 = S3 And Not (BA3) And Not (auxT1 = 3) Then
                auxC = auxC + 1
                auxT2 = 3
            ElseIf T2 = S4 And Not (BA4) And Not (auxT1 = 4) Then
                auxC = auxC + 1
                auxT2 = 4
            End If
        End If
        If BA3 = False Then
            If T3 = S1 And Not (BA1) And Not (auxT2 = 1) Then
                auxC = auxC + 1
                auxT3 = 1
            ElseIf T3 = S2 And Not (BA2) And Not (auxT1 = 2) Then
                auxC = auxC + 1
                auxT3 = 2
            ElseIf T3 = S4 And Not (BA4) And Not (auxT1 = 4) And Not (auxT2 = 4) Then
                auxC = auxC + 1
                auxT3 = 4
            End If
        End If
        If BA4 = False Then
            If T4 = S1 And Not (BA1) And Not (auxT2 = 1) And Not (auxT3 = 1) Then
                auxC = auxC + 1
            ElseIf T4 = S2 And Not (BA2) And Not (auxT1 = 2) And Not (auxT3 = 2) Then
                auxC = auxC + 1
            ElseIf T4 = S3 And Not (BA3) And Not (auxT1 = 3) And Not (auxT2 = 3) Then
                auxC = auxC + 1
            End If
        End If

        ' CC receives the total of exact and misplaced matches, and AC receives the exact count
        ' alone.
        CC.Text = auxC
        AC.Text = auxA

        aux1 = 0
        aux2 = 0
        aux3 = 0
        aux4 = 0
        ' Clearing the claim markers keeps this row's claims from blocking matches when the fourth
        ' row is scored.
        auxT1 = 0
        auxT2 = 0
        auxT3 = 0

        Resolve3.Visible = False

        C1.Enabled = False
        C2.Enabled = False
        C3.Enabled = False
        C4.Enabled = False

        ' Four exact matches record a win on the third row in W. Otherwise the D row and Resolve4
        ' are enabled next.
        If AC.Text = "4" Then
            W = 3
            Termino()
        Else
            Resolve4.Visible = True

            D1.Enabled = True
            D2.Enabled = True
            D3.Enabled = True
            D4.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Scores the fourth row (D1..D4) the same way and writes the counts to CD and AD. On a miss,
    ''' play passes to the E row and Resolve5.
    ''' </summary>
    Private Sub Resolve4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resolve4.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False

        ' An incomplete D row is rejected with the same message, and nothing is counted or locked.
        If D1.BackColor = Color.Transparent Or D2.BackColor = Color.Transparent Or D3.BackColor = Color.Transparent Or D4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
            Exit Sub
        End If


        ' The color codes must match those used by the other rows for the S1..S4 comparisons to
        ' hold.
        If D1.BackColor = Color.Red Then
            T1 = 1
        ElseIf D1.BackColor = Color.Green Then
            T1 = 2
        ElseIf D1.BackColor = Color.Yellow Then
            T1 = 3
        ElseIf D1.BackColor = Color.Blue Then
            T1 = 4
        ElseIf D1.BackColor = Color.Lime Then
            T1 = 5
        ElseIf D1.BackColor = Color.Purple Then
            T1 = 6
        ElseIf D1.BackColor = Color.Cyan Then
            T1 = 7
        ElseIf D1.BackColor = Color.Black Then
            T1 = 8
        End If
        If D2.BackColor = Color.Red Then
            T2 = 1
        ElseIf D2.BackColor = Color.Green Then
            T2 = 2
        ElseIf D2.BackColor = Color.Yellow Then
            T2 = 3
        ElseIf D2.BackColor = Color.Blue Then
            T2 = 4
        ElseIf D2.BackColor = Color.Lime Then
            T2 = 5
        ElseIf D2.BackColor = Color.Purple Then
            T2 = 6
        ElseIf D2.BackColor = Color.Cyan Then
            T2 = 7
        ElseIf D2.BackColor = Color.Black Then
            T2 = 8
        End If
        If D3.BackColor = Color.Red Then
            T3 = 1
        ElseIf D3.BackColor = Color.Green Then
            T3 = 2
        ElseIf D3.BackColor = Color.Yellow Then
            T3 = 3
        ElseIf D3.BackColor = Color.Blue Then
            T3 = 4
        ElseIf D3.BackColor = Color.Lime Then
            T3 = 5
        ElseIf D3.BackColor = Color.Purple Then
            T3 = 6
        ElseIf D3.BackColor = Color.Cyan Then
            T3 = 7
        ElseIf D3.BackColor = Color.Black Then
            T3 = 8
        End If
        If D4.BackColor = Color.Red Then
            T4 = 1
        ElseIf D4.BackColor = Color.Green Then
            T4 = 2
        ElseIf D4.BackColor = Color.Yellow Then
            T4 = 3
        ElseIf D4.BackColor = Color.Blue Then
            T4 = 4
        ElseIf D4.BackColor = Color.Lime Then
            T4 = 5
        ElseIf D4.BackColor = Color.Purple Then
            T4 = 6
        ElseIf D4.BackColor = Color.Cyan Then
            T4 = 7
        ElseIf D4.BackColor = Color.Black Then
            T4 = 8
        End If

        ' Exact pass: it fills auxA and marks used secret positions in BA1..BA4 before any
        ' misplaced match is considered.
        If T1 = S1 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA1 = True
        End If
        If T2 = S2 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA2 = True
        End If
        If T3 = S3 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA3 = True
        End If
        If T4 = S4 Then
            auxC = auxC + 1
            auxA = auxA + 1
            BA4 = True
        End If

        ' Misplaced pass identical to the earlier rows. Each guess slot claims at most one secret
        ' position, through the ElseIf chain, and claimed positions are skipped by later slots.
        If BA1 = False Then
            If T1 = S2 And Not (BA2) Then
                auxC = auxC + 1
                auxT1 = 2
            ElseIf T1 = S3 And Not (BA3) Then
                auxC = auxC + 1
                auxT1 = 3
            ElseIf T1 = S4 And Not (BA4) Then
                auxC = auxC + 1
                auxT1 = 4
            End If
        End If
        If BA2 = False Then
            If T2 = S1 And Not (BA1) Then
                auxC = auxC + 1
                auxT2 = 1
            ElseIf T2 = S3 And Not (BA3) And Not (auxT1 = 3) Then
                auxC = auxC + 1
                auxT2 = 3
            ElseIf T2 = S4 And Not (BA4) And Not (auxT1 = 4) Then
                auxC = auxC + 1
                auxT2 = 4
            End If
        End If
        If BA3 = False Then
            If T3 = S1 And Not (BA1) And Not (auxT2 = 1) Then
                auxC = auxC + 1
                auxT3 = 1
            ElseIf T3 = S2 And Not (BA2) And Not (auxT1 = 2) Then
                auxC = auxC + 1
                auxT3 = 2
            ElseIf T3 = S4 And Not (BA4) And Not (auxT1 = 4) And Not (auxT2 = 4) Then
                auxC = auxC + 1
                auxT3 = 4
            End If
        End If
        ' Slot 4 is checked last, against claims made by slots 1 to 3.
        If BA4 = False Then
            If T4 = S1 And Not (BA1) And Not (auxT2 = 1) And Not (auxT3 = 1) Then
                auxC = auxC + 1
            ElseIf T4 = S2 And Not (BA2) And Not (auxT1 = 2) And Not (auxT3 = 2) Then
                auxC = auxC + 1
            ElseIf T4 = S3 And Not (BA3) And Not (auxT1 = 3) And Not (auxT2 = 3) Then
                auxC = auxC + 1
            End If
        End If

        ' The totals are shown for the fourth row. CD counts exact matches too, so CD is never
        ' below AD.
        CD.Text = auxC
        AD.Text = auxA

        aux1 = 0
        aux2 = 0
        aux3 = 0
        aux4 = 0
        ' The markers are reset so the fifth row starts with no claimed positions.
        auxT1 = 0
        auxT2 = 0
        auxT3 = 0

        Resolve4.Visible = False

        D1.Enabled = False
        D2.Enabled = False
        D3.Enabled = False
        D4.Enabled = False

        ' W = 4 records a win on the fourth row. Otherwise the E pegs and Resolve5 are enabled.
        If AD.Text = "4" Then
            W = 4
            Termino()
        Else
            Resolve5.Visible = True

            E1.Enabled = True
            E2.Enabled = True
            E3.Enabled = True
            E4.Enabled = True

        End If
    End Sub

End Class
