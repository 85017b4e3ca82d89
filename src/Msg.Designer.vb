<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Msg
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
        Me.R2 = New System.Windows.Forms.Label()
        Me.M2 = New System.Windows.Forms.Label()
        Me.M3 = New System.Windows.Forms.Label()
        Me.M4 = New System.Windows.Forms.Label()
        Me.R3 = New System.Windows.Forms.Label()
        Me.R1 = New System.Windows.Forms.Label()
        Me.R4 = New System.Windows.Forms.Label()
        Me.M1 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.Ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'R2
        '
        Me.R2.BackColor = System.Drawing.Color.Red
        Me.R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R2.Location = New System.Drawing.Point(267, 26)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(45, 45)
        Me.R2.TabIndex = 0
        Me.R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M2
        '
        Me.M2.Font = New System.Drawing.Font("Lucida Handwriting", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2.ForeColor = System.Drawing.Color.Green
        Me.M2.Location = New System.Drawing.Point(12, 134)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(606, 43)
        Me.M2.TabIndex = 2
        Me.M2.Text = "Você decifrou a senha em 22 minutos e"
        Me.M2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M3
        '
        Me.M3.Font = New System.Drawing.Font("Lucida Handwriting", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3.ForeColor = System.Drawing.Color.Green
        Me.M3.Location = New System.Drawing.Point(12, 177)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(606, 43)
        Me.M3.TabIndex = 3
        Me.M3.Text = "23 segundos, em sua 10ª tentativa!"
        Me.M3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M4
        '
        Me.M4.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4.ForeColor = System.Drawing.Color.Blue
        Me.M4.Location = New System.Drawing.Point(12, 220)
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(606, 43)
        Me.M4.TabIndex = 4
        Me.M4.Text = "Continue treinando!"
        Me.M4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R3
        '
        Me.R3.BackColor = System.Drawing.Color.Red
        Me.R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R3.Location = New System.Drawing.Point(318, 26)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(45, 45)
        Me.R3.TabIndex = 7
        Me.R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R1
        '
        Me.R1.BackColor = System.Drawing.Color.Red
        Me.R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R1.Location = New System.Drawing.Point(216, 26)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(45, 45)
        Me.R1.TabIndex = 12
        Me.R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R4
        '
        Me.R4.BackColor = System.Drawing.Color.Red
        Me.R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R4.Location = New System.Drawing.Point(369, 26)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(45, 45)
        Me.R4.TabIndex = 13
        Me.R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M1
        '
        Me.M1.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1.ForeColor = System.Drawing.Color.Blue
        Me.M1.Location = New System.Drawing.Point(12, 91)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(606, 43)
        Me.M1.TabIndex = 14
        Me.M1.Text = "Parabéns!!!"
        Me.M1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.White
        Me.L2.Font = New System.Drawing.Font("Cooper Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(442, 26)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(88, 45)
        Me.L2.TabIndex = 15
        Me.L2.Text = "\o/"
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.Font = New System.Drawing.Font("Cooper Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(101, 26)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(88, 45)
        Me.L1.TabIndex = 16
        Me.L1.Text = "\o/"
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ok
        '
        Me.Ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.Location = New System.Drawing.Point(216, 274)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(198, 53)
        Me.Ok.TabIndex = 1
        Me.Ok.Text = "OK !"
        Me.Ok.UseVisualStyleBackColor = True
        '
        'Msg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 27.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(628, 339)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ok)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.M1)
        Me.Controls.Add(Me.R4)
        Me.Controls.Add(Me.R1)
        Me.Controls.Add(Me.R3)
        Me.Controls.Add(Me.M4)
        Me.Controls.Add(Me.M3)
        Me.Controls.Add(Me.M2)
        Me.Controls.Add(Me.R2)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Msg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents R2 As System.Windows.Forms.Label
    Friend WithEvents M2 As System.Windows.Forms.Label
    Friend WithEvents M3 As System.Windows.Forms.Label
    Friend WithEvents M4 As System.Windows.Forms.Label
    Friend WithEvents R3 As System.Windows.Forms.Label
    Friend WithEvents R1 As System.Windows.Forms.Label
    Friend WithEvents R4 As System.Windows.Forms.Label
    Friend WithEvents M1 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents Ok As System.Windows.Forms.Button
End Class
