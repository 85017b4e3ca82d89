<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Recordes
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NTent1 = New System.Windows.Forms.Label()
        Me.TTent1 = New System.Windows.Forms.Label()
        Me.NTTent1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NTTempo1 = New System.Windows.Forms.Label()
        Me.TTempo1 = New System.Windows.Forms.Label()
        Me.NTempo1 = New System.Windows.Forms.Label()
        Me.NTTempo2 = New System.Windows.Forms.Label()
        Me.TTempo2 = New System.Windows.Forms.Label()
        Me.NTempo2 = New System.Windows.Forms.Label()
        Me.NTTent2 = New System.Windows.Forms.Label()
        Me.TTent2 = New System.Windows.Forms.Label()
        Me.NTent2 = New System.Windows.Forms.Label()
        Me.NTTempo4 = New System.Windows.Forms.Label()
        Me.TTempo4 = New System.Windows.Forms.Label()
        Me.NTempo4 = New System.Windows.Forms.Label()
        Me.NTTent4 = New System.Windows.Forms.Label()
        Me.TTent4 = New System.Windows.Forms.Label()
        Me.NTent4 = New System.Windows.Forms.Label()
        Me.NTTempo3 = New System.Windows.Forms.Label()
        Me.TTempo3 = New System.Windows.Forms.Label()
        Me.NTempo3 = New System.Windows.Forms.Label()
        Me.NTTent3 = New System.Windows.Forms.Label()
        Me.TTent3 = New System.Windows.Forms.Label()
        Me.NTent3 = New System.Windows.Forms.Label()
        Me.NTTempo8 = New System.Windows.Forms.Label()
        Me.TTempo8 = New System.Windows.Forms.Label()
        Me.NTempo8 = New System.Windows.Forms.Label()
        Me.NTTent8 = New System.Windows.Forms.Label()
        Me.TTent8 = New System.Windows.Forms.Label()
        Me.NTent8 = New System.Windows.Forms.Label()
        Me.NTTempo7 = New System.Windows.Forms.Label()
        Me.TTempo7 = New System.Windows.Forms.Label()
        Me.NTempo7 = New System.Windows.Forms.Label()
        Me.NTTent7 = New System.Windows.Forms.Label()
        Me.TTent7 = New System.Windows.Forms.Label()
        Me.NTent7 = New System.Windows.Forms.Label()
        Me.NTTempo6 = New System.Windows.Forms.Label()
        Me.TTempo6 = New System.Windows.Forms.Label()
        Me.NTempo6 = New System.Windows.Forms.Label()
        Me.NTTent6 = New System.Windows.Forms.Label()
        Me.TTent6 = New System.Windows.Forms.Label()
        Me.NTent6 = New System.Windows.Forms.Label()
        Me.NTTempo5 = New System.Windows.Forms.Label()
        Me.TTempo5 = New System.Windows.Forms.Label()
        Me.NTempo5 = New System.Windows.Forms.Label()
        Me.NTTent5 = New System.Windows.Forms.Label()
        Me.TTent5 = New System.Windows.Forms.Label()
        Me.NTent5 = New System.Windows.Forms.Label()
        Me.NTTempo12 = New System.Windows.Forms.Label()
        Me.TTempo12 = New System.Windows.Forms.Label()
        Me.NTempo12 = New System.Windows.Forms.Label()
        Me.NTTent12 = New System.Windows.Forms.Label()
        Me.TTent12 = New System.Windows.Forms.Label()
        Me.NTent12 = New System.Windows.Forms.Label()
        Me.NTTempo11 = New System.Windows.Forms.Label()
        Me.TTempo11 = New System.Windows.Forms.Label()
        Me.NTempo11 = New System.Windows.Forms.Label()
        Me.NTTent11 = New System.Windows.Forms.Label()
        Me.TTent11 = New System.Windows.Forms.Label()
        Me.NTent11 = New System.Windows.Forms.Label()
        Me.NTTempo10 = New System.Windows.Forms.Label()
        Me.TTempo10 = New System.Windows.Forms.Label()
        Me.NTempo10 = New System.Windows.Forms.Label()
        Me.NTTent10 = New System.Windows.Forms.Label()
        Me.TTent10 = New System.Windows.Forms.Label()
        Me.NTent10 = New System.Windows.Forms.Label()
        Me.NTTempo9 = New System.Windows.Forms.Label()
        Me.TTempo9 = New System.Windows.Forms.Label()
        Me.NTempo9 = New System.Windows.Forms.Label()
        Me.NTTent9 = New System.Windows.Forms.Label()
        Me.TTent9 = New System.Windows.Forms.Label()
        Me.NTent9 = New System.Windows.Forms.Label()
        Me.NTTempo15 = New System.Windows.Forms.Label()
        Me.TTempo15 = New System.Windows.Forms.Label()
        Me.NTempo15 = New System.Windows.Forms.Label()
        Me.NTTent15 = New System.Windows.Forms.Label()
        Me.TTent15 = New System.Windows.Forms.Label()
        Me.NTent15 = New System.Windows.Forms.Label()
        Me.NTTempo14 = New System.Windows.Forms.Label()
        Me.TTempo14 = New System.Windows.Forms.Label()
        Me.NTempo14 = New System.Windows.Forms.Label()
        Me.NTTent14 = New System.Windows.Forms.Label()
        Me.TTent14 = New System.Windows.Forms.Label()
        Me.NTent14 = New System.Windows.Forms.Label()
        Me.NTTempo13 = New System.Windows.Forms.Label()
        Me.TTempo13 = New System.Windows.Forms.Label()
        Me.NTempo13 = New System.Windows.Forms.Label()
        Me.NTTent13 = New System.Windows.Forms.Label()
        Me.TTent13 = New System.Windows.Forms.Label()
        Me.NTent13 = New System.Windows.Forms.Label()
        Me.RedRecTent = New System.Windows.Forms.Button()
        Me.RedRecTempo = New System.Windows.Forms.Button()
        Me.Fechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Lucida Handwriting", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(432, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "POR NÚMERO DE TENTATIVAS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Lucida Handwriting", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(517, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 31)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "POR TEMPO"
        '
        'NTent1
        '
        Me.NTent1.AutoSize = True
        Me.NTent1.BackColor = System.Drawing.Color.Transparent
        Me.NTent1.ForeColor = System.Drawing.Color.Red
        Me.NTent1.Location = New System.Drawing.Point(12, 100)
        Me.NTent1.Name = "NTent1"
        Me.NTent1.Size = New System.Drawing.Size(212, 27)
        Me.NTent1.TabIndex = 2
        Me.NTent1.Text = "WWWWWWWWWW"
        '
        'TTent1
        '
        Me.TTent1.AutoSize = True
        Me.TTent1.BackColor = System.Drawing.Color.Transparent
        Me.TTent1.ForeColor = System.Drawing.Color.Black
        Me.TTent1.Location = New System.Drawing.Point(244, 100)
        Me.TTent1.Name = "TTent1"
        Me.TTent1.Size = New System.Drawing.Size(80, 27)
        Me.TTent1.TabIndex = 12
        Me.TTent1.Text = "00:00"
        '
        'NTTent1
        '
        Me.NTTent1.BackColor = System.Drawing.Color.Transparent
        Me.NTTent1.ForeColor = System.Drawing.Color.Red
        Me.NTTent1.Location = New System.Drawing.Point(342, 100)
        Me.NTTent1.Name = "NTTent1"
        Me.NTTent1.Size = New System.Drawing.Size(95, 27)
        Me.NTTent1.TabIndex = 13
        Me.NTTent1.Text = "10"
        Me.NTTent1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(346, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 19)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Número de"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(245, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 19)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Tempo:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(13, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Nome:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(346, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 19)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "tentativas:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(851, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 19)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "tentativas:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(851, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 19)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Número de"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(750, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 19)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Tempo:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Lucida Handwriting", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(518, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 19)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Nome:"
        '
        'NTTempo1
        '
        Me.NTTempo1.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo1.ForeColor = System.Drawing.Color.Black
        Me.NTTempo1.Location = New System.Drawing.Point(847, 100)
        Me.NTTempo1.Name = "NTTempo1"
        Me.NTTempo1.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo1.TabIndex = 20
        Me.NTTempo1.Text = "10"
        Me.NTTempo1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo1
        '
        Me.TTempo1.AutoSize = True
        Me.TTempo1.BackColor = System.Drawing.Color.Transparent
        Me.TTempo1.ForeColor = System.Drawing.Color.Red
        Me.TTempo1.Location = New System.Drawing.Point(749, 100)
        Me.TTempo1.Name = "TTempo1"
        Me.TTempo1.Size = New System.Drawing.Size(80, 27)
        Me.TTempo1.TabIndex = 19
        Me.TTempo1.Text = "00:00"
        '
        'NTempo1
        '
        Me.NTempo1.AutoSize = True
        Me.NTempo1.BackColor = System.Drawing.Color.Transparent
        Me.NTempo1.ForeColor = System.Drawing.Color.Red
        Me.NTempo1.Location = New System.Drawing.Point(517, 100)
        Me.NTempo1.Name = "NTempo1"
        Me.NTempo1.Size = New System.Drawing.Size(212, 27)
        Me.NTempo1.TabIndex = 18
        Me.NTempo1.Text = "WWWWWWWWWW"
        '
        'NTTempo2
        '
        Me.NTTempo2.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo2.ForeColor = System.Drawing.Color.Black
        Me.NTTempo2.Location = New System.Drawing.Point(847, 127)
        Me.NTTempo2.Name = "NTTempo2"
        Me.NTTempo2.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo2.TabIndex = 30
        Me.NTTempo2.Text = "10"
        Me.NTTempo2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo2
        '
        Me.TTempo2.AutoSize = True
        Me.TTempo2.BackColor = System.Drawing.Color.Transparent
        Me.TTempo2.ForeColor = System.Drawing.Color.Red
        Me.TTempo2.Location = New System.Drawing.Point(749, 127)
        Me.TTempo2.Name = "TTempo2"
        Me.TTempo2.Size = New System.Drawing.Size(80, 27)
        Me.TTempo2.TabIndex = 29
        Me.TTempo2.Text = "00:00"
        '
        'NTempo2
        '
        Me.NTempo2.AutoSize = True
        Me.NTempo2.BackColor = System.Drawing.Color.Transparent
        Me.NTempo2.ForeColor = System.Drawing.Color.Red
        Me.NTempo2.Location = New System.Drawing.Point(517, 127)
        Me.NTempo2.Name = "NTempo2"
        Me.NTempo2.Size = New System.Drawing.Size(212, 27)
        Me.NTempo2.TabIndex = 28
        Me.NTempo2.Text = "WWWWWWWWWW"
        '
        'NTTent2
        '
        Me.NTTent2.BackColor = System.Drawing.Color.Transparent
        Me.NTTent2.ForeColor = System.Drawing.Color.Red
        Me.NTTent2.Location = New System.Drawing.Point(342, 127)
        Me.NTTent2.Name = "NTTent2"
        Me.NTTent2.Size = New System.Drawing.Size(95, 27)
        Me.NTTent2.TabIndex = 27
        Me.NTTent2.Text = "10"
        Me.NTTent2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent2
        '
        Me.TTent2.AutoSize = True
        Me.TTent2.BackColor = System.Drawing.Color.Transparent
        Me.TTent2.ForeColor = System.Drawing.Color.Black
        Me.TTent2.Location = New System.Drawing.Point(244, 127)
        Me.TTent2.Name = "TTent2"
        Me.TTent2.Size = New System.Drawing.Size(80, 27)
        Me.TTent2.TabIndex = 26
        Me.TTent2.Text = "00:00"
        '
        'NTent2
        '
        Me.NTent2.AutoSize = True
        Me.NTent2.BackColor = System.Drawing.Color.Transparent
        Me.NTent2.ForeColor = System.Drawing.Color.Red
        Me.NTent2.Location = New System.Drawing.Point(12, 127)
        Me.NTent2.Name = "NTent2"
        Me.NTent2.Size = New System.Drawing.Size(212, 27)
        Me.NTent2.TabIndex = 25
        Me.NTent2.Text = "WWWWWWWWWW"
        '
        'NTTempo4
        '
        Me.NTTempo4.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo4.ForeColor = System.Drawing.Color.Black
        Me.NTTempo4.Location = New System.Drawing.Point(847, 181)
        Me.NTTempo4.Name = "NTTempo4"
        Me.NTTempo4.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo4.TabIndex = 42
        Me.NTTempo4.Text = "10"
        Me.NTTempo4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo4
        '
        Me.TTempo4.AutoSize = True
        Me.TTempo4.BackColor = System.Drawing.Color.Transparent
        Me.TTempo4.ForeColor = System.Drawing.Color.Red
        Me.TTempo4.Location = New System.Drawing.Point(749, 181)
        Me.TTempo4.Name = "TTempo4"
        Me.TTempo4.Size = New System.Drawing.Size(80, 27)
        Me.TTempo4.TabIndex = 41
        Me.TTempo4.Text = "00:00"
        '
        'NTempo4
        '
        Me.NTempo4.AutoSize = True
        Me.NTempo4.BackColor = System.Drawing.Color.Transparent
        Me.NTempo4.ForeColor = System.Drawing.Color.Red
        Me.NTempo4.Location = New System.Drawing.Point(517, 181)
        Me.NTempo4.Name = "NTempo4"
        Me.NTempo4.Size = New System.Drawing.Size(212, 27)
        Me.NTempo4.TabIndex = 40
        Me.NTempo4.Text = "WWWWWWWWWW"
        '
        'NTTent4
        '
        Me.NTTent4.BackColor = System.Drawing.Color.Transparent
        Me.NTTent4.ForeColor = System.Drawing.Color.Red
        Me.NTTent4.Location = New System.Drawing.Point(342, 181)
        Me.NTTent4.Name = "NTTent4"
        Me.NTTent4.Size = New System.Drawing.Size(95, 27)
        Me.NTTent4.TabIndex = 39
        Me.NTTent4.Text = "10"
        Me.NTTent4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent4
        '
        Me.TTent4.AutoSize = True
        Me.TTent4.BackColor = System.Drawing.Color.Transparent
        Me.TTent4.ForeColor = System.Drawing.Color.Black
        Me.TTent4.Location = New System.Drawing.Point(244, 181)
        Me.TTent4.Name = "TTent4"
        Me.TTent4.Size = New System.Drawing.Size(80, 27)
        Me.TTent4.TabIndex = 38
        Me.TTent4.Text = "00:00"
        '
        'NTent4
        '
        Me.NTent4.AutoSize = True
        Me.NTent4.BackColor = System.Drawing.Color.Transparent
        Me.NTent4.ForeColor = System.Drawing.Color.Red
        Me.NTent4.Location = New System.Drawing.Point(12, 181)
        Me.NTent4.Name = "NTent4"
        Me.NTent4.Size = New System.Drawing.Size(212, 27)
        Me.NTent4.TabIndex = 37
        Me.NTent4.Text = "WWWWWWWWWW"
        '
        'NTTempo3
        '
        Me.NTTempo3.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo3.ForeColor = System.Drawing.Color.Black
        Me.NTTempo3.Location = New System.Drawing.Point(847, 154)
        Me.NTTempo3.Name = "NTTempo3"
        Me.NTTempo3.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo3.TabIndex = 36
        Me.NTTempo3.Text = "10"
        Me.NTTempo3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo3
        '
        Me.TTempo3.AutoSize = True
        Me.TTempo3.BackColor = System.Drawing.Color.Transparent
        Me.TTempo3.ForeColor = System.Drawing.Color.Red
        Me.TTempo3.Location = New System.Drawing.Point(749, 154)
        Me.TTempo3.Name = "TTempo3"
        Me.TTempo3.Size = New System.Drawing.Size(80, 27)
        Me.TTempo3.TabIndex = 35
        Me.TTempo3.Text = "00:00"
        '
        'NTempo3
        '
        Me.NTempo3.AutoSize = True
        Me.NTempo3.BackColor = System.Drawing.Color.Transparent
        Me.NTempo3.ForeColor = System.Drawing.Color.Red
        Me.NTempo3.Location = New System.Drawing.Point(517, 154)
        Me.NTempo3.Name = "NTempo3"
        Me.NTempo3.Size = New System.Drawing.Size(212, 27)
        Me.NTempo3.TabIndex = 34
        Me.NTempo3.Text = "WWWWWWWWWW"
        '
        'NTTent3
        '
        Me.NTTent3.BackColor = System.Drawing.Color.Transparent
        Me.NTTent3.ForeColor = System.Drawing.Color.Red
        Me.NTTent3.Location = New System.Drawing.Point(342, 154)
        Me.NTTent3.Name = "NTTent3"
        Me.NTTent3.Size = New System.Drawing.Size(95, 27)
        Me.NTTent3.TabIndex = 33
        Me.NTTent3.Text = "10"
        Me.NTTent3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent3
        '
        Me.TTent3.AutoSize = True
        Me.TTent3.BackColor = System.Drawing.Color.Transparent
        Me.TTent3.ForeColor = System.Drawing.Color.Black
        Me.TTent3.Location = New System.Drawing.Point(244, 154)
        Me.TTent3.Name = "TTent3"
        Me.TTent3.Size = New System.Drawing.Size(80, 27)
        Me.TTent3.TabIndex = 32
        Me.TTent3.Text = "00:00"
        '
        'NTent3
        '
        Me.NTent3.AutoSize = True
        Me.NTent3.BackColor = System.Drawing.Color.Transparent
        Me.NTent3.ForeColor = System.Drawing.Color.Red
        Me.NTent3.Location = New System.Drawing.Point(12, 154)
        Me.NTent3.Name = "NTent3"
        Me.NTent3.Size = New System.Drawing.Size(212, 27)
        Me.NTent3.TabIndex = 31
        Me.NTent3.Text = "WWWWWWWWWW"
        '
        'NTTempo8
        '
        Me.NTTempo8.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo8.ForeColor = System.Drawing.Color.Black
        Me.NTTempo8.Location = New System.Drawing.Point(847, 289)
        Me.NTTempo8.Name = "NTTempo8"
        Me.NTTempo8.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo8.TabIndex = 66
        Me.NTTempo8.Text = "10"
        Me.NTTempo8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo8
        '
        Me.TTempo8.AutoSize = True
        Me.TTempo8.BackColor = System.Drawing.Color.Transparent
        Me.TTempo8.ForeColor = System.Drawing.Color.Red
        Me.TTempo8.Location = New System.Drawing.Point(749, 289)
        Me.TTempo8.Name = "TTempo8"
        Me.TTempo8.Size = New System.Drawing.Size(80, 27)
        Me.TTempo8.TabIndex = 65
        Me.TTempo8.Text = "00:00"
        '
        'NTempo8
        '
        Me.NTempo8.AutoSize = True
        Me.NTempo8.BackColor = System.Drawing.Color.Transparent
        Me.NTempo8.ForeColor = System.Drawing.Color.Red
        Me.NTempo8.Location = New System.Drawing.Point(517, 289)
        Me.NTempo8.Name = "NTempo8"
        Me.NTempo8.Size = New System.Drawing.Size(212, 27)
        Me.NTempo8.TabIndex = 64
        Me.NTempo8.Text = "WWWWWWWWWW"
        '
        'NTTent8
        '
        Me.NTTent8.BackColor = System.Drawing.Color.Transparent
        Me.NTTent8.ForeColor = System.Drawing.Color.Red
        Me.NTTent8.Location = New System.Drawing.Point(342, 289)
        Me.NTTent8.Name = "NTTent8"
        Me.NTTent8.Size = New System.Drawing.Size(95, 27)
        Me.NTTent8.TabIndex = 63
        Me.NTTent8.Text = "10"
        Me.NTTent8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent8
        '
        Me.TTent8.AutoSize = True
        Me.TTent8.BackColor = System.Drawing.Color.Transparent
        Me.TTent8.ForeColor = System.Drawing.Color.Black
        Me.TTent8.Location = New System.Drawing.Point(244, 289)
        Me.TTent8.Name = "TTent8"
        Me.TTent8.Size = New System.Drawing.Size(80, 27)
        Me.TTent8.TabIndex = 62
        Me.TTent8.Text = "00:00"
        '
        'NTent8
        '
        Me.NTent8.AutoSize = True
        Me.NTent8.BackColor = System.Drawing.Color.Transparent
        Me.NTent8.ForeColor = System.Drawing.Color.Red
        Me.NTent8.Location = New System.Drawing.Point(12, 289)
        Me.NTent8.Name = "NTent8"
        Me.NTent8.Size = New System.Drawing.Size(212, 27)
        Me.NTent8.TabIndex = 61
        Me.NTent8.Text = "WWWWWWWWWW"
        '
        'NTTempo7
        '
        Me.NTTempo7.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo7.ForeColor = System.Drawing.Color.Black
        Me.NTTempo7.Location = New System.Drawing.Point(847, 262)
        Me.NTTempo7.Name = "NTTempo7"
        Me.NTTempo7.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo7.TabIndex = 60
        Me.NTTempo7.Text = "10"
        Me.NTTempo7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo7
        '
        Me.TTempo7.AutoSize = True
        Me.TTempo7.BackColor = System.Drawing.Color.Transparent
        Me.TTempo7.ForeColor = System.Drawing.Color.Red
        Me.TTempo7.Location = New System.Drawing.Point(749, 262)
        Me.TTempo7.Name = "TTempo7"
        Me.TTempo7.Size = New System.Drawing.Size(80, 27)
        Me.TTempo7.TabIndex = 59
        Me.TTempo7.Text = "00:00"
        '
        'NTempo7
        '
        Me.NTempo7.AutoSize = True
        Me.NTempo7.BackColor = System.Drawing.Color.Transparent
        Me.NTempo7.ForeColor = System.Drawing.Color.Red
        Me.NTempo7.Location = New System.Drawing.Point(517, 262)
        Me.NTempo7.Name = "NTempo7"
        Me.NTempo7.Size = New System.Drawing.Size(212, 27)
        Me.NTempo7.TabIndex = 58
        Me.NTempo7.Text = "WWWWWWWWWW"
        '
        'NTTent7
        '
        Me.NTTent7.BackColor = System.Drawing.Color.Transparent
        Me.NTTent7.ForeColor = System.Drawing.Color.Red
        Me.NTTent7.Location = New System.Drawing.Point(342, 262)
        Me.NTTent7.Name = "NTTent7"
        Me.NTTent7.Size = New System.Drawing.Size(95, 27)
        Me.NTTent7.TabIndex = 57
        Me.NTTent7.Text = "10"
        Me.NTTent7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent7
        '
        Me.TTent7.AutoSize = True
        Me.TTent7.BackColor = System.Drawing.Color.Transparent
        Me.TTent7.ForeColor = System.Drawing.Color.Black
        Me.TTent7.Location = New System.Drawing.Point(244, 262)
        Me.TTent7.Name = "TTent7"
        Me.TTent7.Size = New System.Drawing.Size(80, 27)
        Me.TTent7.TabIndex = 56
        Me.TTent7.Text = "00:00"
        '
        'NTent7
        '
        Me.NTent7.AutoSize = True
        Me.NTent7.BackColor = System.Drawing.Color.Transparent
        Me.NTent7.ForeColor = System.Drawing.Color.Red
        Me.NTent7.Location = New System.Drawing.Point(12, 262)
        Me.NTent7.Name = "NTent7"
        Me.NTent7.Size = New System.Drawing.Size(212, 27)
        Me.NTent7.TabIndex = 55
        Me.NTent7.Text = "WWWWWWWWWW"
        '
        'NTTempo6
        '
        Me.NTTempo6.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo6.ForeColor = System.Drawing.Color.Black
        Me.NTTempo6.Location = New System.Drawing.Point(847, 235)
        Me.NTTempo6.Name = "NTTempo6"
        Me.NTTempo6.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo6.TabIndex = 54
        Me.NTTempo6.Text = "10"
        Me.NTTempo6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo6
        '
        Me.TTempo6.AutoSize = True
        Me.TTempo6.BackColor = System.Drawing.Color.Transparent
        Me.TTempo6.ForeColor = System.Drawing.Color.Red
        Me.TTempo6.Location = New System.Drawing.Point(749, 235)
        Me.TTempo6.Name = "TTempo6"
        Me.TTempo6.Size = New System.Drawing.Size(80, 27)
        Me.TTempo6.TabIndex = 53
        Me.TTempo6.Text = "00:00"
        '
        'NTempo6
        '
        Me.NTempo6.AutoSize = True
        Me.NTempo6.BackColor = System.Drawing.Color.Transparent
        Me.NTempo6.ForeColor = System.Drawing.Color.Red
        Me.NTempo6.Location = New System.Drawing.Point(517, 235)
        Me.NTempo6.Name = "NTempo6"
        Me.NTempo6.Size = New System.Drawing.Size(212, 27)
        Me.NTempo6.TabIndex = 52
        Me.NTempo6.Text = "WWWWWWWWWW"
        '
        'NTTent6
        '
        Me.NTTent6.BackColor = System.Drawing.Color.Transparent
        Me.NTTent6.ForeColor = System.Drawing.Color.Red
        Me.NTTent6.Location = New System.Drawing.Point(342, 235)
        Me.NTTent6.Name = "NTTent6"
        Me.NTTent6.Size = New System.Drawing.Size(95, 27)
        Me.NTTent6.TabIndex = 51
        Me.NTTent6.Text = "10"
        Me.NTTent6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent6
        '
        Me.TTent6.AutoSize = True
        Me.TTent6.BackColor = System.Drawing.Color.Transparent
        Me.TTent6.ForeColor = System.Drawing.Color.Black
        Me.TTent6.Location = New System.Drawing.Point(244, 235)
        Me.TTent6.Name = "TTent6"
        Me.TTent6.Size = New System.Drawing.Size(80, 27)
        Me.TTent6.TabIndex = 50
        Me.TTent6.Text = "00:00"
        '
        'NTent6
        '
        Me.NTent6.AutoSize = True
        Me.NTent6.BackColor = System.Drawing.Color.Transparent
        Me.NTent6.ForeColor = System.Drawing.Color.Red
        Me.NTent6.Location = New System.Drawing.Point(12, 235)
        Me.NTent6.Name = "NTent6"
        Me.NTent6.Size = New System.Drawing.Size(212, 27)
        Me.NTent6.TabIndex = 49
        Me.NTent6.Text = "WWWWWWWWWW"
        '
        'NTTempo5
        '
        Me.NTTempo5.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo5.ForeColor = System.Drawing.Color.Black
        Me.NTTempo5.Location = New System.Drawing.Point(847, 208)
        Me.NTTempo5.Name = "NTTempo5"
        Me.NTTempo5.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo5.TabIndex = 48
        Me.NTTempo5.Text = "10"
        Me.NTTempo5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo5
        '
        Me.TTempo5.AutoSize = True
        Me.TTempo5.BackColor = System.Drawing.Color.Transparent
        Me.TTempo5.ForeColor = System.Drawing.Color.Red
        Me.TTempo5.Location = New System.Drawing.Point(749, 208)
        Me.TTempo5.Name = "TTempo5"
        Me.TTempo5.Size = New System.Drawing.Size(80, 27)
        Me.TTempo5.TabIndex = 47
        Me.TTempo5.Text = "00:00"
        '
        'NTempo5
        '
        Me.NTempo5.AutoSize = True
        Me.NTempo5.BackColor = System.Drawing.Color.Transparent
        Me.NTempo5.ForeColor = System.Drawing.Color.Red
        Me.NTempo5.Location = New System.Drawing.Point(517, 208)
        Me.NTempo5.Name = "NTempo5"
        Me.NTempo5.Size = New System.Drawing.Size(212, 27)
        Me.NTempo5.TabIndex = 46
        Me.NTempo5.Text = "WWWWWWWWWW"
        '
        'NTTent5
        '
        Me.NTTent5.BackColor = System.Drawing.Color.Transparent
        Me.NTTent5.ForeColor = System.Drawing.Color.Red
        Me.NTTent5.Location = New System.Drawing.Point(342, 208)
        Me.NTTent5.Name = "NTTent5"
        Me.NTTent5.Size = New System.Drawing.Size(95, 27)
        Me.NTTent5.TabIndex = 45
        Me.NTTent5.Text = "10"
        Me.NTTent5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent5
        '
        Me.TTent5.AutoSize = True
        Me.TTent5.BackColor = System.Drawing.Color.Transparent
        Me.TTent5.ForeColor = System.Drawing.Color.Black
        Me.TTent5.Location = New System.Drawing.Point(244, 208)
        Me.TTent5.Name = "TTent5"
        Me.TTent5.Size = New System.Drawing.Size(80, 27)
        Me.TTent5.TabIndex = 44
        Me.TTent5.Text = "00:00"
        '
        'NTent5
        '
        Me.NTent5.AutoSize = True
        Me.NTent5.BackColor = System.Drawing.Color.Transparent
        Me.NTent5.ForeColor = System.Drawing.Color.Red
        Me.NTent5.Location = New System.Drawing.Point(12, 208)
        Me.NTent5.Name = "NTent5"
        Me.NTent5.Size = New System.Drawing.Size(212, 27)
        Me.NTent5.TabIndex = 43
        Me.NTent5.Text = "WWWWWWWWWW"
        '
        'NTTempo12
        '
        Me.NTTempo12.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo12.ForeColor = System.Drawing.Color.Black
        Me.NTTempo12.Location = New System.Drawing.Point(847, 397)
        Me.NTTempo12.Name = "NTTempo12"
        Me.NTTempo12.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo12.TabIndex = 90
        Me.NTTempo12.Text = "10"
        Me.NTTempo12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo12
        '
        Me.TTempo12.AutoSize = True
        Me.TTempo12.BackColor = System.Drawing.Color.Transparent
        Me.TTempo12.ForeColor = System.Drawing.Color.Red
        Me.TTempo12.Location = New System.Drawing.Point(749, 397)
        Me.TTempo12.Name = "TTempo12"
        Me.TTempo12.Size = New System.Drawing.Size(80, 27)
        Me.TTempo12.TabIndex = 89
        Me.TTempo12.Text = "00:00"
        '
        'NTempo12
        '
        Me.NTempo12.AutoSize = True
        Me.NTempo12.BackColor = System.Drawing.Color.Transparent
        Me.NTempo12.ForeColor = System.Drawing.Color.Red
        Me.NTempo12.Location = New System.Drawing.Point(517, 397)
        Me.NTempo12.Name = "NTempo12"
        Me.NTempo12.Size = New System.Drawing.Size(212, 27)
        Me.NTempo12.TabIndex = 88
        Me.NTempo12.Text = "WWWWWWWWWW"
        '
        'NTTent12
        '
        Me.NTTent12.BackColor = System.Drawing.Color.Transparent
        Me.NTTent12.ForeColor = System.Drawing.Color.Red
        Me.NTTent12.Location = New System.Drawing.Point(342, 397)
        Me.NTTent12.Name = "NTTent12"
        Me.NTTent12.Size = New System.Drawing.Size(95, 27)
        Me.NTTent12.TabIndex = 87
        Me.NTTent12.Text = "10"
        Me.NTTent12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent12
        '
        Me.TTent12.AutoSize = True
        Me.TTent12.BackColor = System.Drawing.Color.Transparent
        Me.TTent12.ForeColor = System.Drawing.Color.Black
        Me.TTent12.Location = New System.Drawing.Point(244, 397)
        Me.TTent12.Name = "TTent12"
        Me.TTent12.Size = New System.Drawing.Size(80, 27)
        Me.TTent12.TabIndex = 86
        Me.TTent12.Text = "00:00"
        '
        'NTent12
        '
        Me.NTent12.AutoSize = True
        Me.NTent12.BackColor = System.Drawing.Color.Transparent
        Me.NTent12.ForeColor = System.Drawing.Color.Red
        Me.NTent12.Location = New System.Drawing.Point(12, 397)
        Me.NTent12.Name = "NTent12"
        Me.NTent12.Size = New System.Drawing.Size(212, 27)
        Me.NTent12.TabIndex = 85
        Me.NTent12.Text = "WWWWWWWWWW"
        '
        'NTTempo11
        '
        Me.NTTempo11.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo11.ForeColor = System.Drawing.Color.Black
        Me.NTTempo11.Location = New System.Drawing.Point(847, 370)
        Me.NTTempo11.Name = "NTTempo11"
        Me.NTTempo11.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo11.TabIndex = 84
        Me.NTTempo11.Text = "10"
        Me.NTTempo11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo11
        '
        Me.TTempo11.AutoSize = True
        Me.TTempo11.BackColor = System.Drawing.Color.Transparent
        Me.TTempo11.ForeColor = System.Drawing.Color.Red
        Me.TTempo11.Location = New System.Drawing.Point(749, 370)
        Me.TTempo11.Name = "TTempo11"
        Me.TTempo11.Size = New System.Drawing.Size(80, 27)
        Me.TTempo11.TabIndex = 83
        Me.TTempo11.Text = "00:00"
        '
        'NTempo11
        '
        Me.NTempo11.AutoSize = True
        Me.NTempo11.BackColor = System.Drawing.Color.Transparent
        Me.NTempo11.ForeColor = System.Drawing.Color.Red
        Me.NTempo11.Location = New System.Drawing.Point(517, 370)
        Me.NTempo11.Name = "NTempo11"
        Me.NTempo11.Size = New System.Drawing.Size(212, 27)
        Me.NTempo11.TabIndex = 82
        Me.NTempo11.Text = "WWWWWWWWWW"
        '
        'NTTent11
        '
        Me.NTTent11.BackColor = System.Drawing.Color.Transparent
        Me.NTTent11.ForeColor = System.Drawing.Color.Red
        Me.NTTent11.Location = New System.Drawing.Point(342, 370)
        Me.NTTent11.Name = "NTTent11"
        Me.NTTent11.Size = New System.Drawing.Size(95, 27)
        Me.NTTent11.TabIndex = 81
        Me.NTTent11.Text = "10"
        Me.NTTent11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent11
        '
        Me.TTent11.AutoSize = True
        Me.TTent11.BackColor = System.Drawing.Color.Transparent
        Me.TTent11.ForeColor = System.Drawing.Color.Black
        Me.TTent11.Location = New System.Drawing.Point(244, 370)
        Me.TTent11.Name = "TTent11"
        Me.TTent11.Size = New System.Drawing.Size(80, 27)
        Me.TTent11.TabIndex = 80
        Me.TTent11.Text = "00:00"
        '
        'NTent11
        '
        Me.NTent11.AutoSize = True
        Me.NTent11.BackColor = System.Drawing.Color.Transparent
        Me.NTent11.ForeColor = System.Drawing.Color.Red
        Me.NTent11.Location = New System.Drawing.Point(12, 370)
        Me.NTent11.Name = "NTent11"
        Me.NTent11.Size = New System.Drawing.Size(212, 27)
        Me.NTent11.TabIndex = 79
        Me.NTent11.Text = "WWWWWWWWWW"
        '
        'NTTempo10
        '
        Me.NTTempo10.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo10.ForeColor = System.Drawing.Color.Black
        Me.NTTempo10.Location = New System.Drawing.Point(847, 343)
        Me.NTTempo10.Name = "NTTempo10"
        Me.NTTempo10.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo10.TabIndex = 78
        Me.NTTempo10.Text = "10"
        Me.NTTempo10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo10
        '
        Me.TTempo10.AutoSize = True
        Me.TTempo10.BackColor = System.Drawing.Color.Transparent
        Me.TTempo10.ForeColor = System.Drawing.Color.Red
        Me.TTempo10.Location = New System.Drawing.Point(749, 343)
        Me.TTempo10.Name = "TTempo10"
        Me.TTempo10.Size = New System.Drawing.Size(80, 27)
        Me.TTempo10.TabIndex = 77
        Me.TTempo10.Text = "00:00"
        '
        'NTempo10
        '
        Me.NTempo10.AutoSize = True
        Me.NTempo10.BackColor = System.Drawing.Color.Transparent
        Me.NTempo10.ForeColor = System.Drawing.Color.Red
        Me.NTempo10.Location = New System.Drawing.Point(517, 343)
        Me.NTempo10.Name = "NTempo10"
        Me.NTempo10.Size = New System.Drawing.Size(212, 27)
        Me.NTempo10.TabIndex = 76
        Me.NTempo10.Text = "WWWWWWWWWW"
        '
        'NTTent10
        '
        Me.NTTent10.BackColor = System.Drawing.Color.Transparent
        Me.NTTent10.ForeColor = System.Drawing.Color.Red
        Me.NTTent10.Location = New System.Drawing.Point(342, 343)
        Me.NTTent10.Name = "NTTent10"
        Me.NTTent10.Size = New System.Drawing.Size(95, 27)
        Me.NTTent10.TabIndex = 75
        Me.NTTent10.Text = "10"
        Me.NTTent10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent10
        '
        Me.TTent10.AutoSize = True
        Me.TTent10.BackColor = System.Drawing.Color.Transparent
        Me.TTent10.ForeColor = System.Drawing.Color.Black
        Me.TTent10.Location = New System.Drawing.Point(244, 343)
        Me.TTent10.Name = "TTent10"
        Me.TTent10.Size = New System.Drawing.Size(80, 27)
        Me.TTent10.TabIndex = 74
        Me.TTent10.Text = "00:00"
        '
        'NTent10
        '
        Me.NTent10.AutoSize = True
        Me.NTent10.BackColor = System.Drawing.Color.Transparent
        Me.NTent10.ForeColor = System.Drawing.Color.Red
        Me.NTent10.Location = New System.Drawing.Point(12, 343)
        Me.NTent10.Name = "NTent10"
        Me.NTent10.Size = New System.Drawing.Size(212, 27)
        Me.NTent10.TabIndex = 73
        Me.NTent10.Text = "WWWWWWWWWW"
        '
        'NTTempo9
        '
        Me.NTTempo9.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo9.ForeColor = System.Drawing.Color.Black
        Me.NTTempo9.Location = New System.Drawing.Point(847, 316)
        Me.NTTempo9.Name = "NTTempo9"
        Me.NTTempo9.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo9.TabIndex = 72
        Me.NTTempo9.Text = "10"
        Me.NTTempo9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo9
        '
        Me.TTempo9.AutoSize = True
        Me.TTempo9.BackColor = System.Drawing.Color.Transparent
        Me.TTempo9.ForeColor = System.Drawing.Color.Red
        Me.TTempo9.Location = New System.Drawing.Point(749, 316)
        Me.TTempo9.Name = "TTempo9"
        Me.TTempo9.Size = New System.Drawing.Size(80, 27)
        Me.TTempo9.TabIndex = 71
        Me.TTempo9.Text = "00:00"
        '
        'NTempo9
        '
        Me.NTempo9.AutoSize = True
        Me.NTempo9.BackColor = System.Drawing.Color.Transparent
        Me.NTempo9.ForeColor = System.Drawing.Color.Red
        Me.NTempo9.Location = New System.Drawing.Point(517, 316)
        Me.NTempo9.Name = "NTempo9"
        Me.NTempo9.Size = New System.Drawing.Size(212, 27)
        Me.NTempo9.TabIndex = 70
        Me.NTempo9.Text = "WWWWWWWWWW"
        '
        'NTTent9
        '
        Me.NTTent9.BackColor = System.Drawing.Color.Transparent
        Me.NTTent9.ForeColor = System.Drawing.Color.Red
        Me.NTTent9.Location = New System.Drawing.Point(342, 316)
        Me.NTTent9.Name = "NTTent9"
        Me.NTTent9.Size = New System.Drawing.Size(95, 27)
        Me.NTTent9.TabIndex = 69
        Me.NTTent9.Text = "10"
        Me.NTTent9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent9
        '
        Me.TTent9.AutoSize = True
        Me.TTent9.BackColor = System.Drawing.Color.Transparent
        Me.TTent9.ForeColor = System.Drawing.Color.Black
        Me.TTent9.Location = New System.Drawing.Point(244, 316)
        Me.TTent9.Name = "TTent9"
        Me.TTent9.Size = New System.Drawing.Size(80, 27)
        Me.TTent9.TabIndex = 68
        Me.TTent9.Text = "00:00"
        '
        'NTent9
        '
        Me.NTent9.AutoSize = True
        Me.NTent9.BackColor = System.Drawing.Color.Transparent
        Me.NTent9.ForeColor = System.Drawing.Color.Red
        Me.NTent9.Location = New System.Drawing.Point(12, 316)
        Me.NTent9.Name = "NTent9"
        Me.NTent9.Size = New System.Drawing.Size(212, 27)
        Me.NTent9.TabIndex = 67
        Me.NTent9.Text = "WWWWWWWWWW"
        '
        'NTTempo15
        '
        Me.NTTempo15.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo15.ForeColor = System.Drawing.Color.Black
        Me.NTTempo15.Location = New System.Drawing.Point(847, 478)
        Me.NTTempo15.Name = "NTTempo15"
        Me.NTTempo15.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo15.TabIndex = 108
        Me.NTTempo15.Text = "10"
        Me.NTTempo15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo15
        '
        Me.TTempo15.AutoSize = True
        Me.TTempo15.BackColor = System.Drawing.Color.Transparent
        Me.TTempo15.ForeColor = System.Drawing.Color.Red
        Me.TTempo15.Location = New System.Drawing.Point(749, 478)
        Me.TTempo15.Name = "TTempo15"
        Me.TTempo15.Size = New System.Drawing.Size(80, 27)
        Me.TTempo15.TabIndex = 107
        Me.TTempo15.Text = "00:00"
        '
        'NTempo15
        '
        Me.NTempo15.AutoSize = True
        Me.NTempo15.BackColor = System.Drawing.Color.Transparent
        Me.NTempo15.ForeColor = System.Drawing.Color.Red
        Me.NTempo15.Location = New System.Drawing.Point(517, 478)
        Me.NTempo15.Name = "NTempo15"
        Me.NTempo15.Size = New System.Drawing.Size(212, 27)
        Me.NTempo15.TabIndex = 106
        Me.NTempo15.Text = "WWWWWWWWWW"
        '
        'NTTent15
        '
        Me.NTTent15.BackColor = System.Drawing.Color.Transparent
        Me.NTTent15.ForeColor = System.Drawing.Color.Red
        Me.NTTent15.Location = New System.Drawing.Point(342, 478)
        Me.NTTent15.Name = "NTTent15"
        Me.NTTent15.Size = New System.Drawing.Size(95, 27)
        Me.NTTent15.TabIndex = 105
        Me.NTTent15.Text = "10"
        Me.NTTent15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent15
        '
        Me.TTent15.AutoSize = True
        Me.TTent15.BackColor = System.Drawing.Color.Transparent
        Me.TTent15.ForeColor = System.Drawing.Color.Black
        Me.TTent15.Location = New System.Drawing.Point(244, 478)
        Me.TTent15.Name = "TTent15"
        Me.TTent15.Size = New System.Drawing.Size(80, 27)
        Me.TTent15.TabIndex = 104
        Me.TTent15.Text = "00:00"
        '
        'NTent15
        '
        Me.NTent15.AutoSize = True
        Me.NTent15.BackColor = System.Drawing.Color.Transparent
        Me.NTent15.ForeColor = System.Drawing.Color.Red
        Me.NTent15.Location = New System.Drawing.Point(12, 478)
        Me.NTent15.Name = "NTent15"
        Me.NTent15.Size = New System.Drawing.Size(212, 27)
        Me.NTent15.TabIndex = 103
        Me.NTent15.Text = "WWWWWWWWWW"
        '
        'NTTempo14
        '
        Me.NTTempo14.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo14.ForeColor = System.Drawing.Color.Black
        Me.NTTempo14.Location = New System.Drawing.Point(847, 451)
        Me.NTTempo14.Name = "NTTempo14"
        Me.NTTempo14.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo14.TabIndex = 102
        Me.NTTempo14.Text = "10"
        Me.NTTempo14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo14
        '
        Me.TTempo14.AutoSize = True
        Me.TTempo14.BackColor = System.Drawing.Color.Transparent
        Me.TTempo14.ForeColor = System.Drawing.Color.Red
        Me.TTempo14.Location = New System.Drawing.Point(749, 451)
        Me.TTempo14.Name = "TTempo14"
        Me.TTempo14.Size = New System.Drawing.Size(80, 27)
        Me.TTempo14.TabIndex = 101
        Me.TTempo14.Text = "00:00"
        '
        'NTempo14
        '
        Me.NTempo14.AutoSize = True
        Me.NTempo14.BackColor = System.Drawing.Color.Transparent
        Me.NTempo14.ForeColor = System.Drawing.Color.Red
        Me.NTempo14.Location = New System.Drawing.Point(517, 451)
        Me.NTempo14.Name = "NTempo14"
        Me.NTempo14.Size = New System.Drawing.Size(212, 27)
        Me.NTempo14.TabIndex = 100
        Me.NTempo14.Text = "WWWWWWWWWW"
        '
        'NTTent14
        '
        Me.NTTent14.BackColor = System.Drawing.Color.Transparent
        Me.NTTent14.ForeColor = System.Drawing.Color.Red
        Me.NTTent14.Location = New System.Drawing.Point(342, 451)
        Me.NTTent14.Name = "NTTent14"
        Me.NTTent14.Size = New System.Drawing.Size(95, 27)
        Me.NTTent14.TabIndex = 99
        Me.NTTent14.Text = "10"
        Me.NTTent14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent14
        '
        Me.TTent14.AutoSize = True
        Me.TTent14.BackColor = System.Drawing.Color.Transparent
        Me.TTent14.ForeColor = System.Drawing.Color.Black
        Me.TTent14.Location = New System.Drawing.Point(244, 451)
        Me.TTent14.Name = "TTent14"
        Me.TTent14.Size = New System.Drawing.Size(80, 27)
        Me.TTent14.TabIndex = 98
        Me.TTent14.Text = "00:00"
        '
        'NTent14
        '
        Me.NTent14.AutoSize = True
        Me.NTent14.BackColor = System.Drawing.Color.Transparent
        Me.NTent14.ForeColor = System.Drawing.Color.Red
        Me.NTent14.Location = New System.Drawing.Point(12, 451)
        Me.NTent14.Name = "NTent14"
        Me.NTent14.Size = New System.Drawing.Size(212, 27)
        Me.NTent14.TabIndex = 97
        Me.NTent14.Text = "WWWWWWWWWW"
        '
        'NTTempo13
        '
        Me.NTTempo13.BackColor = System.Drawing.Color.Transparent
        Me.NTTempo13.ForeColor = System.Drawing.Color.Black
        Me.NTTempo13.Location = New System.Drawing.Point(847, 424)
        Me.NTTempo13.Name = "NTTempo13"
        Me.NTTempo13.Size = New System.Drawing.Size(95, 27)
        Me.NTTempo13.TabIndex = 96
        Me.NTTempo13.Text = "10"
        Me.NTTempo13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTempo13
        '
        Me.TTempo13.AutoSize = True
        Me.TTempo13.BackColor = System.Drawing.Color.Transparent
        Me.TTempo13.ForeColor = System.Drawing.Color.Red
        Me.TTempo13.Location = New System.Drawing.Point(749, 424)
        Me.TTempo13.Name = "TTempo13"
        Me.TTempo13.Size = New System.Drawing.Size(80, 27)
        Me.TTempo13.TabIndex = 95
        Me.TTempo13.Text = "00:00"
        '
        'NTempo13
        '
        Me.NTempo13.AutoSize = True
        Me.NTempo13.BackColor = System.Drawing.Color.Transparent
        Me.NTempo13.ForeColor = System.Drawing.Color.Red
        Me.NTempo13.Location = New System.Drawing.Point(517, 424)
        Me.NTempo13.Name = "NTempo13"
        Me.NTempo13.Size = New System.Drawing.Size(212, 27)
        Me.NTempo13.TabIndex = 94
        Me.NTempo13.Text = "WWWWWWWWWW"
        '
        'NTTent13
        '
        Me.NTTent13.BackColor = System.Drawing.Color.Transparent
        Me.NTTent13.ForeColor = System.Drawing.Color.Red
        Me.NTTent13.Location = New System.Drawing.Point(342, 424)
        Me.NTTent13.Name = "NTTent13"
        Me.NTTent13.Size = New System.Drawing.Size(95, 27)
        Me.NTTent13.TabIndex = 93
        Me.NTTent13.Text = "10"
        Me.NTTent13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TTent13
        '
        Me.TTent13.AutoSize = True
        Me.TTent13.BackColor = System.Drawing.Color.Transparent
        Me.TTent13.ForeColor = System.Drawing.Color.Black
        Me.TTent13.Location = New System.Drawing.Point(244, 424)
        Me.TTent13.Name = "TTent13"
        Me.TTent13.Size = New System.Drawing.Size(80, 27)
        Me.TTent13.TabIndex = 92
        Me.TTent13.Text = "00:00"
        '
        'NTent13
        '
        Me.NTent13.AutoSize = True
        Me.NTent13.BackColor = System.Drawing.Color.Transparent
        Me.NTent13.ForeColor = System.Drawing.Color.Red
        Me.NTent13.Location = New System.Drawing.Point(12, 424)
        Me.NTent13.Name = "NTent13"
        Me.NTent13.Size = New System.Drawing.Size(212, 27)
        Me.NTent13.TabIndex = 91
        Me.NTent13.Text = "WWWWWWWWWW"
        '
        'RedRecTent
        '
        Me.RedRecTent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RedRecTent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RedRecTent.Font = New System.Drawing.Font("Lucida Handwriting", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedRecTent.ForeColor = System.Drawing.Color.Black
        Me.RedRecTent.Location = New System.Drawing.Point(18, 520)
        Me.RedRecTent.Name = "RedRecTent"
        Me.RedRecTent.Size = New System.Drawing.Size(209, 52)
        Me.RedRecTent.TabIndex = 109
        Me.RedRecTent.TabStop = False
        Me.RedRecTent.Text = "Apagar recordes por nº de tentativas"
        Me.RedRecTent.UseVisualStyleBackColor = True
        '
        'RedRecTempo
        '
        Me.RedRecTempo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RedRecTempo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RedRecTempo.Font = New System.Drawing.Font("Lucida Handwriting", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedRecTempo.ForeColor = System.Drawing.Color.Black
        Me.RedRecTempo.Location = New System.Drawing.Point(522, 520)
        Me.RedRecTempo.Name = "RedRecTempo"
        Me.RedRecTempo.Size = New System.Drawing.Size(209, 52)
        Me.RedRecTempo.TabIndex = 110
        Me.RedRecTempo.TabStop = False
        Me.RedRecTempo.Text = "Apagar recordes por tempo"
        Me.RedRecTempo.UseVisualStyleBackColor = True
        '
        'Fechar
        '
        Me.Fechar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fechar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Fechar.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fechar.ForeColor = System.Drawing.Color.Black
        Me.Fechar.Location = New System.Drawing.Point(814, 520)
        Me.Fechar.Name = "Fechar"
        Me.Fechar.Size = New System.Drawing.Size(130, 52)
        Me.Fechar.TabIndex = 111
        Me.Fechar.TabStop = False
        Me.Fechar.Text = "FECHAR"
        Me.Fechar.UseVisualStyleBackColor = False
        '
        'Recordes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 27.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(960, 586)
        Me.ControlBox = False
        Me.Controls.Add(Me.Fechar)
        Me.Controls.Add(Me.RedRecTempo)
        Me.Controls.Add(Me.RedRecTent)
        Me.Controls.Add(Me.NTTempo15)
        Me.Controls.Add(Me.TTempo15)
        Me.Controls.Add(Me.NTempo15)
        Me.Controls.Add(Me.NTTent15)
        Me.Controls.Add(Me.TTent15)
        Me.Controls.Add(Me.NTent15)
        Me.Controls.Add(Me.NTTempo14)
        Me.Controls.Add(Me.TTempo14)
        Me.Controls.Add(Me.NTempo14)
        Me.Controls.Add(Me.NTTent14)
        Me.Controls.Add(Me.TTent14)
        Me.Controls.Add(Me.NTent14)
        Me.Controls.Add(Me.NTTempo13)
        Me.Controls.Add(Me.TTempo13)
        Me.Controls.Add(Me.NTempo13)
        Me.Controls.Add(Me.NTTent13)
        Me.Controls.Add(Me.TTent13)
        Me.Controls.Add(Me.NTent13)
        Me.Controls.Add(Me.NTTempo12)
        Me.Controls.Add(Me.TTempo12)
        Me.Controls.Add(Me.NTempo12)
        Me.Controls.Add(Me.NTTent12)
        Me.Controls.Add(Me.TTent12)
        Me.Controls.Add(Me.NTent12)
        Me.Controls.Add(Me.NTTempo11)
        Me.Controls.Add(Me.TTempo11)
        Me.Controls.Add(Me.NTempo11)
        Me.Controls.Add(Me.NTTent11)
        Me.Controls.Add(Me.TTent11)
        Me.Controls.Add(Me.NTent11)
        Me.Controls.Add(Me.NTTempo10)
        Me.Controls.Add(Me.TTempo10)
        Me.Controls.Add(Me.NTempo10)
        Me.Controls.Add(Me.NTTent10)
        Me.Controls.Add(Me.TTent10)
        Me.Controls.Add(Me.NTent10)
        Me.Controls.Add(Me.NTTempo9)
        Me.Controls.Add(Me.TTempo9)
        Me.Controls.Add(Me.NTempo9)
        Me.Controls.Add(Me.NTTent9)
        Me.Controls.Add(Me.TTent9)
        Me.Controls.Add(Me.NTent9)
        Me.Controls.Add(Me.NTTempo8)
        Me.Controls.Add(Me.TTempo8)
        Me.Controls.Add(Me.NTempo8)
        Me.Controls.Add(Me.NTTent8)
        Me.Controls.Add(Me.TTent8)
        Me.Controls.Add(Me.NTent8)
        Me.Controls.Add(Me.NTTempo7)
        Me.Controls.Add(Me.TTempo7)
        Me.Controls.Add(Me.NTempo7)
        Me.Controls.Add(Me.NTTent7)
        Me.Controls.Add(Me.TTent7)
        Me.Controls.Add(Me.NTent7)
        Me.Controls.Add(Me.NTTempo6)
        Me.Controls.Add(Me.TTempo6)
        Me.Controls.Add(Me.NTempo6)
        Me.Controls.Add(Me.NTTent6)
        Me.Controls.Add(Me.TTent6)
        Me.Controls.Add(Me.NTent6)
        Me.Controls.Add(Me.NTTempo5)
        Me.Controls.Add(Me.TTempo5)
        Me.Controls.Add(Me.NTempo5)
        Me.Controls.Add(Me.NTTent5)
        Me.Controls.Add(Me.TTent5)
        Me.Controls.Add(Me.NTent5)
        Me.Controls.Add(Me.NTTempo4)
        Me.Controls.Add(Me.TTempo4)
        Me.Controls.Add(Me.NTempo4)
        Me.Controls.Add(Me.NTTent4)
        Me.Controls.Add(Me.TTent4)
        Me.Controls.Add(Me.NTent4)
        Me.Controls.Add(Me.NTTempo3)
        Me.Controls.Add(Me.TTempo3)
        Me.Controls.Add(Me.NTempo3)
        Me.Controls.Add(Me.NTTent3)
        Me.Controls.Add(Me.TTent3)
        Me.Controls.Add(Me.NTent3)
        Me.Controls.Add(Me.NTTempo2)
        Me.Controls.Add(Me.TTempo2)
        Me.Controls.Add(Me.NTempo2)
        Me.Controls.Add(Me.NTTent2)
        Me.Controls.Add(Me.TTent2)
        Me.Controls.Add(Me.NTent2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.NTTempo1)
        Me.Controls.Add(Me.TTempo1)
        Me.Controls.Add(Me.NTempo1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NTTent1)
        Me.Controls.Add(Me.TTent1)
        Me.Controls.Add(Me.NTent1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.Name = "Recordes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quadro de Recordes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NTent1 As System.Windows.Forms.Label
    Friend WithEvents TTent1 As System.Windows.Forms.Label
    Friend WithEvents NTTent1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NTTempo1 As System.Windows.Forms.Label
    Friend WithEvents TTempo1 As System.Windows.Forms.Label
    Friend WithEvents NTempo1 As System.Windows.Forms.Label
    Friend WithEvents NTTempo2 As System.Windows.Forms.Label
    Friend WithEvents TTempo2 As System.Windows.Forms.Label
    Friend WithEvents NTempo2 As System.Windows.Forms.Label
    Friend WithEvents NTTent2 As System.Windows.Forms.Label
    Friend WithEvents TTent2 As System.Windows.Forms.Label
    Friend WithEvents NTent2 As System.Windows.Forms.Label
    Friend WithEvents NTTempo4 As System.Windows.Forms.Label
    Friend WithEvents TTempo4 As System.Windows.Forms.Label
    Friend WithEvents NTempo4 As System.Windows.Forms.Label
    Friend WithEvents NTTent4 As System.Windows.Forms.Label
    Friend WithEvents TTent4 As System.Windows.Forms.Label
    Friend WithEvents NTent4 As System.Windows.Forms.Label
    Friend WithEvents NTTempo3 As System.Windows.Forms.Label
    Friend WithEvents TTempo3 As System.Windows.Forms.Label
    Friend WithEvents NTempo3 As System.Windows.Forms.Label
    Friend WithEvents NTTent3 As System.Windows.Forms.Label
    Friend WithEvents TTent3 As System.Windows.Forms.Label
    Friend WithEvents NTent3 As System.Windows.Forms.Label
    Friend WithEvents NTTempo8 As System.Windows.Forms.Label
    Friend WithEvents TTempo8 As System.Windows.Forms.Label
    Friend WithEvents NTempo8 As System.Windows.Forms.Label
    Friend WithEvents NTTent8 As System.Windows.Forms.Label
    Friend WithEvents TTent8 As System.Windows.Forms.Label
    Friend WithEvents NTent8 As System.Windows.Forms.Label
    Friend WithEvents NTTempo7 As System.Windows.Forms.Label
    Friend WithEvents TTempo7 As System.Windows.Forms.Label
    Friend WithEvents NTempo7 As System.Windows.Forms.Label
    Friend WithEvents NTTent7 As System.Windows.Forms.Label
    Friend WithEvents TTent7 As System.Windows.Forms.Label
    Friend WithEvents NTent7 As System.Windows.Forms.Label
    Friend WithEvents NTTempo6 As System.Windows.Forms.Label
    Friend WithEvents TTempo6 As System.Windows.Forms.Label
    Friend WithEvents NTempo6 As System.Windows.Forms.Label
    Friend WithEvents NTTent6 As System.Windows.Forms.Label
    Friend WithEvents TTent6 As System.Windows.Forms.Label
    Friend WithEvents NTent6 As System.Windows.Forms.Label
    Friend WithEvents NTTempo5 As System.Windows.Forms.Label
    Friend WithEvents TTempo5 As System.Windows.Forms.Label
    Friend WithEvents NTempo5 As System.Windows.Forms.Label
    Friend WithEvents NTTent5 As System.Windows.Forms.Label
    Friend WithEvents TTent5 As System.Windows.Forms.Label
    Friend WithEvents NTent5 As System.Windows.Forms.Label
    Friend WithEvents NTTempo12 As System.Windows.Forms.Label
    Friend WithEvents TTempo12 As System.Windows.Forms.Label
    Friend WithEvents NTempo12 As System.Windows.Forms.Label
    Friend WithEvents NTTent12 As System.Windows.Forms.Label
    Friend WithEvents TTent12 As System.Windows.Forms.Label
    Friend WithEvents NTent12 As System.Windows.Forms.Label
    Friend WithEvents NTTempo11 As System.Windows.Forms.Label
    Friend WithEvents TTempo11 As System.Windows.Forms.Label
    Friend WithEvents NTempo11 As System.Windows.Forms.Label
    Friend WithEvents NTTent11 As System.Windows.Forms.Label
    Friend WithEvents TTent11 As System.Windows.Forms.Label
    Friend WithEvents NTent11 As System.Windows.Forms.Label
    Friend WithEvents NTTempo10 As System.Windows.Forms.Label
    Friend WithEvents TTempo10 As System.Windows.Forms.Label
    Friend WithEvents NTempo10 As System.Windows.Forms.Label
    Friend WithEvents NTTent10 As System.Windows.Forms.Label
    Friend WithEvents TTent10 As System.Windows.Forms.Label
    Friend WithEvents NTent10 As System.Windows.Forms.Label
    Friend WithEvents NTTempo9 As System.Windows.Forms.Label
    Friend WithEvents TTempo9 As System.Windows.Forms.Label
    Friend WithEvents NTempo9 As System.Windows.Forms.Label
    Friend WithEvents NTTent9 As System.Windows.Forms.Label
    Friend WithEvents NTent9 As System.Windows.Forms.Label
    Friend WithEvents NTTempo15 As System.Windows.Forms.Label
    Friend WithEvents TTempo15 As System.Windows.Forms.Label
    Friend WithEvents NTempo15 As System.Windows.Forms.Label
    Friend WithEvents NTTent15 As System.Windows.Forms.Label
    Friend WithEvents TTent15 As System.Windows.Forms.Label
    Friend WithEvents NTent15 As System.Windows.Forms.Label
    Friend WithEvents NTTempo14 As System.Windows.Forms.Label
    Friend WithEvents TTempo14 As System.Windows.Forms.Label
    Friend WithEvents NTempo14 As System.Windows.Forms.Label
    Friend WithEvents NTTent14 As System.Windows.Forms.Label
    Friend WithEvents TTent14 As System.Windows.Forms.Label
    Friend WithEvents NTent14 As System.Windows.Forms.Label
    Friend WithEvents NTTempo13 As System.Windows.Forms.Label
    Friend WithEvents TTempo13 As System.Windows.Forms.Label
    Friend WithEvents NTempo13 As System.Windows.Forms.Label
    Friend WithEvents NTTent13 As System.Windows.Forms.Label
    Friend WithEvents TTent13 As System.Windows.Forms.Label
    Friend WithEvents NTent13 As System.Windows.Forms.Label
    Friend WithEvents RedRecTent As System.Windows.Forms.Button
    Friend WithEvents RedRecTempo As System.Windows.Forms.Button
    Friend WithEvents Fechar As System.Windows.Forms.Button
    Friend WithEvents TTent9 As System.Windows.Forms.Label
End Class
