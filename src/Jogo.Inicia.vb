' Sets up the record files and the board of a colour code-guessing game, and cycles the colour of
' each guess button on every click. The board has ten rows (A to J) of four buttons, and each row
' has its own Resolve button and a pair of labels. Load first makes sure the record folder and its
' six files exist, then calls Le and Inicia in that order. Inicia clears the board, enables only
' row A and draws the four hidden values S1 to S4. The click handlers share one counter per column
' (aux1 to aux4) across all rows, and only the row A handlers start Timer.
Imports System.Drawing.Color
Imports System.Media

Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. The folder and the six files must exist before Le runs, so
    ''' they are created first, and Inicia then prepares the first round.
    ''' </summary>
    Private Sub Jogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Directory.Exists returns a Boolean, and False converts to 0 in this comparison, so the
        ' branch runs only when the folder is missing.
        If System.IO.Directory.Exists("C:\Users\Public\Documents\Senha") = 0 Then
            ' Creates the shared folder under the public documents path, so every user account on
            ' the machine uses the same record files.
            My.Computer.FileSystem.CreateDirectory("C:\Users\Public\Documents\Senha")
        End If
        ' All six record paths point into the folder ensured above. These fields are what the
        ' existence checks below test.
        arqnometent = "C:\Users\Public\Documents\Senha\recnometent.txt"
        arqnometempo = "C:\Users\Public\Documents\Senha\recnometempo.txt"
        arqtempotent = "C:\Users\Public\Documents\Senha\rectempotent.txt"
        arqtempotempo = "C:\Users\Public\Documents\Senha\rectempotempo.txt"
        arqtenttent = "C:\Users\Public\Documents\Senha\rectenttent.txt"
        arqtenttempo = "C:\Users\Public\Documents\Senha\rectenttempo.txt"
        ' AppendAllText with an empty string creates a missing file as zero bytes and leaves an
        ' existing file's content unchanged. The same pattern repeats for each of the six paths.
        If System.IO.File.Exists(arqnometent) = 0 Then
            System.IO.File.AppendAllText(arqnometent, "")
        End If
        If System.IO.File.Exists(arqnometempo) = 0 Then
            System.IO.File.AppendAllText(arqnometempo, "")
        End If
        If System.IO.File.Exists(arqtempotent) = 0 Then
            System.IO.File.AppendAllText(arqtempotent, "")
        End If
        If System.IO.File.Exists(arqtempotempo) = 0 Then
            System.IO.File.AppendAllText(arqtempotempo, "")
        End If
        If System.IO.File.Exists(arqtenttent) = 0 Then
            System.IO.File.AppendAllText(arqtenttent, "")
        End If
        If System.IO.File.Exists(arqtenttempo) = 0 Then
            System.IO.File.AppendAllText(arqtenttempo, "")
        End If
        ' Le is called only after all six files are guaranteed to exist on disk.
        Le()
        ' Inicia is called after Le, so the first round starts with whatever state Le has set.
        Inicia()
    End Sub

    ''' <summary>
    ''' Puts the game into the state of a fresh round: board cleared, first row active, clock at
    ''' zero and a new hidden combination. It is Public, so it can be called again to restart
    ''' without reloading the form.
    ''' </summary>
    Public Sub Inicia()
        ' Both record flags start False for every round, whatever the previous round left in them.
        RecordeTempo = False
        RecordeTentativa = False
        ' Clears the colour of all forty guess buttons, ten rows by four columns, so that no
        ' earlier guess stays visible.
        A1.BackColor = Transparent
        A2.BackColor = Transparent
        A3.BackColor = Transparent
        A4.BackColor = Transparent
        B1.BackColor = Transparent
        B2.BackColor = Transparent
        B3.BackColor = Transparent
        B4.BackColor = Transparent
        C1.BackColor = Transparent
        C2.BackColor = Transparent
        C3.BackColor = Transparent
        C4.BackColor = Transparent
        D1.BackColor = Transparent
        D2.BackColor = Transparent
        D3.BackColor = Transparent
        D4.BackColor = Transparent
        E1.BackColor = Transparent
        E2.BackColor = Transparent
        E3.BackColor = Transparent
        E4.BackColor = Transparent
        F1.BackColor = Transparent
        F2.BackColor = Transparent
        F3.BackColor = Transparent
        F4.BackColor = Transparent
        G1.BackColor = Transparent
        G2.BackColor = Transparent
        G3.BackColor = Transparent
        G4.BackColor = Transparent
        H1.BackColor = Transparent
        H2.BackColor = Transparent
        H3.BackColor = Transparent
        H4.BackColor = Transparent
        I1.BackColor = Transparent
        I2.BackColor = Transparent
        I3.BackColor = Transparent
        I4.BackColor = Transparent
        J1.BackColor = Transparent
        J2.BackColor = Transparent
        J3.BackColor = Transparent
        J4.BackColor = Transparent
        ' Each row has a C label and an A label, paired by the row letter (CA/AA for row A through
        ' CJ/AJ for row J). Both are emptied for all ten rows.
        CA.Text = ""
        AA.Text = ""
        CB.Text = ""
        AB.Text = ""
        CC.Text = ""
        AC.Text = ""
        CD.Text = ""
        AD.Text = ""
        CE.Text = ""
        AE.Text = ""
        CF.Text = ""
        AF.Text = ""
        CG.Text = ""
        AG.Text = ""
        CH.Text = ""
        AH.Text = ""
        CI.Text = ""
        AI.Text = ""
        CJ.Text = ""
        AJ.Text = ""
        ' Only row A accepts clicks at the start. Rows B to J stay disabled, so guesses can be
        ' entered only in the first row until other code enables the next one.
        A1.Enabled = True
        A2.Enabled = True
        A3.Enabled = True
        A4.Enabled = True
        B1.Enabled = False
        B2.Enabled = False
        B3.Enabled = False
        B4.Enabled = False
        C1.Enabled = False
        C2.Enabled = False
        C3.Enabled = False
        C4.Enabled = False
        D1.Enabled = False
        D2.Enabled = False
        D3.Enabled = False
        D4.Enabled = False
        E1.Enabled = False
        E2.Enabled = False
        E3.Enabled = False
        E4.Enabled = False
        F1.Enabled = False
        F2.Enabled = False
        F3.Enabled = False
        F4.Enabled = False
        G1.Enabled = False
        G2.Enabled = False
        G3.Enabled = False
        G4.Enabled = False
        H1.Enabled = False
        H2.Enabled = False
        H3.Enabled = False
        H4.Enabled = False
        I1.Enabled = False
        I2.Enabled = False
        I3.Enabled = False
        I4.Enabled = False
        J1.Enabled = False
        J2.Enabled = False
        J3.Enabled = False
        J4.Enabled = False
        ' Only the first row's Resolve button is shown; the other nine stay hidden, matching the
        ' row that is enabled.
        Resolve1.Visible = True
        Resolve2.Visible = False
        Resolve3.Visible = False
        Resolve4.Visible = False
        Resolve5.Visible = False
        Resolve6.Visible = False
        Resolve7.Visible = False
        Resolve8.Visible = False
        Resolve9.Visible = False
        Resolve10.Visible = False
        ' The four clock counters and their four labels are reset together, so the displayed time
        ' and the counted time both start at zero.
        auxts1 = 0
        auxts2 = 0
        auxtm1 = 0
        auxtm2 = 0
        Seg1.Text = "0"
        Seg2.Text = "0"
        Min1.Text = "0"
        Min2.Text = "0"
        ' WL is cleared and Joia is hidden at the start of every round.
        WL = False
        Joia.Visible = False
        ' Random.Next excludes its upper bound, so each of S1 to S4 is a value from 1 to 8. That
        ' is the same range the click counters reach before wrapping. The four values are drawn
        ' independently, so repeats such as 3, 3, 7, 3 are possible.
        S1 = Aleatorio.Next(1, 9)
        S2 = Aleatorio.Next(1, 9)
        S3 = Aleatorio.Next(1, 9)
        S4 = Aleatorio.Next(1, 9)
    End Sub
#Region "CliqueCores"
    ''' <summary>
    ''' Handles the first button of row A. Only row A's handlers set Timer.Enabled, so the first
    ''' click in the first row is what starts the clock.
    ''' </summary>
    Private Sub A1_Click(sender As Object, e As EventArgs) Handles A1.Click
        'Faz os botões mudarem de cor.
        Timer.Enabled = True
        ' aux1 counts clicks on column 1 and maps 1 to 8 onto Red, Green, Yellow, Blue, Lime,
        ' Purple, Cyan, Black. For example, starting from 0, three clicks give 1, 2, 3 and leave
        ' A1 Yellow.
        aux1 = aux1 + 1
        If aux1 = 1 Then
            A1.BackColor = Red
        ElseIf aux1 = 2 Then
            A1.BackColor = Green
        ElseIf aux1 = 3 Then
            A1.BackColor = Yellow
        ElseIf aux1 = 4 Then
            A1.BackColor = Blue
        ElseIf aux1 = 5 Then
            A1.BackColor = Lime
        ElseIf aux1 = 6 Then
            A1.BackColor = Purple
        ElseIf aux1 = 7 Then
            A1.BackColor = Cyan
        ElseIf aux1 = 8 Then
            ' The eighth colour is Black. The counter is set back to 0 here, so a button showing
            ' Black has counter 0, and the next click gives 1 and Red.
            A1.BackColor = Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Column 2 keeps its own counter, aux2, so clicks on A2 do not move the colour of A1, A3 or
    ''' A4.
    ''' </summary>
    Private Sub A2_Click(sender As Object, e As EventArgs) Handles A2.Click
        Timer.Enabled = True
        aux2 = aux2 + 1
        If aux2 = 1 Then
            A2.BackColor = Red
        ElseIf aux2 = 2 Then
            A2.BackColor = Green
        ElseIf aux2 = 3 Then
            A2.BackColor = Yellow
        ElseIf aux2 = 4 Then
            A2.BackColor = Blue
        ElseIf aux2 = 5 Then
            A2.BackColor = Lime
        ElseIf aux2 = 6 Then
            A2.BackColor = Purple
        ElseIf aux2 = 7 Then
            A2.BackColor = Cyan
        ElseIf aux2 = 8 Then
            ' Same wrap as column 1: Black leaves aux2 at 0, and the following click restarts at
            ' Red.
            A2.BackColor = Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Column 3 uses aux3 and follows the same eight-step cycle as the other columns.
    ''' </summary>
    Private Sub A3_Click(sender As Object, e As EventArgs) Handles A3.Click
        Timer.Enabled = True
        aux3 = aux3 + 1
        If aux3 = 1 Then
            A3.BackColor = Red
        ElseIf aux3 = 2 Then
            A3.BackColor = Green
        ElseIf aux3 = 3 Then
            A3.BackColor = Yellow
        ElseIf aux3 = 4 Then
            A3.BackColor = Blue
        ElseIf aux3 = 5 Then
            A3.BackColor = Lime
        ElseIf aux3 = 6 Then
            A3.BackColor = Purple
        ElseIf aux3 = 7 Then
            A3.BackColor = Cyan
        ElseIf aux3 = 8 Then
            A3.BackColor = Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Column 4 uses aux4. With the other three handlers of row A, it starts Timer on any click in
    ''' the first row.
    ''' </summary>
    Private Sub A4_Click(sender As Object, e As EventArgs) Handles A4.Click
        Timer.Enabled = True
        aux4 = aux4 + 1
        If aux4 = 1 Then
            A4.BackColor = Red
        ElseIf aux4 = 2 Then
            A4.BackColor = Green
        ElseIf aux4 = 3 Then
            A4.BackColor = Yellow
        ElseIf aux4 = 4 Then
            A4.BackColor = Blue
        ElseIf aux4 = 5 Then
            A4.BackColor = Lime
        ElseIf aux4 = 6 Then
            A4.BackColor = Purple
        ElseIf aux4 = 7 Then
            A4.BackColor = Cyan
        ElseIf aux4 = 8 Then
            A4.BackColor = Black
            ' After Black, aux4 returns to 0, so the next click on any column 4 button shows Red.
            aux4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Row B handlers do not touch Timer. B1 also uses aux1, the same counter as A1. If A1 was left
    ''' Green (aux1 = 2), the first click on B1 makes aux1 3 and shows Yellow, not Red.
    ''' </summary>
    Private Sub B1_Click(sender As Object, e As EventArgs) Handles B1.Click
        aux1 = aux1 + 1
        If aux1 = 1 Then
            B1.BackColor = Red
        ElseIf aux1 = 2 Then
            B1.BackColor = Green
        ElseIf aux1 = 3 Then
            B1.BackColor = Yellow
        ElseIf aux1 = 4 Then
            B1.BackColor = Blue
        ElseIf aux1 = 5 Then
            B1.BackColor = Lime
        ElseIf aux1 = 6 Then
            B1.BackColor = Purple
        ElseIf aux1 = 7 Then
            B1.BackColor = Cyan
        ElseIf aux1 = 8 Then
            B1.BackColor = Black
            ' The wrap to 0 updates the shared aux1, so it also sets where the next column 1
            ' button in a later row will start.
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' B2 continues from whatever value aux2 was left at by the column 2 button of the row above.
    ''' </summary>
    Private Sub B2_Click(sender As Object, e As EventArgs) Handles B2.Click
        aux2 = aux2 + 1
        If aux2 = 1 Then
            B2.BackColor = Red
        ElseIf aux2 = 2 Then
            B2.BackColor = Green
        ElseIf aux2 = 3 Then
            B2.BackColor = Yellow
        ElseIf aux2 = 4 Then
            B2.BackColor = Blue
        ElseIf aux2 = 5 Then
            B2.BackColor = Lime
        ElseIf aux2 = 6 Then
            B2.BackColor = Purple
        ElseIf aux2 = 7 Then
            B2.BackColor = Cyan
        ElseIf aux2 = 8 Then
            B2.BackColor = Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' B3 advances aux3, the counter that every column 3 button shares.
    ''' </summary>
    Private Sub B3_Click(sender As Object, e As EventArgs) Handles B3.Click
        aux3 = aux3 + 1
        If aux3 = 1 Then
            B3.BackColor = Red
        ElseIf aux3 = 2 Then
            B3.BackColor = Green
        ElseIf aux3 = 3 Then
            B3.BackColor = Yellow
        ElseIf aux3 = 4 Then
            B3.BackColor = Blue
        ElseIf aux3 = 5 Then
            B3.BackColor = Lime
        ElseIf aux3 = 6 Then
            B3.BackColor = Purple
        ElseIf aux3 = 7 Then
            B3.BackColor = Cyan
        ElseIf aux3 = 8 Then
            B3.BackColor = Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' B4 advances aux4. The colour it shows depends on the count held over from A4, not only on
    ''' clicks made on B4.
    ''' </summary>
    Private Sub B4_Click(sender As Object, e As EventArgs) Handles B4.Click
        aux4 = aux4 + 1
        If aux4 = 1 Then
            B4.BackColor = Red
        ElseIf aux4 = 2 Then
            B4.BackColor = Green
        ElseIf aux4 = 3 Then
            B4.BackColor = Yellow
        ElseIf aux4 = 4 Then
            B4.BackColor = Blue
        ElseIf aux4 = 5 Then
            B4.BackColor = Lime
        ElseIf aux4 = 6 Then
            B4.BackColor = Purple
        ElseIf aux4 = 7 Then
            B4.BackColor = Cyan
        ElseIf aux4 = 8 Then
            B4.BackColor = Black
            aux4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Row C follows the same scheme: C1 moves aux1, and its colour is the one for the new counter
    ''' value.
    ''' </summary>
    Private Sub C1_Click(sender As Object, e As EventArgs) Handles C1.Click
        aux1 = aux1 + 1
        If aux1 = 1 Then
            C1.BackColor = Red
        ElseIf aux1 = 2 Then
            C1.BackColor = Green
        ElseIf aux1 = 3 Then
            C1.BackColor = Yellow
        ElseIf aux1 = 4 Then
            C1.BackColor = Blue
        ElseIf aux1 = 5 Then
            C1.BackColor = Lime
        ElseIf aux1 = 6 Then
            C1.BackColor = Purple
        ElseIf aux1 = 7 Then
            C1.BackColor = Cyan
        ElseIf aux1 = 8 Then
            C1.BackColor = Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' C2 advances aux2. Because the counter is shared, the colour it shows depends on clicks made
    ''' in earlier rows of column 2 too.
    ''' </summary>
    Private Sub C2_Click(sender As Object, e As EventArgs) Handles C2.Click
        aux2 = aux2 + 1
        If aux2 = 1 Then
            C2.BackColor = Red
        ElseIf aux2 = 2 Then
            C2.BackColor = Green
        ElseIf aux2 = 3 Then
            C2.BackColor = Yellow
        ElseIf aux2 = 4 Then
            C2.BackColor = Blue
        ElseIf aux2 = 5 Then
            C2.BackColor = Lime
        ElseIf aux2 = 6 Then
            C2.BackColor = Purple
        ElseIf aux2 = 7 Then
            C2.BackColor = Cyan
        ElseIf aux2 = 8 Then
            C2.BackColor = Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' C3 uses aux3. After seven clicks in total on column 3 since the last Black, the counter is 7
    ''' and the button shows Cyan.
    ''' </summary>
    Private Sub C3_Click(sender As Object, e As EventArgs) Handles C3.Click
        aux3 = aux3 + 1
        If aux3 = 1 Then
            C3.BackColor = Red
        ElseIf aux3 = 2 Then
            C3.BackColor = Green
        ElseIf aux3 = 3 Then
            C3.BackColor = Yellow
        ElseIf aux3 = 4 Then
            C3.BackColor = Blue
        ElseIf aux3 = 5 Then
            C3.BackColor = Lime
        ElseIf aux3 = 6 Then
            C3.BackColor = Purple
        ElseIf aux3 = 7 Then
            C3.BackColor = Cyan
        ElseIf aux3 = 8 Then
            C3.BackColor = Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' C4 uses aux4. Eight clicks in total since the last wrap give Black and reset the counter to
    ''' 0.
    ''' </summary>
    Private Sub C4_Click(sender As Object, e As EventArgs) Handles C4.Click
        aux4 = aux4 + 1
        If aux4 = 1 Then
            C4.BackColor = Red
        ElseIf aux4 = 2 Then
            C4.BackColor = Green
        ElseIf aux4 = 3 Then
            C4.BackColor = Yellow
        ElseIf aux4 = 4 Then
            C4.BackColor = Blue
        ElseIf aux4 = 5 Then
            C4.BackColor = Lime
        ElseIf aux4 = 6 Then
            C4.BackColor = Purple
        ElseIf aux4 = 7 Then
            C4.BackColor = Cyan
        ElseIf aux4 = 8 Then
            C4.BackColor = Black
            aux4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Row D repeats the same cycle, and D1 reads and updates aux1.
    ''' </summary>
    Private Sub D1_Click(sender As Object, e As EventArgs) Handles D1.Click
        aux1 = aux1 + 1
        If aux1 = 1 Then
            D1.BackColor = Red
        ElseIf aux1 = 2 Then
            D1.BackColor = Green
        ElseIf aux1 = 3 Then
            D1.BackColor = Yellow
        ElseIf aux1 = 4 Then
            D1.BackColor = Blue
        ElseIf aux1 = 5 Then
            D1.BackColor = Lime
        ElseIf aux1 = 6 Then
            D1.BackColor = Purple
        ElseIf aux1 = 7 Then
            D1.BackColor = Cyan
        ElseIf aux1 = 8 Then
            D1.BackColor = Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' D2 advances the shared column 2 counter, aux2, through the same eight colours.
    ''' </summary>
    Private Sub D2_Click(sender As Object, e As EventArgs) Handles D2.Click
        aux2 = aux2 + 1
        If aux2 = 1 Then
            D2.BackColor = Red
        ElseIf aux2 = 2 Then
            D2.BackColor = Green
        ElseIf aux2 = 3 Then
            D2.BackColor = Yellow
        ElseIf aux2 = 4 Then
            D2.BackColor = Blue
        ElseIf aux2 = 5 Then
            D2.BackColor = Lime
        ElseIf aux2 = 6 Then
            D2.BackColor = Purple
        ElseIf aux2 = 7 Then
            D2.BackColor = Cyan
        ElseIf aux2 = 8 Then
            D2.BackColor = Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' D3 uses aux3. A value of 5 after the increment gives Lime.
    ''' </summary>
    Private Sub D3_Click(sender As Object, e As EventArgs) Handles D3.Click
        aux3 = aux3 + 1
        If aux3 = 1 Then
            D3.BackColor = Red
        ElseIf aux3 = 2 Then
            D3.BackColor = Green
        ElseIf aux3 = 3 Then
            D3.BackColor = Yellow
        ElseIf aux3 = 4 Then
            D3.BackColor = Blue
        ElseIf aux3 = 5 Then
            D3.BackColor = Lime
        ElseIf aux3 = 6 Then
            D3.BackColor = Purple
        ElseIf aux3 = 7 Then
            D3.BackColor = Cyan
        ElseIf aux3 = 8 Then
            D3.BackColor = Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' D4 uses aux4. A value of 6 after the increment gives Purple.
    ''' </summary>
    Private Sub D4_Click(sender As Object, e As EventArgs) Handles D4.Click
        aux4 = aux4 + 1
        If aux4 = 1 Then
            D4.BackColor = Red
        ElseIf aux4 = 2 Then
            D4.BackColor = Green
        ElseIf aux4 = 3 Then
            D4.BackColor = Yellow
        ElseIf aux4 = 4 Then
            D4.BackColor = Blue
        ElseIf aux4 = 5 Then
            D4.BackColor = Lime
        ElseIf aux4 = 6 Then
            D4.BackColor = Purple
        ElseIf aux4 = 7 Then
            D4.BackColor = Cyan
        ElseIf aux4 = 8 Then
            D4.BackColor = Black
            aux4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Row E: E1 moves aux1 and colours itself from the new value.
    ''' </summary>
    Private Sub E1_Click(sender As Object, e As EventArgs) Handles E1.Click
        aux1 = aux1 + 1
        If aux1 = 1 Then
            E1.BackColor = Red
        ElseIf aux1 = 2 Then
            E1.BackColor = Green
        ElseIf aux1 = 3 Then
            E1.BackColor = Yellow
        ElseIf aux1 = 4 Then
            E1.BackColor = Blue
        ElseIf aux1 = 5 Then
            E1.BackColor = Lime
        ElseIf aux1 = 6 Then
            E1.BackColor = Purple
        ElseIf aux1 = 7 Then
            E1.BackColor = Cyan
        ElseIf aux1 = 8 Then
            E1.BackColor = Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' E2 moves aux2. A value of 4 after the increment gives Blue.
    ''' </summary>
    Private Sub E2_Click(sender As Object, e As EventArgs) Handles E2.Click
        aux2 = aux2 + 1
        If aux2 = 1 Then
            E2.BackColor = Red
        ElseIf aux2 = 2 Then
            E2.BackColor = Green
        ElseIf aux2 = 3 Then
            E2.BackColor = Yellow
        ElseIf aux2 = 4 Then
            E2.BackColor = Blue
        ElseIf aux2 = 5 Then
            E2.BackColor = Lime
        ElseIf aux2 = 6 Then
            E2.BackColor = Purple
        ElseIf aux2 = 7 Then
            E2.BackColor = Cyan
        ElseIf aux2 = 8 Then
            E2.BackColor = Black
            aux2 = 0
        End If
    End Sub
    ''' <summary>
    ''' E3 moves aux3 and wraps it to 0 when Black is reached.
    ''' </summary>
    Private Sub E3_Click(sender As Object, e As EventArgs) Handles E3.Click
        aux3 = aux3 + 1
        If aux3 = 1 Then
            E3.BackColor = Red
        ElseIf aux3 = 2 Then
            E3.BackColor = Green
        ElseIf aux3 = 3 Then
            E3.BackColor = Yellow
        ElseIf aux3 = 4 Then
            E3.BackColor = Blue
        ElseIf aux3 = 5 Then
            E3.BackColor = Lime
        ElseIf aux3 = 6 Then
            E3.BackColor = Purple
        ElseIf aux3 = 7 Then
            E3.BackColor = Cyan
        ElseIf aux3 = 8 Then
            E3.BackColor = Black
            aux3 = 0
        End If
    End Sub
    ''' <summary>
    ''' E4 moves aux4, the counter also used by A4 through D4.
    ''' </summary>
    Private Sub E4_Click(sender As Object, e As EventArgs) Handles E4.Click
        aux4 = aux4 + 1
        If aux4 = 1 Then
            E4.BackColor = Red
        ElseIf aux4 = 2 Then
            E4.BackColor = Green
        ElseIf aux4 = 3 Then
            E4.BackColor = Yellow
        ElseIf aux4 = 4 Then
            E4.BackColor = Blue
        ElseIf aux4 = 5 Then
            E4.BackColor = Lime
        ElseIf aux4 = 6 Then
            E4.BackColor = Purple
        ElseIf aux4 = 7 Then
            E4.BackColor = Cyan
        ElseIf aux4 = 8 Then
            E4.BackColor = Black
            aux4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Row F: F1 continues the shared column 1 count. A value of 1 after the increment gives Red.
    ''' </summary>
    Private Sub F1_Click(sender As Object, e As EventArgs) Handles F1.Click
        aux1 = aux1 + 1
        If aux1 = 1 Then
            F1.BackColor = Red
        ElseIf aux1 = 2 Then
            F1.BackColor = Green
        ElseIf aux1 = 3 Then
            F1.BackColor = Yellow
        ElseIf aux1 = 4 Then
            F1.BackColor = Blue
        ElseIf aux1 = 5 Then
            F1.BackColor = Lime
        ElseIf aux1 = 6 Then
            F1.BackColor = Purple
        ElseIf aux1 = 7 Then
            F1.BackColor = Cyan
        ElseIf aux1 = 8 Then
            F1.BackColor = Black
            aux1 = 0
        End If
    End Sub
    ''' <summary>
    ''' F2 continues aux2. Reaching 8 shows Black and sets the counter back to 0.
    ''' </summary>
    Private Sub F2_Click(sender As Object, e As EventArgs) Handles F2.Click
        aux2 = aux2 + 1
        If aux2 = 1 Then
            F2.BackColor = Red
        ElseIf aux2 = 2 Then
            F2.BackColor = Green
        ElseIf aux2 = 3 Then
            F2.BackColor = Yellow
        ElseIf aux2 = 4 Then
            F2.BackColor = Blue
        ElseIf aux2 = 5 Then
            F2.BackColor = Lime
        ElseIf aux2 = 6 Then
            F2.BackColor = Purple
        ElseIf aux2 = 7 Then
            F2.BackColor = Cyan
        ElseIf aux2 = 8 Then
            F2.BackColor = Black
            aux2 = 0
        End If
    End Sub
#End Region


End Class
