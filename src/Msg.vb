''' <summary>
''' A result dialog shown at the end of a code-guessing round. The constructor receives four time
''' digits, an attempt count and four color codes. It paints the four swatches R1 to R4 with the
''' colors, then fills the message labels M1 to M4, L1 and L2 with either a losing message or a
''' congratulation that spells out the elapsed time. Tent = 0 selects the losing text. The Ok button
''' just closes the form.
''' </summary>
Public Class Msg

    ''' <summary>
    ''' T1..T4 are single time digits: units of seconds, tens of seconds, units of minutes and tens
    ''' of minutes. T holds the attempt number.
    ''' </summary>
    Private T1, T2, T3, T4, T As Integer
    ''' <summary>
    ''' Set to True whenever Tent is nonzero, including a negative value, and to False only for
    ''' zero.
    ''' </summary>
    Private Ganhou As Boolean

    Sub New(ByVal auxt1 As Integer, ByVal auxt2 As Integer, ByVal auxt3 As Integer, ByVal auxt4 As Integer, _
            ByVal Tent As Integer, ByVal S1 As Integer, ByVal S2 As Integer, ByVal S3 As Integer, ByVal S4 As Integer)

        ' Essa chamada é requerida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada de InitializeComponent().

        T1 = auxt1
        T2 = auxt2
        T3 = auxt3
        T4 = auxt4
        T = Tent

        ' Codes 1 to 8 map to fixed colors. Any other value leaves the swatch with its designer
        ' color. The same table is repeated for R2, R3 and R4 below, so a change to one mapping
        ' must be made in all four.
        If S1 = 1 Then
            R1.BackColor = Color.Red
        ElseIf S1 = 2 Then
            R1.BackColor = Color.Green
        ElseIf S1 = 3 Then
            R1.BackColor = Color.Yellow
        ElseIf S1 = 4 Then
            R1.BackColor = Color.Blue
        ElseIf S1 = 5 Then
            R1.BackColor = Color.Lime
        ElseIf S1 = 6 Then
            R1.BackColor = Color.Purple
        ElseIf S1 = 7 Then
            R1.BackColor = Color.Cyan
        ElseIf S1 = 8 Then
            R1.BackColor = Color.Black
        End If

        If S2 = 1 Then
            R2.BackColor = Color.Red
        ElseIf S2 = 2 Then
            R2.BackColor = Color.Green
        ElseIf S2 = 3 Then
            R2.BackColor = Color.Yellow
        ElseIf S2 = 4 Then
            R2.BackColor = Color.Blue
        ElseIf S2 = 5 Then
            R2.BackColor = Color.Lime
        ElseIf S2 = 6 Then
            R2.BackColor = Color.Purple
        ElseIf S2 = 7 Then
            R2.BackColor = Color.Cyan
        ElseIf S2 = 8 Then
            R2.BackColor = Color.Black
        End If

        If S3 = 1 Then
            R3.BackColor = Color.Red
        ElseIf S3 = 2 Then
            R3.BackColor = Color.Green
        ElseIf S3 = 3 Then
            R3.BackColor = Color.Yellow
        ElseIf S3 = 4 Then
            R3.BackColor = Color.Blue
        ElseIf S3 = 5 Then
            R3.BackColor = Color.Lime
        ElseIf S3 = 6 Then
            R3.BackColor = Color.Purple
        ElseIf S3 = 7 Then
            R3.BackColor = Color.Cyan
        ElseIf S3 = 8 Then
            R3.BackColor = Color.Black
        End If

        If S4 = 1 Then
            R4.BackColor = Color.Red
        ElseIf S4 = 2 Then
            R4.BackColor = Color.Green
        ElseIf S4 = 3 Then
            R4.BackColor = Color.Yellow
        ElseIf S4 = 4 Then
            R4.BackColor = Color.Blue
        ElseIf S4 = 5 Then
            R4.BackColor = Color.Lime
        ElseIf S4 = 6 Then
            R4.BackColor = Color.Purple
        ElseIf S4 = 7 Then
            R4.BackColor = Color.Cyan
        ElseIf S4 = 8 Then
            R4.BackColor = Color.Black
        End If

        ' A zero attempt count means the code was not found. Every other value takes the winning
        ' branch.
        If Tent = 0 Then

            Ganhou = False

            M2.Font = New Font(M2.Font.Name, 16, FontStyle.Bold)
            M3.Font = New Font(M3.Font.Name, 16, FontStyle.Bold)
            ' The "\o/" side labels appear only on a win, so they are blanked here.
            L1.Text = ""
            L2.Text = ""

            M1.Text = "Que pena!!!"
            M2.Text = "Você não decifrou a senha..."
            M3.Text = "Quem sabe da próxima vez?"
            M4.Text = "Continue tentando!"
            M1.ForeColor = Color.Red
            M2.ForeColor = Color.Red
            M3.ForeColor = Color.Green
            M4.ForeColor = Color.Blue
            Me.Text = "=("
        Else

            Ganhou = True

            M2.Font = New Font(M2.Font.Name, 13, FontStyle.Bold)
            M3.Font = New Font(M3.Font.Name, 13, FontStyle.Bold)
            L1.Text = "\o/"
            L2.Text = "\o/"

            M1.Text = "Parabéns!!!"
            ' The branch is picked by the highest nonzero digit. With auxt4=0, auxt3=0, auxt2=4
            ' and auxt1=7, the second branch runs.
            If auxt2 = 0 And auxt3 = 0 And auxt4 = 0 Then
                M2.Text = "Você decifrou a senha em"
                ' With exactly one second the singular "segundo" is used. Zero seconds would read
                ' "0 segundos".
                If auxt1 = 1 Then
                    M3.Text = "1 segundo, em sua " & Tent & "ª tentativa!"
                Else
                    M3.Text = auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                End If
            ElseIf auxt3 = 0 And auxt4 = 0 Then
                M2.Text = "Você decifrou a senha em"
                ' & joins the digits as text, so auxt2=4 and auxt1=7 give "47 segundos". Because
                ' auxt2 is nonzero here, there is never a leading zero.
                M3.Text = auxt2 & auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
            ElseIf auxt4 = 0 Then
                ' From here on, minutes are below ten. Exactly one minute uses the singular
                ' "minuto". When both seconds digits are zero, the seconds part is dropped, and
                ' the attempt moves up into M3.
                If auxt3 = 1 And auxt2 = 0 And auxt1 = 0 Then
                    M2.Text = "Você decifrou a senha em 1 minuto,"
                    M3.Text = "em sua " & Tent & "ª tentativa!"
                ElseIf auxt3 = 1 And auxt2 = 0 And auxt1 = 1 Then
                    M2.Text = "Você decifrou a senha em 1 minuto e"
                    M3.Text = "1 segundo, em sua " & Tent & "ª tentativa!"
                ElseIf auxt3 = 1 And auxt2 = 0 Then
                    M2.Text = "Você decifrou a senha em 1 minuto e"
                    M3.Text = auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                ElseIf auxt3 = 1 Then
                    M2.Text = "Você decifrou a senha em 1 minuto e"
                    ' With auxt3=1, auxt2=3 and auxt1=0, this shows "1 minuto e" and then "30
                    ' segundos".
                    M3.Text = auxt2 & auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                ElseIf auxt2 = 0 And auxt1 = 0 Then
                    M2.Text = "Você decifrou a senha em " & auxt3 & " minutos,"
                    M3.Text = "em sua " & Tent & "ª tentativa!"
                ElseIf auxt2 = 0 And auxt1 = 1 Then
                    M2.Text = "Você decifrou a senha em " & auxt3 & " minutos e"
                    M3.Text = "1 segundo, em sua " & Tent & "ª tentativa!"
                ElseIf auxt2 = 0 Then
                    M2.Text = "Você decifrou a senha em " & auxt3 & " minutos e"
                    M3.Text = auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                Else
                    M2.Text = "Você decifrou a senha em " & auxt3 & " minutos e"
                    M3.Text = auxt2 & auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                End If
            Else
                ' The tens-of-minutes digit is nonzero, so the minute count is at least ten and
                ' always plural. For example, auxt4=1 and auxt3=2 give "12 minutos".
                If auxt2 = 0 And auxt1 = 0 Then
                    M2.Text = "Você decifrou a senha em " & auxt4 & auxt3 & " minutos,"
                    M3.Text = "em sua " & Tent & "ª tentativa!"
                ElseIf auxt2 = 0 And auxt1 = 1 Then
                    M2.Text = "Você decifrou a senha em " & auxt4 & auxt3 & " minutos e"
                    M3.Text = "1 segundo, em sua " & Tent & "ª tentativa!"
                ElseIf auxt2 = 0 Then
                    M2.Text = "Você decifrou a senha em " & auxt4 & auxt3 & " minutos e"
                    M3.Text = auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                Else
                    M2.Text = "Você decifrou a senha em " & auxt4 & auxt3 & " minutos e"
                    M3.Text = auxt2 & auxt1 & " segundos, em sua " & Tent & "ª tentativa!"
                End If
            End If
            ' Shared footer and colors for every winning case. They are applied after the time
            ' text so that each branch above only sets M2 and M3.
            M4.Text = "Continue treinando!"
            M1.ForeColor = Color.Blue
            M2.ForeColor = Color.Green
            M3.ForeColor = Color.Green
            M4.ForeColor = Color.Blue
            Me.Text = "=D"
        End If
    End Sub

    ''' <summary>
    ''' The dialog has no result value, so closing it is the only action.
    ''' </summary>
    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Me.Close()
    End Sub
End Class
