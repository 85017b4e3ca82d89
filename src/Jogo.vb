<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CD As System.Windows.Forms.Label
    Friend WithEvents AC As System.Windows.Forms.Label
    Friend WithEvents CC As System.Windows.Forms.Label
    Friend WithEvents AF As System.Windows.Forms.Label
    Friend WithEvents CF As System.Windows.Forms.Label
    Friend WithEvents AE As System.Windows.Forms.Label
    Friend WithEvents CE As System.Windows.Forms.Label
    Friend WithEvents AG As System.Windows.Forms.Label
    Friend WithEvents CG As System.Windows.Forms.Label
    Friend WithEvents AH As System.Windows.Forms.Label
    Friend WithEvents CH As System.Windows.Forms.Label
    Friend WithEvents AI As System.Windows.Forms.Label
    Friend WithEvents CI As System.Windows.Forms.Label
    Friend WithEvents AJ As System.Windows.Forms.Label
    Friend WithEvents CJ As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Novo As System.Windows.Forms.Button
    Friend WithEvents Regras As System.Windows.Forms.Button
    Friend WithEvents Joia As System.Windows.Forms.PictureBox
    Friend WithEvents Min1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Seg1 As System.Windows.Forms.Label
    Friend WithEvents Min2 As System.Windows.Forms.Label
    Friend WithEvents Seg2 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents here ties the Tick handler to this timer. Tick only fires while the timer is
    ''' enabled.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Public so that the code that opens this form can set the player's name before showing it.
    ''' </summary>
    Public Nome As String 'Nome do jogador
    Dim S1, S2, S3, S4 As Integer 'Números para completar palavra oculta
    Dim auxts1, auxts2, auxtm1, auxtm2 As Integer 'variaveis auxiliares
    Dim TempoSeg, TempoDecQuintoSeg As Integer 'tempo

    Dim T1, T2, T3, T4 As Integer 'faixas aleátorias que as letras estão
    Dim W As Integer 'Cálculo para resposta certa
    Dim auxC, auxA As Integer
    Dim auxT1, auxT2, auxT3 As Integer
    Dim aux1, aux2, aux3, aux4 As Integer 'Variaveis para caso o jogador queira trocar a palavra
    Dim BA1, BA2, BA3, BA4 As Boolean 'Se o jogador deseja alterar a palavra
    Dim WL As Boolean 'Reconhece se o jogador ganhou ou perdeu o jogo
    Dim RecordeTempo, RecordeTentativa As Boolean

    ''' <summary>
    ''' One Random is kept for the whole form. On .NET Framework, new instances created close
    ''' together can share a time-based seed and repeat the same sequence.
    ''' </summary>
    Dim Aleatorio As New Random 'Gera número aleatório

    Private palavraoculta, ChriseTaltavo As String

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every control field here is Nothing, and
    ''' any code that reads them would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws, so the window handle is still released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched then. components stays Nothing when the designer has added no
            ' component that needs it, so the check avoids a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
