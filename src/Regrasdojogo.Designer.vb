<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Regrasdojogo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.Texto = New System.Windows.Forms.Label()
        Me.Fechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Titulo
        '
        Me.Titulo.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.ForeColor = System.Drawing.Color.Green
        Me.Titulo.Location = New System.Drawing.Point(12, 15)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(936, 43)
        Me.Titulo.TabIndex = 0
        Me.Titulo.Text = "Regras do jogo"
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Texto
        '
        Me.Texto.Location = New System.Drawing.Point(24, 70)
        Me.Texto.Name = "Texto"
        Me.Texto.Size = New System.Drawing.Size(912, 420)
        Me.Texto.TabIndex = 1
        Me.Texto.Text = "O jogo esconde uma senha de quatro cores, sorteadas entre oito: vermelho, verde, " & _
            "amarelo, azul, verde-limão, roxo, ciano e preto. Uma cor pode se repetir." & vbCrLf & vbCrLf & _
            "Você tem dez tentativas, uma em cada linha. Clique em um espaço da linha aberta " & _
            "para passar à próxima cor." & vbCrLf & vbCrLf & _
            """Tentar"" confere a linha: mostra o número de cores corretas e, delas, o número " & _
            "de cores nas posições corretas. Com as quatro nas posições corretas, você vence." & vbCrLf & vbCrLf & _
            "O relógio começa no primeiro clique. Os recordes são guardados por número de " & _
            "tentativas e por tempo." & vbCrLf & vbCrLf & _
            """Novo jogo"" começa tudo de novo."
        '
        'Fechar
        '
        Me.Fechar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fechar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Fechar.ForeColor = System.Drawing.Color.Black
        Me.Fechar.Location = New System.Drawing.Point(415, 500)
        Me.Fechar.Name = "Fechar"
        Me.Fechar.Size = New System.Drawing.Size(130, 52)
        Me.Fechar.TabIndex = 2
        Me.Fechar.TabStop = False
        Me.Fechar.Text = "FECHAR"
        Me.Fechar.UseVisualStyleBackColor = False
        '
        'Regrasdojogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 27.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.Fechar)
        Me.Controls.Add(Me.Texto)
        Me.Controls.Add(Me.Titulo)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Regrasdojogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regras"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents Texto As System.Windows.Forms.Label
    Friend WithEvents Fechar As System.Windows.Forms.Button
End Class
