<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NomeRec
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
        Me.M1 = New System.Windows.Forms.Label()
        Me.M2 = New System.Windows.Forms.Label()
        Me.M3 = New System.Windows.Forms.Label()
        Me.TNome = New System.Windows.Forms.TextBox()
        Me.Ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'M1
        '
        Me.M1.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1.ForeColor = System.Drawing.Color.Blue
        Me.M1.Location = New System.Drawing.Point(12, 20)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(606, 43)
        Me.M1.TabIndex = 0
        Me.M1.Text = "Você bateu um recorde"
        Me.M1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M2
        '
        Me.M2.Font = New System.Drawing.Font("Lucida Handwriting", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2.ForeColor = System.Drawing.Color.Green
        Me.M2.Location = New System.Drawing.Point(12, 63)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(606, 43)
        Me.M2.TabIndex = 1
        Me.M2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M3
        '
        Me.M3.ForeColor = System.Drawing.Color.Blue
        Me.M3.Location = New System.Drawing.Point(12, 116)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(606, 35)
        Me.M3.TabIndex = 2
        Me.M3.Text = "Digite o seu nome:"
        Me.M3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TNome
        '
        Me.TNome.Location = New System.Drawing.Point(165, 156)
        Me.TNome.Name = "TNome"
        Me.TNome.Size = New System.Drawing.Size(300, 34)
        Me.TNome.TabIndex = 3
        '
        'Ok
        '
        Me.Ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.Location = New System.Drawing.Point(216, 210)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(198, 53)
        Me.Ok.TabIndex = 4
        Me.Ok.Text = "OK !"
        Me.Ok.UseVisualStyleBackColor = True
        '
        'NomeRec
        '
        Me.AcceptButton = Me.Ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 27.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(628, 280)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ok)
        Me.Controls.Add(Me.TNome)
        Me.Controls.Add(Me.M3)
        Me.Controls.Add(Me.M2)
        Me.Controls.Add(Me.M1)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NomeRec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo recorde"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents M1 As System.Windows.Forms.Label
    Friend WithEvents M2 As System.Windows.Forms.Label
    Friend WithEvents M3 As System.Windows.Forms.Label
    Friend WithEvents TNome As System.Windows.Forms.TextBox
    Friend WithEvents Ok As System.Windows.Forms.Button
End Class
