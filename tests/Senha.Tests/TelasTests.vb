''' <summary>
''' Covers the secondary windows opened from the main form, using the scratch setup from Partida.
''' Regras opens the rules without a modal dialog, so the clock keeps running and slots stay
''' clickable. Typing TWELVE with Ctrl and Alt held opens Doze as a modal window with the clock
''' paused until its Ok. Other keys or missing modifiers open nothing.
''' </summary>
Public Class TelasTests
    Inherits Partida

    <Test>
    Public Sub RegrasShowsTheRulesWithoutStoppingPlay()
        Jogo.A1.PerformClick()
        CollectionAssert.IsEmpty(Responde(Sub() Jogo.Regras.PerformClick()))
        Dim regras = Forms.Regrasdojogo
        Assert.IsTrue(regras.Visible And Jogo.Timer.Enabled)
        Jogo.A2.PerformClick()
        Assert.AreEqual(Color.Red, Jogo.A2.BackColor)
        regras.Fechar.PerformClick()
        Assert.IsFalse(regras.Visible)
        Jogo.Regras.PerformClick()
        Assert.IsTrue(Forms.Regrasdojogo.Visible)
    End Sub

    <Test>
    Public Sub TwelveWithCtrlAltOpensTheBonusWithTheClockStopped()
        Jogo.A1.PerformClick()
        Dim ligado = True
        CollectionAssert.AreEqual({"Doze"}, Responde(
            Sub()
                ' Ctrl is pressed alone first, then Alt is added, then each letter is typed with
                ' both held.
                Teclas(Keys.Control, Keys.ControlKey)
                Teclas(Keys.Control Or Keys.Alt, Keys.Menu, Keys.T, Keys.W, Keys.E, Keys.L, Keys.V, Keys.E)
            End Sub,
            Sub(f)
                ligado = Jogo.Timer.Enabled
                DirectCast(f, Doze).Ok.PerformClick()
            End Sub))
        Assert.IsFalse(ligado)
        Assert.IsTrue(Jogo.Timer.Enabled)
    End Sub

    <Test>
    Public Sub OtherKeysOrNoCtrlAltOpenNoBonus()
        CollectionAssert.IsEmpty(Responde(
            Sub()
                Teclas(Keys.None, Keys.T, Keys.W, Keys.E, Keys.L, Keys.V, Keys.E)
                Teclas(Keys.Alt, Keys.T, Keys.W, Keys.E, Keys.L, Keys.V, Keys.E)
                ' With both modifiers held, a single changed letter also opens nothing.
                Teclas(Keys.Control Or Keys.Alt, Keys.T, Keys.W, Keys.E, Keys.L, Keys.X, Keys.E)
            End Sub))
    End Sub
End Class
