' Scores guesses five, six and seven of a four-peg colour-code game, one click handler per row,
' against the hidden code held in S1 to S4. Each handler rejects a row with any peg still
' Transparent, turns the four peg colours into codes 1 to 8 in T1 to T4, and counts exact hits
' into auxA and total colour hits into auxC. It then posts both counts to that row's two labels
' and locks the row. Four exact hits record the row number in W and call Termino. Otherwise the
' next row's button and pegs are enabled, so the rows can only be scored in order: E, then F, then
' G, then H.
Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores the fifth row (E1 to E4), using the same steps as the handlers for the sixth and
    ''' seventh rows.
    ''' </summary>
    Private Sub Resolve5_Click(sender As Object, e As EventArgs) Handles Resolve5.Click
        ' The counters and the exact-hit flags are shared fields, so they are cleared first to
        ' stop results from an earlier row adding to this one.
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False
        ' Transparent marks a peg with no colour chosen; the row is not scored and stays enabled,
        ' so the player can fix it and click again.
        If E1.BackColor = Color.Transparent Or E2.BackColor = Color.Transparent Or E3.BackColor = Color.Transparent Or E4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
        Else
            ' Each colour maps to a fixed code from 1 to 8, and S1 to S4 must use the same scale;
            ' a colour outside these eight leaves T1 with whatever value it had before.
            If E1.BackColor = Color.Red Then
                T1 = 1
            ElseIf E1.BackColor = Color.Green Then
                T1 = 2
            ElseIf E1.BackColor = Color.Yellow Then
                T1 = 3
            ElseIf E1.BackColor = Color.Blue Then
                T1 = 4
            ElseIf E1.BackColor = Color.Lime Then
                T1 = 5
            ElseIf E1.BackColor = Color.Purple Then
                T1 = 6
            ElseIf E1.BackColor = Color.Cyan Then
                T1 = 7
            ElseIf E1.BackColor = Color.Black Then
                T1 = 8
            End If

            If E2.BackColor = Color.Red Then
                T2 = 1
            ElseIf E2.BackColor = Color.Green Then
                T2 = 2
            ElseIf E2.BackColor = Color.Yellow Then
                T2 = 3
            ElseIf E2.BackColor = Color.Blue Then
                T2 = 4
            ElseIf E2.BackColor = Color.Lime Then
                T2 = 5
            ElseIf E2.BackColor = Color.Purple Then
                T2 = 6
            ElseIf E2.BackColor = Color.Cyan Then
                T2 = 7
            ElseIf E2.BackColor = Color.Black Then
                T2 = 8
            End If

            If E3.BackColor = Color.Red Then
                T3 = 1
            ElseIf E3.BackColor = Color.Green Then
                T3 = 2
            ElseIf E3.BackColor = Color.Yellow Then
                T3 = 3
            ElseIf E3.BackColor = Color.Blue Then
                T3 = 4
            ElseIf E3.BackColor = Color.Lime Then
                T3 = 5
            ElseIf E3.BackColor = Color.Purple Then
                T3 = 6
            ElseIf E3.BackColor = Color.Cyan Then
                T3 = 7
            ElseIf E3.BackColor = Color.Black Then
                T3 = 8
            End If
            If E4.BackColor = Color.Red Then
                T4 = 1
            ElseIf E4.BackColor = Color.Green Then
                T4 = 2
            ElseIf E4.BackColor = Color.Yellow Then
                T4 = 3
            ElseIf E4.BackColor = Color.Blue Then
                T4 = 4
            ElseIf E4.BackColor = Color.Lime Then
                T4 = 5
            ElseIf E4.BackColor = Color.Purple Then
                T4 = 6
            ElseIf E4.BackColor = Color.Cyan Then
                T4 = 7
            ElseIf E4.BackColor = Color.Black Then
                T4 = 8
            End If


            ' Exact pass: a peg whose code equals the secret at the same position counts as both a
            ' colour hit and an exact hit, and BA marks that position as used so the misplaced
            ' pass below cannot claim it again.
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

            ' Misplaced pass for peg 1: it takes the first secret position, in the order 2, 3, 4,
            ' that holds its code and was not matched exactly, and auxT1 records that position so
            ' later pegs cannot reuse it.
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

            ' Peg 2 skips positions already taken by peg 1 through auxT1; its check against S1
            ' needs no such guard, since peg 1 never claims its own position.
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

            ' Peg 3 must avoid positions already claimed by peg 1 or peg 2. Example: secret
            ' 1,2,3,4 and guess 2,1,1,5. Peg 1 claims position 2 and peg 2 claims position 1, so
            ' this peg's code 1 is blocked by auxT2 = 1, and the total stays at 2.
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

            ' Peg 4 is the last one checked, so it records no claimed position; each peg adds at
            ' most one to auxC in this pass.
            If BA4 = False Then
                If T4 = S1 And BA1 = False And auxT2 <> 1 And auxT3 <> 1 Then
                    auxC += 1
                ElseIf T4 = S2 And BA2 = False And auxT1 <> 2 And auxT3 <> 2 Then
                    auxC += 1
                ElseIf T4 = S3 And BA3 = False And auxT1 <> 3 And auxT2 <> 3 Then
                    auxC += 1
                End If
            End If

            ' CE shows all colour hits, exact ones included, and AE shows only exact hits; the
            ' integers are turned into text when assigned.
            CE.Text = auxC
            AE.Text = auxA

            aux1 = 0
            aux2 = 0
            aux3 = 0
            aux4 = 0
            ' The claimed-position markers go back to 0 after scoring, so the next row's misplaced
            ' pass starts with no position claimed.
            auxT1 = 0
            auxT2 = 0
            auxT3 = 0

            ' The scored row is locked so its pegs and button can't be used again.
            Resolve5.Visible = False
            E1.Enabled = False
            E2.Enabled = False
            E3.Enabled = False
            E4.Enabled = False
            ' The check is on the label text, so it depends on auxA having just been written as
            ' "4". W keeps the number of the row that cracked the code for Termino.
            If AE.Text = "4" Then
                W = 5
                Termino()
            Else
                ' No full match, so play moves on to the sixth row: its button is shown and its
                ' pegs are enabled.
                Resolve6.Visible = True
                F1.Enabled = True
                F2.Enabled = True
                F3.Enabled = True
                F4.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scores the sixth row (F1 to F4) with the same steps as the fifth; only the controls read and
    ''' written differ.
    ''' </summary>
    Private Sub Resolve6_Click(sender As Object, e As EventArgs) Handles Resolve6.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False
        If F1.BackColor = Color.Transparent Or F2.BackColor = Color.Transparent Or F3.BackColor = Color.Transparent Or F4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
        Else
            ' Same colour-to-code table as the fifth row; the hidden code only compares correctly
            ' if the order is kept the same in every handler.
            If F1.BackColor = Color.Red Then
                T1 = 1
            ElseIf F1.BackColor = Color.Green Then
                T1 = 2
            ElseIf F1.BackColor = Color.Yellow Then
                T1 = 3
            ElseIf F1.BackColor = Color.Blue Then
                T1 = 4
            ElseIf F1.BackColor = Color.Lime Then
                T1 = 5
            ElseIf F1.BackColor = Color.Purple Then
                T1 = 6
            ElseIf F1.BackColor = Color.Cyan Then
                T1 = 7
            ElseIf F1.BackColor = Color.Black Then
                T1 = 8
            End If

            If F2.BackColor = Color.Red Then
                T2 = 1
            ElseIf F2.BackColor = Color.Green Then
                T2 = 2
            ElseIf F2.BackColor = Color.Yellow Then
                T2 = 3
            ElseIf F2.BackColor = Color.Blue Then
                T2 = 4
            ElseIf F2.BackColor = Color.Lime Then
                T2 = 5
            ElseIf F2.BackColor = Color.Purple Then
                T2 = 6
            ElseIf F2.BackColor = Color.Cyan Then
                T2 = 7
            ElseIf F2.BackColor = Color.Black Then
                T2 = 8
            End If

            If F3.BackColor = Color.Red Then
                T3 = 1
            ElseIf F3.BackColor = Color.Green Then
                T3 = 2
            ElseIf F3.BackColor = Color.Yellow Then
                T3 = 3
            ElseIf F3.BackColor = Color.Blue Then
                T3 = 4
            ElseIf F3.BackColor = Color.Lime Then
                T3 = 5
            ElseIf F3.BackColor = Color.Purple Then
                T3 = 6
            ElseIf F3.BackColor = Color.Cyan Then
                T3 = 7
            ElseIf F3.BackColor = Color.Black Then
                T3 = 8
            End If
            If F4.BackColor = Color.Red Then
                T4 = 1
            ElseIf F4.BackColor = Color.Green Then
                T4 = 2
            ElseIf F4.BackColor = Color.Yellow Then
                T4 = 3
            ElseIf F4.BackColor = Color.Blue Then
                T4 = 4
            ElseIf F4.BackColor = Color.Lime Then
                T4 = 5
            ElseIf F4.BackColor = Color.Purple Then
                T4 = 6
            ElseIf F4.BackColor = Color.Cyan Then
                T4 = 7
            ElseIf F4.BackColor = Color.Black Then
                T4 = 8
            End If

            ' Exact matches are counted before any misplaced checks, so that BA1 to BA4 are set
            ' before the misplaced pass looks at them.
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

            ' The misplaced pass uses the same claim order and auxT guards as in the fifth row.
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

            ' The results for the sixth row go to CF (all colour hits) and AF (exact hits).
            CF.Text = auxC
            AF.Text = auxA

            aux1 = 0
            aux2 = 0
            aux3 = 0
            aux4 = 0
            auxT1 = 0
            auxT2 = 0
            auxT3 = 0

            Resolve6.Visible = False
            F1.Enabled = False
            F2.Enabled = False
            F3.Enabled = False
            F4.Enabled = False
            ' A full match here ends the game with W = 6.
            If AF.Text = "4" Then
                W = 6
                Termino()
            Else
                ' Otherwise the seventh row is unlocked.
                Resolve7.Visible = True
                G1.Enabled = True
                G2.Enabled = True
                G3.Enabled = True
                G4.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scores the seventh row (G1 to G4), the last one handled here; if it misses, control moves on
    ''' to the eighth row's button.
    ''' </summary>
    Private Sub Resolve7_Click(sender As Object, e As EventArgs) Handles Resolve7.Click
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False
        If G1.BackColor = Color.Transparent Or G2.BackColor = Color.Transparent Or G3.BackColor = Color.Transparent Or G4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
        Else
            If G1.BackColor = Color.Red Then
                T1 = 1
            ElseIf G1.BackColor = Color.Green Then
                T1 = 2
            ElseIf G1.BackColor = Color.Yellow Then
                T1 = 3
            ElseIf G1.BackColor = Color.Blue Then
                T1 = 4
            ElseIf G1.BackColor = Color.Lime Then
                T1 = 5
            ElseIf G1.BackColor = Color.Purple Then
                T1 = 6
            ElseIf G1.BackColor = Color.Cyan Then
                T1 = 7
            ElseIf G1.BackColor = Color.Black Then
                T1 = 8
            End If

            If G2.BackColor = Color.Red Then
                T2 = 1
            ElseIf G2.BackColor = Color.Green Then
                T2 = 2
            ElseIf G2.BackColor = Color.Yellow Then
                T2 = 3
            ElseIf G2.BackColor = Color.Blue Then
                T2 = 4
            ElseIf G2.BackColor = Color.Lime Then
                T2 = 5
            ElseIf G2.BackColor = Color.Purple Then
                T2 = 6
            ElseIf G2.BackColor = Color.Cyan Then
                T2 = 7
            ElseIf G2.BackColor = Color.Black Then
                T2 = 8
            End If

            If G3.BackColor = Color.Red Then
                T3 = 1
            ElseIf G3.BackColor = Color.Green Then
                T3 = 2
            ElseIf G3.BackColor = Color.Yellow Then
                T3 = 3
            ElseIf G3.BackColor = Color.Blue Then
                T3 = 4
            ElseIf G3.BackColor = Color.Lime Then
                T3 = 5
            ElseIf G3.BackColor = Color.Purple Then
                T3 = 6
            ElseIf G3.BackColor = Color.Cyan Then
                T3 = 7
            ElseIf G3.BackColor = Color.Black Then
                T3 = 8
            End If
            If G4.BackColor = Color.Red Then
                T4 = 1
            ElseIf G4.BackColor = Color.Green Then
                T4 = 2
            ElseIf G4.BackColor = Color.Yellow Then
                T4 = 3
            ElseIf G4.BackColor = Color.Blue Then
                T4 = 4
            ElseIf G4.BackColor = Color.Lime Then
                T4 = 5
            ElseIf G4.BackColor = Color.Purple Then
                T4 = 6
            ElseIf G4.BackColor = Color.Cyan Then
                T4 = 7
            ElseIf G4.BackColor = Color.Black Then
                T4 = 8
            End If

            ' Exact pass for the seventh row; its BA flags limit the misplaced checks that follow.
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

            ' Misplaced pass; a secret colour that appears once can be credited to only one guess
            ' peg, because of the BA flags and auxT markers.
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

            ' The results for the seventh row go to CG and AG.
            CG.Text = auxC
            AG.Text = auxA

            aux1 = 0
            aux2 = 0
            aux3 = 0
            aux4 = 0
            auxT1 = 0
            auxT2 = 0
            auxT3 = 0

            Resolve7.Visible = False
            G1.Enabled = False
            G2.Enabled = False
            G3.Enabled = False
            G4.Enabled = False
            ' A full match ends the game with W = 7.
            If AG.Text = "4" Then
                W = 7
                Termino()
            Else
                ' Otherwise Resolve8 and the H pegs are enabled, and the eighth row's handler
                ' picks up from there.
                Resolve8.Visible = True
                H1.Enabled = True
                H2.Enabled = True
                H3.Enabled = True
                H4.Enabled = True
            End If
        End If
    End Sub
End Class
