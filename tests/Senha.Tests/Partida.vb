Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection

''' <summary>
''' Each test starts the game as the program does: fresh default instances, and Jogo shown from a
''' scratch working directory, where the record files land.
''' </summary>
Public MustInherit Class Partida
    ''' <summary>The eight colours, in the game's numbering 1 to 8.</summary>
    Protected Shared ReadOnly Cores As Color() = {Color.Red, Color.Green, Color.Yellow, Color.Blue, Color.Lime, Color.Purple, Color.Cyan, Color.Black}
    Protected Shared ReadOnly Arquivos As String() = {"C:\Users\Public\Documents\Senha\recnometent.txt", "C:\Users\Public\Documents\Senha\recnometempo.txt",
        "C:\Users\Public\Documents\Senha\rectempotent.txt", "C:\Users\Public\Documents\Senha\rectempotempo.txt",
        "C:\Users\Public\Documents\Senha\rectenttent.txt", "C:\Users\Public\Documents\Senha\rectenttempo.txt"}
    Private pasta As String

    <SetUp>
    Public Sub Abre()
        pasta = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(pasta)
        Environment.CurrentDirectory = pasta
        Jogo.Show()
    End Sub

    <TearDown>
    Public Sub Fecha()
        Forms.Jogo = Nothing
        Forms.Recordes = Nothing
        Forms.Regrasdojogo = Nothing
        Forms.Doze = Nothing
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(pasta, True)
    End Sub

    Friend Shared ReadOnly Property Forms As Global.Senha.My.MyProject.MyForms
        Get
            Return Global.Senha.My.MyProject.Forms
        End Get
    End Property

    Protected Shared ReadOnly Property Jogo As Global.Senha.Jogo
        Get
            Return Forms.Jogo
        End Get
    End Property

    Protected Shared ReadOnly Property Recordes As Global.Senha.Recordes
        Get
            Return Forms.Recordes
        End Get
    End Property

    ''' <summary>Closes the game and starts it again, as a new run of the program would.</summary>
    Protected Shared Sub Reinicia()
        Forms.Jogo = Nothing
        Forms.Recordes = Nothing
        Jogo.Show()
    End Sub

    ''' <summary>Reads or writes one of Jogo's private fields.</summary>
    Protected Shared Property Campo(nome As String) As Object
        Get
            Return GetType(Global.Senha.Jogo).GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Jogo)
        End Get
        Set(valor As Object)
            GetType(Global.Senha.Jogo).GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Jogo, valor)
        End Set
    End Property

    ''' <summary>The hidden code, S1 to S4.</summary>
    Protected Shared Property Codigo As Integer()
        Get
            Return {CInt(Campo("S1")), CInt(Campo("S2")), CInt(Campo("S3")), CInt(Campo("S4"))}
        End Get
        Set(valor As Integer())
            For i = 1 To 4
                Campo("S" & i) = valor(i - 1)
            Next
        End Set
    End Property

    Protected Shared Function Botao(nome As String) As Button
        Return DirectCast(Jogo.Controls(nome), Button)
    End Function

    Protected Shared Function Rotulo(nome As String) As Label
        Return DirectCast(Jogo.Controls(nome), Label)
    End Function

    ''' <summary>Clicks each slot of the row until it shows the wanted colour, as a player does.</summary>
    Protected Shared Sub Pinta(linha As Char, ParamArray cores As Integer())
        For i = 1 To 4
            Dim b = Botao(linha & i)
            For n = 1 To 8
                If b.BackColor = Partida.Cores(cores(i - 1) - 1) Then Exit For
                b.PerformClick()
            Next
        Next
    End Sub

    ''' <summary>Paints the row and clicks its "Tentar".</summary>
    Protected Shared Sub Tenta(linha As Char, ParamArray cores As Integer())
        Pinta(linha, cores)
        Botao("Resolve" & (AscW(linha) - AscW("A"c) + 1)).PerformClick()
    End Sub

    ''' <summary>The code with its first colour changed: never four exact.</summary>
    Protected Shared Function Errado() As Integer()
        Dim c = Codigo
        c(0) = c(0) Mod 8 + 1
        Return c
    End Function

    ''' <summary>The clock as the four labels show it, "MM:SS".</summary>
    Protected Shared Function Relogio() As String
        Return Jogo.Min2.Text & Jogo.Min1.Text & ":" & Jogo.Seg2.Text & Jogo.Seg1.Text
    End Function

    ''' <summary>Lets the clock tick n times.</summary>
    Protected Shared Sub Tique(n As Integer)
        Dim onTick = GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For i = 1 To n
            onTick.Invoke(Jogo.Timer, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>Presses keys on the main window, each with the given modifiers held.</summary>
    Protected Shared Sub Teclas(modificadores As Keys, ParamArray teclas As Keys())
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each t In teclas
            onKeyDown.Invoke(Jogo, {New KeyEventArgs(t Or modificadores)})
        Next
    End Sub

    ''' <summary>
    ''' Runs the action and answers, in order, each modal window that it opens; a window beyond
    ''' the answers given is closed. Returns the kinds of window that opened, in order.
    ''' </summary>
    Protected Shared Function Responde(acao As Action, ParamArray respostas As Action(Of Form)()) As String()
        Dim vistas As New List(Of Form)
        Using relogio As New Timer With {.Interval = 20}
            AddHandler relogio.Tick,
                Sub()
                    Dim topo = Application.OpenForms(Application.OpenForms.Count - 1)
                    If Not topo.Modal OrElse Not topo.Visible OrElse vistas.Contains(topo) Then Return
                    vistas.Add(topo)
                    If vistas.Count <= respostas.Length Then respostas(vistas.Count - 1)(topo) Else topo.Close()
                End Sub
            relogio.Start()
            acao()
        End Using
        Return vistas.ConvertAll(Function(f) f.GetType().Name).ToArray()
    End Function

    ''' <summary>The text of a message box (Mono draws it, so it is read from its field).</summary>
    Protected Shared Function TextoDaCaixa(caixa As Form) As String
        Return CStr(caixa.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caixa))
    End Function

    Protected Shared Function Conteudos() As String()
        Return Array.ConvertAll(Arquivos, Function(a) File.ReadAllText(a))
    End Function

    ''' <summary>
    ''' Fills rows 1, 2, … of a records table ("Tent" or "Tempo") from "name|MM:SS|tries" texts.
    ''' </summary>
    Protected Shared Sub Preenche(tabela As String, ParamArray linhas As String())
        For i = 1 To linhas.Length
            Dim c = linhas(i - 1).Split("|"c)
            Recordes.Controls("N" & tabela & i).Text = c(0)
            Recordes.Controls("T" & tabela & i).Text = c(1)
            Recordes.Controls("NT" & tabela & i).Text = c(2)
        Next
    End Sub

    ''' <summary>Row i of a records table as "name|MM:SS|tries".</summary>
    Protected Shared Function Linha(tabela As String, i As Integer) As String
        Return Recordes.Controls("N" & tabela & i).Text & "|" & Recordes.Controls("T" & tabela & i).Text & "|" & Recordes.Controls("NT" & tabela & i).Text
    End Function
End Class
