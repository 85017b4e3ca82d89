Imports System.IO

Public Class RecordesTests
    Inherits Partida

    ''' <summary>Plays wrong guesses up to the row before, then the code on the given row.</summary>
    Private Shared Function Vence(linha As Char, ParamArray respostas As Action(Of Form)()) As String()
        ' The substring keeps the rows before linha, so "C" plays wrong guesses on A and B and
        ' wins on the third try. "A" plays none.
        For Each l In "ABCDEFGHIJ".Substring(0, AscW(linha) - AscW("A"c))
            Tenta(l, Errado())
        Next
        ' Only the winning click goes through Responde, since the result windows open from it.
        Return Responde(Sub() Tenta(linha, Codigo), respostas)
    End Function

    <Test>
    Public Sub WinningCongratulatesStopsTheClockAndOpensTheBoard()
        ' On a win, Msg opens first with the clock already stopped. NomeRec follows, so the result
        ' entered a table and Joia is already visible. The board comes last.
        Dim titulo = "", tentativa = "", ligado = True, joia = False
        CollectionAssert.AreEqual({"Msg", "NomeRec", "Recordes"}, Vence("C"c,
            Sub(f)
                Dim m = DirectCast(f, Msg)
                titulo = m.M1.Text
                tentativa = m.M3.Text
                ligado = Jogo.Timer.Enabled
                m.Ok.PerformClick()
            End Sub,
            Sub(f)
                joia = Jogo.Joia.Visible
                DirectCast(f, NomeRec).Ok.PerformClick()
            End Sub,
            Sub(f) Recordes.Fechar.PerformClick()))
        Assert.AreEqual("Parabéns!!!", titulo)
        StringAssert.EndsWith("em sua 3ª tentativa!", tentativa)
        Assert.IsFalse(ligado)
        Assert.IsTrue(joia)
    End Sub

    ''' <summary>n empty quoted name fields, each after its "|".</summary>
    Private Shared Function Vazios(n As Integer) As String
        ' Example: Vazios(2) is |""|"".
        Return String.Concat(Enumerable.Repeat("|""""", n))
    End Function

    <Test>
    Public Sub ARecordTakesTheNameAndIsWrittenToTheFiles()
        ' The tries table holds Bia with 2 and Caio with 5, and row 15 of both tables is blank. So
        ' a three-try win qualifies for both, and in the tries table it lands between them.
        Preenche("Tent", "Bia|00:10|2", "Caio|00:20|5")
        Jogo.Escreve()
        Dim tempo = "", qual = ""
        Vence("C"c,
            Sub(f)
                tempo = Relogio()
                f.Close()
            End Sub,
            Sub(f)
                Dim n = DirectCast(f, NomeRec)
                qual = n.M2.Text
                n.TNome.Text = "Ana"
                n.Ok.PerformClick()
            End Sub,
            Sub(f) f.Close())
        Assert.AreEqual("por tempo e por número de tentativas!", qual)
        Assert.AreEqual("Bia|00:10|2", Linha("Tent", 1))
        Assert.AreEqual("Ana|" & tempo & "|3", Linha("Tent", 2))
        Assert.AreEqual("Caio|00:20|5", Linha("Tent", 3))
        Assert.AreEqual("Ana|" & tempo & "|3", Linha("Tempo", 1))
        ' The names file quotes all 15 names, here 3 set and 12 empty. The tries file stores bare
        ' numbers in 15 fields, so it has 14 separators.
        Assert.AreEqual("""Bia""|""Ana""|""Caio""" & Vazios(12), File.ReadAllText(Arquivos(0)))
        Assert.AreEqual("2|3|5||||||||||||", File.ReadAllText(Arquivos(4)))
        StringAssert.StartsWith("""Ana""|""""|", File.ReadAllText(Arquivos(1)))
    End Sub

    <Test>
    Public Sub AWinThatBeatsNeitherTableAsksNoNameAndChangesNothing()
        ' Both tables are full of 00:00 and 1 try. A first-try win only ties row 15 on both, which
        ' Verifica does not count, so no name is asked.
        Dim cheia = Enumerable.Repeat("Zé|00:00|1", 15).ToArray()
        Preenche("Tent", cheia)
        Preenche("Tempo", cheia)
        Jogo.Escreve()
        Dim antes = Conteudos()
        CollectionAssert.AreEqual({"Msg", "Recordes"}, Vence("A"c, Sub(f) f.Close(), Sub(f) f.Close()))
        CollectionAssert.AreEqual(antes, Conteudos())
        Assert.AreEqual("Zé|00:00|1", Linha("Tent", 15))
        Assert.AreEqual("Zé|00:00|1", Linha("Tempo", 15))
    End Sub

    <Test>
    Public Sub RecordesTypedOpensTheBoardWithTheClockPaused()
        ' Typing "recordes" with the clock running opens the board. The clock is off while it
        ' shows and on again after Fechar.
        Jogo.A1.PerformClick()
        Dim ligado = True
        CollectionAssert.AreEqual({"Recordes"}, Responde(Sub() Teclas(Keys.None, Keys.R, Keys.E, Keys.C, Keys.O, Keys.R, Keys.D, Keys.E, Keys.S),
            Sub(f)
                ligado = Jogo.Timer.Enabled
                Recordes.Fechar.PerformClick()
            End Sub))
        Assert.IsFalse(ligado)
        Assert.IsTrue(Jogo.Timer.Enabled)
    End Sub

    <Test>
    Public Sub EachClearButtonAsksAndBlanksOnlyItsTable()
        ' Each clear button asks first. No keeps its table and file, and Yes blanks only that
        ' table.
        Preenche("Tent", "Bia|00:10|2")
        Preenche("Tempo", "Caio|00:05|4")
        Jogo.Escreve()
        Dim apaga = Function(botao As Button, resposta As DialogResult) Responde(Sub() botao.PerformClick(), Sub(f) f.DialogResult = resposta)
        Recordes.Show()
        CollectionAssert.AreEqual({"MessageBoxForm"}, apaga(Recordes.RedRecTent, DialogResult.No))
        Assert.AreEqual("Bia|00:10|2", Linha("Tent", 1))
        StringAssert.StartsWith("""Bia""|", File.ReadAllText(Arquivos(0)))

        apaga(Recordes.RedRecTent, DialogResult.Yes)
        Assert.AreEqual("||", Linha("Tent", 1))
        Assert.AreEqual("Caio|00:05|4", Linha("Tempo", 1))
        ' A blanked names file is 15 empty quoted fields: one "" and 14 more after separators.
        Assert.AreEqual("""""" & Vazios(14), File.ReadAllText(Arquivos(0)))
        StringAssert.StartsWith("""Caio""|", File.ReadAllText(Arquivos(1)))

        apaga(Recordes.RedRecTempo, DialogResult.Yes)
        Assert.AreEqual("||", Linha("Tempo", 1))
        Assert.AreEqual("""""" & Vazios(14), File.ReadAllText(Arquivos(1)))
    End Sub

    <Test>
    Public Sub WhatEscreveWritesLeReadsBackOnTheNextStart()
        Preenche("Tent", "Ana|12:34|7", "Bia|00:05|9")
        Preenche("Tempo", "Caio|00:59|10")
        ' A name holding quotes and the field separator is saved and read back unchanged.
        Recordes.NTempo2.Text = "Zé ""Ás"" | Lu"
        Jogo.Escreve()
        Reinicia()
        Assert.AreEqual("Ana|12:34|7", Linha("Tent", 1))
        Assert.AreEqual("Bia|00:05|9", Linha("Tent", 2))
        Assert.AreEqual("||", Linha("Tent", 3))
        Assert.AreEqual("Caio|00:59|10", Linha("Tempo", 1))
        Assert.AreEqual("Zé ""Ás"" | Lu", Recordes.NTempo2.Text)
        Assert.AreEqual("||", Linha("Tempo", 3))
    End Sub

    ''' <summary>Ends a round as Termino does: W tries, the clock at segundos, Verifica then Arruma.</summary>
    Private Shared Sub Registra(tentativas As Integer, segundos As Integer)
        ' W is set directly and the clock ticked, so 62 ticks give 01:02 for Verifica to read.
        Campo("W") = tentativas
        Tique(segundos)
        Jogo.Nome = "Ana"
        Jogo.Verifica()
        Jogo.Arruma()
    End Sub

    <Test>
    Public Sub ArrumaInsertsBelowTiesAndShiftsTheRowsUnder()
        ' The tries table is ordered by tries, so 4 goes after both existing 4s and D moves to row
        ' 5. The time table is ordered by time, so 01:02 goes below F's equal time and G moves
        ' down.
        Preenche("Tent", "A|00:01|2", "B|00:01|4", "C|00:01|4", "D|00:01|6")
        Preenche("Tempo", "E|00:30|1", "F|01:02|1", "G|02:00|1")
        Registra(4, 62)
        Assert.AreEqual("C|00:01|4", Linha("Tent", 3))
        Assert.AreEqual("Ana|01:02|4", Linha("Tent", 4))
        Assert.AreEqual("D|00:01|6", Linha("Tent", 5))
        Assert.AreEqual("F|01:02|1", Linha("Tempo", 2))
        Assert.AreEqual("Ana|01:02|4", Linha("Tempo", 3))
        Assert.AreEqual("G|02:00|1", Linha("Tempo", 4))
    End Sub

    <Test>
    Public Sub OnAFullTableRow15IsDroppedAndAResultNotBelowItIsLeftOut()
        ' Row i is Ni at 2i seconds with min(i,10) tries, so row 15 is N15 at 00:30 with 10 tries.
        ' Ten tries in 30 seconds only ties it, so neither table changes.
        Dim cheia = Enumerable.Range(1, 15).Select(Function(i) "N" & i & "|00:" & (i * 2).ToString("00") & "|" & Math.Min(i, 10)).ToArray()
        Preenche("Tent", cheia)
        Preenche("Tempo", cheia)
        Registra(10, 30)
        For i = 1 To 15
            Assert.AreEqual(cheia(i - 1), Linha("Tent", i))
            Assert.AreEqual(cheia(i - 1), Linha("Tempo", i))
        Next

        ' The clock starts over, so 28 ticks give 00:28. Nine tries land below the last 9 at row
        ' 10, pushing N14 to row 15. 28 seconds ties N14, so it goes to row 15 and N15 drops out.
        Jogo.Inicia()
        Registra(9, 28)
        Assert.AreEqual("Ana|00:28|9", Linha("Tent", 10))
        Assert.AreEqual(cheia(13), Linha("Tent", 15))
        Assert.AreEqual(cheia(13), Linha("Tempo", 14))
        Assert.AreEqual("Ana|00:28|9", Linha("Tempo", 15))
    End Sub

    <Test>
    Public Sub VerificaReadsRow15AsMinutesAndSeconds()
        ' Row 15's 10:00 reads as 1*600 = 600 seconds. 599 ticks give 09:59, which is 599, so it
        ' is a time record, and 4 tries beat 5.
        Dim cheia = Enumerable.Repeat("Zé|10:00|5", 15).ToArray()
        Preenche("Tent", cheia)
        Preenche("Tempo", cheia)
        Campo("W") = 4
        Tique(599)
        Jogo.Verifica()
        Assert.IsTrue(CBool(Campo("RecordeTempo")))
        Assert.IsTrue(CBool(Campo("RecordeTentativa")))
    End Sub
End Class
