' Handles clicks on a grid of colour buttons and on the new-game and first-guess buttons of a
' colour-code guessing form. Each colour button steps its BackColor through an eight-colour cycle
' driven by a counter. Buttons whose names end in the same digit share one counter (aux1 to aux4),
' so a click on one of them shifts the next colour of the others. Resolve1 reads the colours of A1
' to A4 back into codes 1 to 8 using the same cycle order and scores them against S1 to S4. It
' shows the counts in CA and AA, resets the shared counters, and then either calls Termino or
' opens the B buttons and Resolve2.
Option Strict On
Option Explicit On

Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances aux3 and paints F3 with the colour for the new value: 1 Red, 2 Green, 3 Yellow, 4
    ''' Blue, 5 Lime, 6 Purple, 7 Cyan, 8 Black. Resolve1 uses the same numbering to turn colours
    ''' back into codes, so this order must stay in step with it.
    ''' </summary>
    Private Sub F3_Click(sender As Object, e As EventArgs) Handles F3.Click 'rotação de cores
        ' G3, H3, I3 and J3 also advance aux3, so the colour shown here depends on their clicks
        ' since Resolve1 last set it to 0. For example, after two clicks elsewhere (aux3 = 2), the
        ' first click on F3 gives Yellow.
        aux3 = aux3 + 1

        ' Only one branch can match a given value, and Exit Sub leaves as soon as the colour is
        ' set.
        If aux3 = 1 Then
            F3.BackColor = Color.Red
            Exit Sub
        End If
        If aux3 = 2 Then
            F3.BackColor = Color.Green
            Exit Sub
        End If
        If aux3 = 3 Then
            F3.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux3 = 4 Then
            F3.BackColor = Color.Blue
            Exit Sub
        End If
        If aux3 = 5 Then
            F3.BackColor = Color.Lime
            Exit Sub
        End If
        If aux3 = 6 Then
            F3.BackColor = Color.Purple
            Exit Sub
        End If
        If aux3 = 7 Then
            F3.BackColor = Color.Cyan
            Exit Sub
        End If
        ' The eighth step paints Black and drops the counter back to 0, so the next click lands on
        ' 1 and restarts the cycle at Red.
        If aux3 = 8 Then
            F3.BackColor = Color.Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Uses the same cycle as F3 but is driven by aux4, which G4, H4, I4 and J4 also advance.
    ''' Starting from 0, eight clicks pass through every colour and end on Black with aux4 back at
    ''' 0.
    ''' </summary>
    Private Sub F4_Click(sender As Object, e As EventArgs) Handles F4.Click 'rotação de cores
        aux4 = aux4 + 1

        If aux4 = 1 Then
            F4.BackColor = Color.Red
            Exit Sub
        End If
        If aux4 = 2 Then
            F4.BackColor = Color.Green
            Exit Sub
        End If
        If aux4 = 3 Then
            F4.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux4 = 4 Then
            F4.BackColor = Color.Blue
            Exit Sub
        End If
        If aux4 = 5 Then
            F4.BackColor = Color.Lime
            Exit Sub
        End If
        If aux4 = 6 Then
            F4.BackColor = Color.Purple
            Exit Sub
        End If
        If aux4 = 7 Then
            F4.BackColor = Color.Cyan
            Exit Sub
        End If
        ' Resetting inside the handler means that, starting from 0 to 7, aux4 ends every click in
        ' the range 0 to 7.
        If aux4 = 8 Then
            F4.BackColor = Color.Black
            aux4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Cycles G1 through the eight colours using aux1, which it shares with H1, I1 and J1. If H1
    ''' was clicked three times (aux1 = 3, Yellow) and G1 is clicked next, aux1 becomes 4 and G1
    ''' turns Blue rather than Red.
    ''' </summary>
    Private Sub G1_Click(sender As Object, e As EventArgs) Handles G1.Click 'rotação de cores
        aux1 = aux1 + 1

        If aux1 = 1 Then
            G1.BackColor = Color.Red
            Exit Sub
        End If
        If aux1 = 2 Then
            G1.BackColor = Color.Green
            Exit Sub
        End If
        If aux1 = 3 Then
            G1.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux1 = 4 Then
            G1.BackColor = Color.Blue
            Exit Sub
        End If
        If aux1 = 5 Then
            G1.BackColor = Color.Lime
            Exit Sub
        End If
        If aux1 = 6 Then
            G1.BackColor = Color.Purple
            Exit Sub
        End If
        If aux1 = 7 Then
            G1.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux1 = 8 Then
            G1.BackColor = Color.Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles G2 with aux2, which it shares with H2, I2 and J2. Resolve1 zeroes aux2 after scoring,
    ''' which is what lets the first click after a scored guess start at Red.
    ''' </summary>
    Private Sub G2_Click(sender As Object, e As EventArgs) Handles G2.Click 'rotação de cores
        aux2 = aux2 + 1

        If aux2 = 1 Then
            G2.BackColor = Color.Red
            Exit Sub
        End If
        If aux2 = 2 Then
            G2.BackColor = Color.Green
            Exit Sub
        End If
        If aux2 = 3 Then
            G2.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux2 = 4 Then
            G2.BackColor = Color.Blue
            Exit Sub
        End If
        If aux2 = 5 Then
            G2.BackColor = Color.Lime
            Exit Sub
        End If
        If aux2 = 6 Then
            G2.BackColor = Color.Purple
            Exit Sub
        End If
        If aux2 = 7 Then
            G2.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux2 = 8 Then
            G2.BackColor = Color.Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles G3 with aux3, the same counter F3 uses, so a click on either button moves the next
    ''' colour of both by one step.
    ''' </summary>
    Private Sub G3_Click(sender As Object, e As EventArgs) Handles G3.Click 'rotação de cores
        aux3 = aux3 + 1

        If aux3 = 1 Then
            G3.BackColor = Color.Red
            Exit Sub
        End If
        If aux3 = 2 Then
            G3.BackColor = Color.Green
            Exit Sub
        End If
        If aux3 = 3 Then
            G3.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux3 = 4 Then
            G3.BackColor = Color.Blue
            Exit Sub
        End If
        If aux3 = 5 Then
            G3.BackColor = Color.Lime
            Exit Sub
        End If
        If aux3 = 6 Then
            G3.BackColor = Color.Purple
            Exit Sub
        End If
        If aux3 = 7 Then
            G3.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux3 = 8 Then
            G3.BackColor = Color.Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles G4 with aux4, which F4 also advances. The branch order matches the code order that
    ''' Resolve1 decodes.
    ''' </summary>
    Private Sub G4_Click(sender As Object, e As EventArgs) Handles G4.Click 'rotação de cores
        aux4 = aux4 + 1

        If aux4 = 1 Then
            G4.BackColor = Color.Red
            Exit Sub
        End If
        If aux4 = 2 Then
            G4.BackColor = Color.Green
            Exit Sub
        End If
        If aux4 = 3 Then
            G4.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux4 = 4 Then
            G4.BackColor = Color.Blue
            Exit Sub
        End If
        If aux4 = 5 Then
            G4.BackColor = Color.Lime
            Exit Sub
        End If
        If aux4 = 6 Then
            G4.BackColor = Color.Purple
            Exit Sub
        End If
        If aux4 = 7 Then
            G4.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux4 = 8 Then
            G4.BackColor = Color.Black
            aux4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Cycles H1 with aux1. Because the counter is shared, H1 shows the colour for aux1 + 1 after a
    ''' click, not the colour for the number of clicks H1 itself has received.
    ''' </summary>
    Private Sub H1_Click(sender As Object, e As EventArgs) Handles H1.Click 'rotação de cores
        aux1 = aux1 + 1

        If aux1 = 1 Then
            H1.BackColor = Color.Red
            Exit Sub
        End If
        If aux1 = 2 Then
            H1.BackColor = Color.Green
            Exit Sub
        End If
        If aux1 = 3 Then
            H1.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux1 = 4 Then
            H1.BackColor = Color.Blue
            Exit Sub
        End If
        If aux1 = 5 Then
            H1.BackColor = Color.Lime
            Exit Sub
        End If
        If aux1 = 6 Then
            H1.BackColor = Color.Purple
            Exit Sub
        End If
        If aux1 = 7 Then
            H1.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux1 = 8 Then
            H1.BackColor = Color.Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles H2 with aux2. Starting from aux2 = 7 (Cyan on whichever button last advanced it), one
    ''' click here gives Black and resets aux2 to 0.
    ''' </summary>
    Private Sub H2_Click(sender As Object, e As EventArgs) Handles H2.Click 'rotação de cores
        aux2 = aux2 + 1

        If aux2 = 1 Then
            H2.BackColor = Color.Red
            Exit Sub
        End If
        If aux2 = 2 Then
            H2.BackColor = Color.Green
            Exit Sub
        End If
        If aux2 = 3 Then
            H2.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux2 = 4 Then
            H2.BackColor = Color.Blue
            Exit Sub
        End If
        If aux2 = 5 Then
            H2.BackColor = Color.Lime
            Exit Sub
        End If
        If aux2 = 6 Then
            H2.BackColor = Color.Purple
            Exit Sub
        End If
        If aux2 = 7 Then
            H2.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux2 = 8 Then
            H2.BackColor = Color.Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles H3 with aux3, which it shares with F3, G3, I3 and J3.
    ''' </summary>
    Private Sub H3_Click(sender As Object, e As EventArgs) Handles H3.Click 'rotação de cores
        aux3 = aux3 + 1

        If aux3 = 1 Then
            H3.BackColor = Color.Red
            Exit Sub
        End If
        If aux3 = 2 Then
            H3.BackColor = Color.Green
            Exit Sub
        End If
        If aux3 = 3 Then
            H3.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux3 = 4 Then
            H3.BackColor = Color.Blue
            Exit Sub
        End If
        If aux3 = 5 Then
            H3.BackColor = Color.Lime
            Exit Sub
        End If
        If aux3 = 6 Then
            H3.BackColor = Color.Purple
            Exit Sub
        End If
        If aux3 = 7 Then
            H3.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux3 = 8 Then
            H3.BackColor = Color.Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles H4 with aux4. The reset at 8 happens before the handler returns, so the next handler
    ''' to read aux4 never sees 8.
    ''' </summary>
    Private Sub H4_Click(sender As Object, e As EventArgs) Handles H4.Click 'rotação de cores
        aux4 = aux4 + 1

        If aux4 = 1 Then
            H4.BackColor = Color.Red
            Exit Sub
        End If
        If aux4 = 2 Then
            H4.BackColor = Color.Green
            Exit Sub
        End If
        If aux4 = 3 Then
            H4.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux4 = 4 Then
            H4.BackColor = Color.Blue
            Exit Sub
        End If
        If aux4 = 5 Then
            H4.BackColor = Color.Lime
            Exit Sub
        End If
        If aux4 = 6 Then
            H4.BackColor = Color.Purple
            Exit Sub
        End If
        If aux4 = 7 Then
            H4.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux4 = 8 Then
            H4.BackColor = Color.Black
            aux4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Cycles I1 with aux1, which it shares with G1, H1 and J1, so a click here continues from the
    ''' colour step the last of those buttons reached.
    ''' </summary>
    Private Sub I1_Click(sender As Object, e As EventArgs) Handles I1.Click 'rotação de cores
        aux1 = aux1 + 1

        If aux1 = 1 Then
            I1.BackColor = Color.Red
            Exit Sub
        End If
        If aux1 = 2 Then
            I1.BackColor = Color.Green
            Exit Sub
        End If
        If aux1 = 3 Then
            I1.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux1 = 4 Then
            I1.BackColor = Color.Blue
            Exit Sub
        End If
        If aux1 = 5 Then
            I1.BackColor = Color.Lime
            Exit Sub
        End If
        If aux1 = 6 Then
            I1.BackColor = Color.Purple
            Exit Sub
        End If
        If aux1 = 7 Then
            I1.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux1 = 8 Then
            I1.BackColor = Color.Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles I2 with aux2. The handler stores no code for the chosen colour; only BackColor and
    ''' the shared counter change, and scoring works from BackColor, as Resolve1 does for the A
    ''' buttons.
    ''' </summary>
    Private Sub I2_Click(sender As Object, e As EventArgs) Handles I2.Click 'rotação de cores
        aux2 = aux2 + 1

        If aux2 = 1 Then
            I2.BackColor = Color.Red
            Exit Sub
        End If
        If aux2 = 2 Then
            I2.BackColor = Color.Green
            Exit Sub
        End If
        If aux2 = 3 Then
            I2.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux2 = 4 Then
            I2.BackColor = Color.Blue
            Exit Sub
        End If
        If aux2 = 5 Then
            I2.BackColor = Color.Lime
            Exit Sub
        End If
        If aux2 = 6 Then
            I2.BackColor = Color.Purple
            Exit Sub
        End If
        If aux2 = 7 Then
            I2.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux2 = 8 Then
            I2.BackColor = Color.Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles I3 with aux3. Starting from aux3 = 0, eight clicks on I3 alone bring it to Black with
    ''' aux3 back at 0.
    ''' </summary>
    Private Sub I3_Click(sender As Object, e As EventArgs) Handles I3.Click 'rotação de cores
        aux3 = aux3 + 1

        If aux3 = 1 Then
            I3.BackColor = Color.Red
            Exit Sub
        End If
        If aux3 = 2 Then
            I3.BackColor = Color.Green
            Exit Sub
        End If
        If aux3 = 3 Then
            I3.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux3 = 4 Then
            I3.BackColor = Color.Blue
            Exit Sub
        End If
        If aux3 = 5 Then
            I3.BackColor = Color.Lime
            Exit Sub
        End If
        If aux3 = 6 Then
            I3.BackColor = Color.Purple
            Exit Sub
        End If
        If aux3 = 7 Then
            I3.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux3 = 8 Then
            I3.BackColor = Color.Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles I4 with aux4, which it shares with F4, G4, H4 and J4.
    ''' </summary>
    Private Sub I4_Click(sender As Object, e As EventArgs) Handles I4.Click 'rotação de cores
        aux4 = aux4 + 1

        If aux4 = 1 Then
            I4.BackColor = Color.Red
            Exit Sub
        End If
        If aux4 = 2 Then
            I4.BackColor = Color.Green
            Exit Sub
        End If
        If aux4 = 3 Then
            I4.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux4 = 4 Then
            I4.BackColor = Color.Blue
            Exit Sub
        End If
        If aux4 = 5 Then
            I4.BackColor = Color.Lime
            Exit Sub
        End If
        If aux4 = 6 Then
            I4.BackColor = Color.Purple
            Exit Sub
        End If
        If aux4 = 7 Then
            I4.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux4 = 8 Then
            I4.BackColor = Color.Black
            aux4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Cycles J1 with aux1. When Resolve1 zeroes aux1, J1 keeps its last colour, so its visible
    ''' colour and the counter can disagree until the next click.
    ''' </summary>
    Private Sub J1_Click(sender As Object, e As EventArgs) Handles J1.Click 'rotação de cores
        aux1 = aux1 + 1

        If aux1 = 1 Then
            J1.BackColor = Color.Red
            Exit Sub
        End If
        If aux1 = 2 Then
            J1.BackColor = Color.Green
            Exit Sub
        End If
        If aux1 = 3 Then
            J1.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux1 = 4 Then
            J1.BackColor = Color.Blue
            Exit Sub
        End If
        If aux1 = 5 Then
            J1.BackColor = Color.Lime
            Exit Sub
        End If
        If aux1 = 6 Then
            J1.BackColor = Color.Purple
            Exit Sub
        End If
        If aux1 = 7 Then
            J1.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux1 = 8 Then
            J1.BackColor = Color.Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles J2 with aux2. The counter is incremented before the tests, so the first click from 0
    ''' already shows Red and no button is ever painted for the value 0.
    ''' </summary>
    Private Sub J2_Click(sender As Object, e As EventArgs) Handles J2.Click 'rotação de cores
        aux2 = aux2 + 1

        If aux2 = 1 Then
            J2.BackColor = Color.Red
            Exit Sub
        End If
        If aux2 = 2 Then
            J2.BackColor = Color.Green
            Exit Sub
        End If
        If aux2 = 3 Then
            J2.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux2 = 4 Then
            J2.BackColor = Color.Blue
            Exit Sub
        End If
        If aux2 = 5 Then
            J2.BackColor = Color.Lime
            Exit Sub
        End If
        If aux2 = 6 Then
            J2.BackColor = Color.Purple
            Exit Sub
        End If
        If aux2 = 7 Then
            J2.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux2 = 8 Then
            J2.BackColor = Color.Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles J3 with aux3, which it shares with F3, G3, H3 and I3.
    ''' </summary>
    Private Sub J3_Click(sender As Object, e As EventArgs) Handles J3.Click 'rotação de cores
        aux3 = aux3 + 1

        If aux3 = 1 Then
            J3.BackColor = Color.Red
            Exit Sub
        End If
        If aux3 = 2 Then
            J3.BackColor = Color.Green
            Exit Sub
        End If
        If aux3 = 3 Then
            J3.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux3 = 4 Then
            J3.BackColor = Color.Blue
            Exit Sub
        End If
        If aux3 = 5 Then
            J3.BackColor = Color.Lime
            Exit Sub
        End If
        If aux3 = 6 Then
            J3.BackColor = Color.Purple
            Exit Sub
        End If
        If aux3 = 7 Then
            J3.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux3 = 8 Then
            J3.BackColor = Color.Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Cycles J4 with aux4, using the same Red-to-Black order and the same reset at 8 as every
    ''' other colour button.
    ''' </summary>
    Private Sub J4_Click(sender As Object, e As EventArgs) Handles J4.Click 'rotação de cores
        aux4 = aux4 + 1

        If aux4 = 1 Then
            J4.BackColor = Color.Red
            Exit Sub
        End If
        If aux4 = 2 Then
            J4.BackColor = Color.Green
            Exit Sub
        End If
        If aux4 = 3 Then
            J4.BackColor = Color.Yellow
            Exit Sub
        End If
        If aux4 = 4 Then
            J4.BackColor = Color.Blue
            Exit Sub
        End If
        If aux4 = 5 Then
            J4.BackColor = Color.Lime
            Exit Sub
        End If
        If aux4 = 6 Then
            J4.BackColor = Color.Purple
            Exit Sub
        End If
        If aux4 = 7 Then
            J4.BackColor = Color.Cyan
            Exit Sub
        End If
        If aux4 = 8 Then
            J4.BackColor = Color.Black
            aux4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Starts a new game through Inicia. When WL is False the user is asked first, and answering No
    ''' leaves the current game untouched; when WL is True, Inicia runs with no prompt.
    ''' </summary>
    Private Sub Novo_Click(sender As Object, e As EventArgs) Handles Novo.Click 'confirma antes de inciar um novo jogo
        If WL = False Then
            If MsgBox("Você tem certeza de que deseja abandonar o desafio atual?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Inicia()
        Else
            Inicia()
        End If
    End Sub

    ''' <summary>
    ''' Scores the guess in A1 to A4 against S1 to S4. auxA counts positions whose code equals the
    ''' code in the same position, and auxC counts those plus codes found in another,
    ''' still-unclaimed position. Example with S = 1,2,3,4 and a guess of 2,1,3,3: position 3 is
    ''' exact (auxA 1, auxC 1), T1 = 2 claims S2 (auxC 2), and T2 = 1 claims S1 (auxC 3). T4 = 3
    ''' finds only S3, which is already matched, so CA shows 3 and AA shows 1.
    ''' </summary>
    Private Sub Resolve1_Click(sender As Object, e As EventArgs) Handles Resolve1.Click 'resolve primeiro palpite
        ' These counters and BA flags are fields that keep the previous call's values, so they are
        ' cleared before scoring. A BA flag marks a position taken by an exact match.
        auxA = 0
        auxC = 0
        BA1 = False
        BA2 = False
        BA3 = False
        BA4 = False

        ' All four colours must be chosen before scoring. The exit happens before the buttons are
        ' locked, so the player can complete the guess and press Resolve1 again.
        If A1.BackColor = Color.Transparent Or A2.BackColor = Color.Transparent Or A3.BackColor = Color.Transparent Or A4.BackColor = Color.Transparent Then
            MsgBox("Você deixou de escolher ao menos uma cor para a senha! Favor corrigir...")
            Exit Sub
        End If

        ' Turns each colour into its cycle position (Red 1 through Black 8). The tests match
        ' because the click handlers assign these same named Color values, and Color equality
        ' compares the named-colour state as well as ARGB.
        If A1.BackColor = Color.Red Then
            T1 = 1
        End If
        If A1.BackColor = Color.Green Then
            T1 = 2
        End If
        If A1.BackColor = Color.Yellow Then
            T1 = 3
        End If
        If A1.BackColor = Color.Blue Then
            T1 = 4
        End If
        If A1.BackColor = Color.Lime Then
            T1 = 5
        End If
        If A1.BackColor = Color.Purple Then
            T1 = 6
        End If
        If A1.BackColor = Color.Cyan Then
            T1 = 7
        End If
        If A1.BackColor = Color.Black Then
            T1 = 8
        End If

        If A2.BackColor = Color.Red Then
            T2 = 1
        End If
        If A2.BackColor = Color.Green Then
            T2 = 2
        End If
        If A2.BackColor = Color.Yellow Then
            T2 = 3
        End If
        If A2.BackColor = Color.Blue Then
            T2 = 4
        End If
        If A2.BackColor = Color.Lime Then
            T2 = 5
        End If
        If A2.BackColor = Color.Purple Then
            T2 = 6
        End If
        If A2.BackColor = Color.Cyan Then
            T2 = 7
        End If
        If A2.BackColor = Color.Black Then
            T2 = 8
        End If

        If A3.BackColor = Color.Red Then
            T3 = 1
        End If
        If A3.BackColor = Color.Green Then
            T3 = 2
        End If
        If A3.BackColor = Color.Yellow Then
            T3 = 3
        End If
        If A3.BackColor = Color.Blue Then
            T3 = 4
        End If
        If A3.BackColor = Color.Lime Then
            T3 = 5
        End If
        If A3.BackColor = Color.Purple Then
            T3 = 6
        End If
        If A3.BackColor = Color.Cyan Then
            T3 = 7
        End If
        If A3.BackColor = Color.Black Then
            T3 = 8
        End If

        If A4.BackColor = Color.Red Then
            T4 = 1
        End If
        If A4.BackColor = Color.Green Then
            T4 = 2
        End If
        If A4.BackColor = Color.Yellow Then
            T4 = 3
        End If
        If A4.BackColor = Color.Blue Then
            T4 = 4
        End If
        If A4.BackColor = Color.Lime Then
            T4 = 5
        End If
        If A4.BackColor = Color.Purple Then
            T4 = 6
        End If
        If A4.BackColor = Color.Cyan Then
            T4 = 7
        End If
        If A4.BackColor = Color.Black Then
            T4 = 8
        End If

        ' First pass: exact matches. Each one counts toward both totals and sets its BA flag, so
        ' the second pass can neither recount that guess position nor let another guess claim it.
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

        ' Second pass: each guess position that did not match exactly tries the other unmatched
        ' positions left to right and takes the first hit. auxT1 to auxT3 record which position
        ' each guess claimed, so later guesses skip it, and each S position is claimed at most
        ' once.
        If BA1 = False Then
            ' No earlier guess has claimed anything yet, so only the BA flags restrict T1.
            If T1 = S2 And BA2 = False Then
                auxC = auxC + 1
                auxT1 = 2
            ElseIf T1 = S3 And BA3 = False Then
                auxC = auxC + 1
                auxT1 = 3
            ElseIf T1 = S4 And BA4 = False Then
                auxC = auxC + 1
                auxT1 = 4
            End If
        End If
        If BA2 = False Then
            If T2 = S1 And BA1 = False Then
                auxC = auxC + 1
                auxT2 = 1
            ElseIf T2 = S3 And BA3 = False And auxT1 <> 3 Then
                auxC = auxC + 1
                auxT2 = 3
            ElseIf T2 = S4 And BA4 = False And auxT1 <> 4 Then
                auxC = auxC + 1
                auxT2 = 4
            End If
        End If
        If BA3 = False Then
            ' T3 checks every earlier claim on each target: auxT2 for position 1, auxT1 for
            ' position 2, and both for position 4.
            If T3 = S1 And BA1 = False And auxT2 <> 1 Then
                auxC = auxC + 1
                auxT3 = 1
            ElseIf T3 = S2 And BA2 = False And auxT1 <> 2 Then
                auxC = auxC + 1
                auxT3 = 2
            ElseIf T3 = S4 And BA4 = False And auxT1 <> 4 And auxT2 <> 4 Then
                auxC = auxC + 1
                auxT3 = 4
            End If
        End If
        ' T4 is the last guess position, so its claim needs no record. It only has to avoid
        ' positions taken by exact matches or by T1 to T3.
        If BA4 = False Then
            If T4 = S1 And BA1 = False And auxT2 <> 1 And auxT3 <> 1 Then
                auxC = auxC + 1
            ElseIf T4 = S2 And BA2 = False And auxT1 <> 2 And auxT3 <> 2 Then
                auxC = auxC + 1
            ElseIf T4 = S3 And BA3 = False And auxT1 <> 3 And auxT2 <> 3 Then
                auxC = auxC + 1
            End If
        End If


        ' CA shows exact plus misplaced matches, and AA shows exact matches alone.
        CA.Text = CStr(auxC)
        AA.Text = CStr(auxA)

        ' Zeroing the shared counters makes the first click on any colour button after this guess
        ' start at Red.
        aux1 = 0
        aux2 = 0
        aux3 = 0
        aux4 = 0

        ' The tests above read auxT1 to auxT3, which are fields, so stale values would block valid
        ' matches on the next call. The early exit for a missing colour comes before they are
        ' assigned, so it needs no reset.
        auxT1 = 0
        auxT2 = 0
        auxT3 = 0

        ' Hiding Resolve1 and disabling A1 to A4 locks this guess so it cannot be changed or
        ' scored again.
        Resolve1.Visible = False

        A1.Enabled = False
        A2.Enabled = False
        A3.Enabled = False
        A4.Enabled = False

        ' The win test reads the text just written. Four exact matches set W to 1 and call
        ' Termino, and the exit skips showing Resolve2 and enabling B1 to B4.
        If AA.Text = "4" Then
            W = 1
            Termino()
            Exit Sub
        End If

        ' Otherwise the next guess is opened: Resolve2 appears and B1 to B4 accept clicks.
        Resolve2.Visible = True

        B1.Enabled = True
        B2.Enabled = True
        B3.Enabled = True
        B4.Enabled = True
    End Sub
End Class
