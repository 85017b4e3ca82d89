Imports System.IO

Public Class JogoTests
    Inherits Partida

    <Test>
    Public Sub StartCreatesTheRecordFilesAndOpensRowA()
        ' Showing the form in Abre is enough for each of the six record files to exist before
        ' anything is played.
        For Each a In Arquivos
            Assert.IsTrue(File.Exists(a), a)
        Next
        ' Files hold "|"-separated fields per row: names, four clock digits per row, then tries.
        ' So "0|1|2|3" reloads as 01:23 and "0|2|0|5" as 02:05.
        File.WriteAllText(Arquivos(0), "Ana|Bia")
        File.WriteAllText(Arquivos(2), "0|1|2|3|0|2|0|5")
        File.WriteAllText(Arquivos(4), "3|4")
        Reinicia()
        Assert.AreEqual("Ana|01:23|3", Linha("Tent", 1))
        Assert.AreEqual("Bia|02:05|4", Linha("Tent", 2))
        ' Row 3 has no field in any file, so all three cells stay blank.
        Assert.AreEqual("||", Linha("Tent", 3))
        ' Only row A is open: its four slots are enabled and its Tentar is visible. AscW(l) - 64
        ' turns A to J into 1 to 10.
        For Each l In "ABCDEFGHIJ"
            For i = 1 To 4
                Assert.AreEqual(l = "A"c, Botao(l & i).Enabled, l & i)
            Next
            Assert.AreEqual(l = "A"c, Botao("Resolve" & (AscW(l) - 64)).Visible, "Tentar " & l)
        Next
        ' The clock shows zero and stays stopped until the first click on a slot.
        Assert.AreEqual("00:00", Relogio())
        Assert.IsFalse(Jogo.Timer.Enabled)
    End Sub

    <Test>
    Public Sub EachClickGivesTheNextColourAndTheFirstStartsTheClock()
        ' Nine clicks on one slot walk the eight colours in Cores order and then wrap back to Red.
        ' The timer is on after each click, including the first.
        Dim vistas As New List(Of Color)
        For n = 1 To 9
            Jogo.A1.PerformClick()
            vistas.Add(Jogo.A1.BackColor)
            Assert.IsTrue(Jogo.Timer.Enabled)
        Next
        CollectionAssert.AreEqual(Cores.Concat({Color.Red}), vistas)
    End Sub

    <Test>
    Public Sub TentarScoresAFullRowAndOpensTheNext()
        ' With code 1,2,3,4 and guess 1,3,2,8, only slot 1 is exact, so A shows 1. C shows 3
        ' because colours 1, 3 and 2 are all in the code, wherever they sit, and the exact hit
        ' counts there too.
        Codigo = {1, 2, 3, 4}
        Tenta("A"c, 1, 3, 2, 8)
        Assert.AreEqual("3", Jogo.CA.Text)
        Assert.AreEqual("1", Jogo.AA.Text)
        Assert.IsFalse(Jogo.A1.Enabled Or Jogo.A4.Enabled Or Jogo.Resolve1.Visible)
        Assert.IsTrue(Jogo.B1.Enabled And Jogo.B4.Enabled And Jogo.Resolve2.Visible)
    End Sub

    <Test>
    Public Sub TentarOnARowWithAnEmptySlotAsksForTheColour()
        ' Only A1 gets a colour, so Tentar finds empty slots.
        Dim texto As String = Nothing
        Jogo.A1.PerformClick()
        CollectionAssert.AreEqual({"MessageBoxForm"}, Responde(Sub() Jogo.Resolve1.PerformClick(),
                                    Sub(f)
                                        texto = TextoDaCaixa(f)
                                        f.DialogResult = DialogResult.OK
                                    End Sub))
        StringAssert.StartsWith("Você deixou de escolher ao menos uma cor", texto)
        ' The row is not scored: it stays open, row B stays locked and CA stays blank.
        Assert.IsTrue(Jogo.Resolve1.Visible And Jogo.A2.Enabled)
        Assert.IsFalse(Jogo.Resolve2.Visible)
        Assert.AreEqual("", Jogo.CA.Text)
    End Sub

    <Test>
    Public Sub TheTenthWrongGuessShowsTheCodeAndLeavesTheRecords()
        ' The files are compared after the loss to show that a lost round writes nothing.
        Dim antes = Conteudos()
        Dim oculto = Codigo
        For Each l In "ABCDEFGHI"
            Tenta(l, Errado())
        Next
        Dim titulo As String = Nothing
        Dim mostradas As Color() = Nothing
        ' The tenth wrong guess ends the round with only Msg. NomeRec and the board never follow,
        ' and the clock and Joia are off afterwards.
        CollectionAssert.AreEqual({"Msg"}, Responde(Sub() Tenta("J"c, Errado()),
                                    Sub(f)
                                        Dim m = DirectCast(f, Msg)
                                        titulo = m.M1.Text
                                        mostradas = {m.R1.BackColor, m.R2.BackColor, m.R3.BackColor, m.R4.BackColor}
                                        m.Ok.PerformClick()
                                    End Sub))
        Assert.AreEqual("Que pena!!!", titulo)
        ' Colours are numbered 1 to 8, so colour c sits at Cores(c - 1).
        CollectionAssert.AreEqual(Array.ConvertAll(oculto, Function(c) Cores(c - 1)), mostradas)
        CollectionAssert.AreEqual(antes, Conteudos())
        Assert.IsFalse(Jogo.Timer.Enabled Or Jogo.Joia.Visible)
    End Sub

    <Test>
    Public Sub TheClockCarriesLikeAnOdometer()
        ' 59 ticks give 00:59 and one more carries into the minutes. 539 more make 599 seconds, or
        ' 09:59, and the next tick carries into the tens of minutes.
        Tique(59)
        Assert.AreEqual("00:59", Relogio())
        Tique(1)
        Assert.AreEqual("01:00", Relogio())
        Tique(539)
        Assert.AreEqual("09:59", Relogio())
        Tique(1)
        Assert.AreEqual("10:00", Relogio())
    End Sub

    <Test>
    Public Sub NovoJogoAsksDuringARoundAndNotAfterIt()
        ' One click starts a round. Answering No to Novo keeps the painted slot and row A open.
        Jogo.A1.PerformClick()
        Tique(3)
        Dim novo = Function(resposta As DialogResult) Responde(Sub() Jogo.Novo.PerformClick(), Sub(f) f.DialogResult = resposta)
        CollectionAssert.AreEqual({"MessageBoxForm"}, novo(DialogResult.No))
        Assert.AreEqual(Color.Red, Jogo.A1.BackColor)
        Assert.IsTrue(Jogo.Resolve1.Visible)

        ' The code is forced to zeros, so after Yes the 1-to-8 check shows a new code was drawn
        ' along with the cleared board and clock.
        Codigo = {0, 0, 0, 0}
        CollectionAssert.AreEqual({"MessageBoxForm"}, novo(DialogResult.Yes))
        Assert.AreEqual(Color.Transparent, Jogo.A1.BackColor)
        Assert.AreEqual("00:00", Relogio())
        Assert.IsTrue(Array.TrueForAll(Codigo, Function(c) c >= 1 And c <= 8))

        ' After a lost round, Novo resets without asking: J1 is cleared, row A reopens and row J's
        ' Tentar is hidden.
        For Each l In "ABCDEFGHI"
            Tenta(l, Errado())
        Next
        Responde(Sub() Tenta("J"c, Errado()), Sub(f) f.Close())
        CollectionAssert.IsEmpty(Responde(Sub() Jogo.Novo.PerformClick()))
        Assert.AreEqual(Color.Transparent, Jogo.J1.BackColor)
        Assert.IsTrue(Jogo.A1.Enabled And Jogo.Resolve1.Visible And Not Jogo.Resolve10.Visible)
    End Sub

    ''' <summary>
    ''' Each row has its own copy of the scoring, so each plays one case of the rules: repeated
    ''' colours in the code or the guess, and secret slots already taken by an exact hit or by an
    ''' earlier claim.
    ''' </summary>
    <Test>
    Public Sub EveryRowScoresByTheSameRules()
        ' Example: code 1,1,2,3 against 2,1,1,4 gives one exact hit in slot 2. Colours match as 2
        ' once plus 1 twice, so C is 3. Likewise 3,4,3,4 against 4,3,4,4 gives exact slot 4 and C
        ' = min(1,2) + min(3,2) = 3.
        Dim casos = {
            ({1, 2, 3, 4}, {5, 6, 7, 8}, "0", "0"),
            ({1, 1, 2, 3}, {2, 1, 1, 4}, "3", "1"),
            ({1, 2, 2, 3}, {2, 2, 1, 1}, "3", "1"),
            ({1, 2, 3, 4}, {2, 1, 2, 5}, "2", "0"),
            ({1, 2, 3, 4}, {4, 3, 2, 1}, "4", "0"),
            ({5, 5, 5, 5}, {5, 1, 1, 5}, "2", "2"),
            ({1, 2, 3, 1}, {3, 3, 3, 3}, "1", "1"),
            ({1, 1, 2, 2}, {2, 2, 1, 1}, "4", "0"),
            ({2, 1, 1, 1}, {1, 2, 2, 2}, "2", "0"),
            ({3, 4, 3, 4}, {4, 3, 4, 4}, "3", "1")}
        ' No case has four exact, so row J ends the round lost; Responde closes the window that
        ' opens.
        For i = 0 To 9
            Dim l = "ABCDEFGHIJ"(i), caso = casos(i)
            Codigo = caso.Item1
            Responde(Sub() Tenta(l, caso.Item2), Sub(f) f.Close())
            Assert.AreEqual(caso.Item3 & "/" & caso.Item4, Rotulo("C" & l).Text & "/" & Rotulo("A" & l).Text, "linha " & l)
        Next
    End Sub
End Class
