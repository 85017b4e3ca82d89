<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Doze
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
        Me.Ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'M1
        '
        Me.M1.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1.ForeColor = System.Drawing.Color.Blue
        Me.M1.Location = New System.Drawing.Point(12, 20)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(606, 86)
        Me.M1.TabIndex = 0
        Me.M1.Text = "Você encontrou a tela secreta!"
        Me.M1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ok
        '
        Me.Ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok.Font = New System.Drawing.Font("Lucida Handwriting", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.Location = New System.Drawing.Point(216, 120)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(198, 53)
        Me.Ok.TabIndex = 1
        Me.Ok.Text = "OK !"
        Me.Ok.UseVisualStyleBackColor = True
        '
        'Doze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 27.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(628, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ok)
        Me.Controls.Add(Me.M1)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Doze"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "12"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents M1 As System.Windows.Forms.Label
    Friend WithEvents Ok As System.Windows.Forms.Button
End Class
