Partial Class Jogo
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Jogo))
        Me.A1 = New System.Windows.Forms.Button()
        Me.A2 = New System.Windows.Forms.Button()
        Me.A3 = New System.Windows.Forms.Button()
        Me.A4 = New System.Windows.Forms.Button()
        Me.B4 = New System.Windows.Forms.Button()
        Me.B3 = New System.Windows.Forms.Button()
        Me.B2 = New System.Windows.Forms.Button()
        Me.B1 = New System.Windows.Forms.Button()
        Me.D4 = New System.Windows.Forms.Button()
        Me.D3 = New System.Windows.Forms.Button()
        Me.D2 = New System.Windows.Forms.Button()
        Me.D1 = New System.Windows.Forms.Button()
        Me.C4 = New System.Windows.Forms.Button()
        Me.C3 = New System.Windows.Forms.Button()
        Me.C2 = New System.Windows.Forms.Button()
        Me.C1 = New System.Windows.Forms.Button()
        Me.E4 = New System.Windows.Forms.Button()
        Me.E3 = New System.Windows.Forms.Button()
        Me.E2 = New System.Windows.Forms.Button()
        Me.E1 = New System.Windows.Forms.Button()
        Me.J4 = New System.Windows.Forms.Button()
        Me.J3 = New System.Windows.Forms.Button()
        Me.J2 = New System.Windows.Forms.Button()
        Me.J1 = New System.Windows.Forms.Button()
        Me.I4 = New System.Windows.Forms.Button()
        Me.I3 = New System.Windows.Forms.Button()
        Me.I2 = New System.Windows.Forms.Button()
        Me.I1 = New System.Windows.Forms.Button()
        Me.H4 = New System.Windows.Forms.Button()
        Me.H3 = New System.Windows.Forms.Button()
        Me.H2 = New System.Windows.Forms.Button()
        Me.H1 = New System.Windows.Forms.Button()
        Me.G4 = New System.Windows.Forms.Button()
        Me.G3 = New System.Windows.Forms.Button()
        Me.G2 = New System.Windows.Forms.Button()
        Me.G1 = New System.Windows.Forms.Button()
        Me.F4 = New System.Windows.Forms.Button()
        Me.F3 = New System.Windows.Forms.Button()
        Me.F2 = New System.Windows.Forms.Button()
        Me.F1 = New System.Windows.Forms.Button()
        Me.Resolve1 = New System.Windows.Forms.Button()
        Me.Resolve2 = New System.Windows.Forms.Button()
        Me.Resolve3 = New System.Windows.Forms.Button()
        Me.Resolve4 = New System.Windows.Forms.Button()
        Me.Resolve5 = New System.Windows.Forms.Button()
        Me.Resolve6 = New System.Windows.Forms.Button()
        Me.Resolve7 = New System.Windows.Forms.Button()
        Me.Resolve8 = New System.Windows.Forms.Button()
        Me.Resolve9 = New System.Windows.Forms.Button()
        Me.Resolve10 = New System.Windows.Forms.Button()
        Me.CA = New System.Windows.Forms.Label()
        Me.AA = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AB = New System.Windows.Forms.Label()
        Me.CB = New System.Windows.Forms.Label()
        Me.AD = New System.Windows.Forms.Label()
        Me.CD = New System.Windows.Forms.Label()
        Me.AC = New System.Windows.Forms.Label()
        Me.CC = New System.Windows.Forms.Label()
        Me.AF = New System.Windows.Forms.Label()
        Me.CF = New System.Windows.Forms.Label()
        Me.AE = New System.Windows.Forms.Label()
        Me.CE = New System.Windows.Forms.Label()
        Me.AG = New System.Windows.Forms.Label()
        Me.CG = New System.Windows.Forms.Label()
        Me.AH = New System.Windows.Forms.Label()
        Me.CH = New System.Windows.Forms.Label()
        Me.AI = New System.Windows.Forms.Label()
        Me.CI = New System.Windows.Forms.Label()
        Me.AJ = New System.Windows.Forms.Label()
        Me.CJ = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Novo = New System.Windows.Forms.Button()
        Me.Regras = New System.Windows.Forms.Button()
        Me.Joia = New System.Windows.Forms.PictureBox()
        Me.Min1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Seg1 = New System.Windows.Forms.Label()
        Me.Min2 = New System.Windows.Forms.Label()
        Me.Seg2 = New System.Windows.Forms.Label()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Joia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'A1
        '
        Me.A1.BackColor = System.Drawing.SystemColors.Control
        Me.A1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.A1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.A1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.A1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.A1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A1.Location = New System.Drawing.Point(50, 100)
        Me.A1.Margin = New System.Windows.Forms.Padding(1)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(40, 40)
        Me.A1.TabIndex = 0
        Me.A1.TabStop = False
        Me.A1.UseVisualStyleBackColor = False
        '
        'A2
        '
        Me.A2.BackColor = System.Drawing.SystemColors.Control
        Me.A2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.A2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.A2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.A2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.A2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A2.Location = New System.Drawing.Point(96, 100)
        Me.A2.Margin = New System.Windows.Forms.Padding(1)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(40, 40)
        Me.A2.TabIndex = 1
        Me.A2.TabStop = False
        Me.A2.UseVisualStyleBackColor = False
        '
        'A3
        '
        Me.A3.BackColor = System.Drawing.SystemColors.Control
        Me.A3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.A3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.A3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.A3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.A3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A3.Location = New System.Drawing.Point(142, 100)
        Me.A3.Margin = New System.Windows.Forms.Padding(1)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(40, 40)
        Me.A3.TabIndex = 2
        Me.A3.TabStop = False
        Me.A3.UseVisualStyleBackColor = False
        '
        'A4
        '
        Me.A4.BackColor = System.Drawing.SystemColors.Control
        Me.A4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.A4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.A4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.A4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.A4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A4.Location = New System.Drawing.Point(188, 100)
        Me.A4.Margin = New System.Windows.Forms.Padding(1)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(40, 40)
        Me.A4.TabIndex = 3
        Me.A4.TabStop = False
        Me.A4.UseVisualStyleBackColor = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.SystemColors.Control
        Me.B4.Enabled = False
        Me.B4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.B4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.B4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.B4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B4.Location = New System.Drawing.Point(188, 157)
        Me.B4.Margin = New System.Windows.Forms.Padding(1)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(40, 40)
        Me.B4.TabIndex = 7
        Me.B4.TabStop = False
        Me.B4.UseVisualStyleBackColor = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.SystemColors.Control
        Me.B3.Enabled = False
        Me.B3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.B3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.B3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.B3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B3.Location = New System.Drawing.Point(142, 157)
        Me.B3.Margin = New System.Windows.Forms.Padding(1)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(40, 40)
        Me.B3.TabIndex = 6
        Me.B3.TabStop = False
        Me.B3.UseVisualStyleBackColor = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.SystemColors.Control
        Me.B2.Enabled = False
        Me.B2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.B2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.B2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.B2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B2.Location = New System.Drawing.Point(96, 157)
        Me.B2.Margin = New System.Windows.Forms.Padding(1)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(40, 40)
        Me.B2.TabIndex = 5
        Me.B2.TabStop = False
        Me.B2.UseVisualStyleBackColor = False
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.SystemColors.Control
        Me.B1.Enabled = False
        Me.B1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.B1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.B1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.B1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B1.Location = New System.Drawing.Point(50, 157)
        Me.B1.Margin = New System.Windows.Forms.Padding(1)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(40, 40)
        Me.B1.TabIndex = 4
        Me.B1.TabStop = False
        Me.B1.UseVisualStyleBackColor = False
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.SystemColors.Control
        Me.D4.Enabled = False
        Me.D4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.D4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.D4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.D4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.D4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.D4.Location = New System.Drawing.Point(188, 271)
        Me.D4.Margin = New System.Windows.Forms.Padding(1)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(40, 40)
        Me.D4.TabIndex = 15
        Me.D4.TabStop = False
        Me.D4.UseVisualStyleBackColor = False
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.SystemColors.Control
        Me.D3.Enabled = False
        Me.D3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.D3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.D3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.D3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.D3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.D3.Location = New System.Drawing.Point(142, 271)
        Me.D3.Margin = New System.Windows.Forms.Padding(1)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(40, 40)
        Me.D3.TabIndex = 14
        Me.D3.TabStop = False
        Me.D3.UseVisualStyleBackColor = False
        '
        'D2
        '
        Me.D2.BackColor = System.Drawing.SystemColors.Control
        Me.D2.Enabled = False
        Me.D2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.D2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.D2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.D2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.D2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.D2.Location = New System.Drawing.Point(96, 271)
        Me.D2.Margin = New System.Windows.Forms.Padding(1)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(40, 40)
        Me.D2.TabIndex = 13
        Me.D2.TabStop = False
        Me.D2.UseVisualStyleBackColor = False
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.SystemColors.Control
        Me.D1.Enabled = False
        Me.D1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.D1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.D1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.D1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.D1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.D1.Location = New System.Drawing.Point(50, 271)
        Me.D1.Margin = New System.Windows.Forms.Padding(1)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(40, 40)
        Me.D1.TabIndex = 12
        Me.D1.TabStop = False
        Me.D1.UseVisualStyleBackColor = False
        '
        'C4
        '
        Me.C4.BackColor = System.Drawing.SystemColors.Control
        Me.C4.Enabled = False
        Me.C4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.C4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.C4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.C4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.C4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C4.Location = New System.Drawing.Point(188, 214)
        Me.C4.Margin = New System.Windows.Forms.Padding(1)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(40, 40)
        Me.C4.TabIndex = 11
        Me.C4.TabStop = False
        Me.C4.UseVisualStyleBackColor = False
        '
        'C3
        '
        Me.C3.BackColor = System.Drawing.SystemColors.Control
        Me.C3.Enabled = False
        Me.C3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.C3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.C3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.C3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.C3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C3.Location = New System.Drawing.Point(142, 214)
        Me.C3.Margin = New System.Windows.Forms.Padding(1)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(40, 40)
        Me.C3.TabIndex = 10
        Me.C3.TabStop = False
        Me.C3.UseVisualStyleBackColor = False
        '
        'C2
        '
        Me.C2.BackColor = System.Drawing.SystemColors.Control
        Me.C2.Enabled = False
        Me.C2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.C2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.C2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.C2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.C2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C2.Location = New System.Drawing.Point(96, 214)
        Me.C2.Margin = New System.Windows.Forms.Padding(1)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(40, 40)
        Me.C2.TabIndex = 9
        Me.C2.TabStop = False
        Me.C2.UseVisualStyleBackColor = False
        '
        'C1
        '
        Me.C1.BackColor = System.Drawing.SystemColors.Control
        Me.C1.Enabled = False
        Me.C1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.C1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.C1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.C1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.C1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C1.Location = New System.Drawing.Point(50, 214)
        Me.C1.Margin = New System.Windows.Forms.Padding(1)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(40, 40)
        Me.C1.TabIndex = 8
        Me.C1.TabStop = False
        Me.C1.UseVisualStyleBackColor = False
        '
        'E4
        '
        Me.E4.BackColor = System.Drawing.SystemColors.Control
        Me.E4.Enabled = False
        Me.E4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.E4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.E4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.E4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.E4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.E4.Location = New System.Drawing.Point(188, 328)
        Me.E4.Margin = New System.Windows.Forms.Padding(1)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(40, 40)
        Me.E4.TabIndex = 19
        Me.E4.TabStop = False
        Me.E4.UseVisualStyleBackColor = False
        '
        'E3
        '
        Me.E3.BackColor = System.Drawing.SystemColors.Control
        Me.E3.Enabled = False
        Me.E3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.E3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.E3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.E3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.E3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.E3.Location = New System.Drawing.Point(142, 328)
        Me.E3.Margin = New System.Windows.Forms.Padding(1)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(40, 40)
        Me.E3.TabIndex = 18
        Me.E3.TabStop = False
        Me.E3.UseVisualStyleBackColor = False
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.SystemColors.Control
        Me.E2.Enabled = False
        Me.E2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.E2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.E2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.E2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.E2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.E2.Location = New System.Drawing.Point(96, 328)
        Me.E2.Margin = New System.Windows.Forms.Padding(1)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(40, 40)
        Me.E2.TabIndex = 17
        Me.E2.TabStop = False
        Me.E2.UseVisualStyleBackColor = False
        '
        'E1
        '
        Me.E1.BackColor = System.Drawing.SystemColors.Control
        Me.E1.Enabled = False
        Me.E1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.E1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.E1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.E1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.E1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.E1.Location = New System.Drawing.Point(50, 328)
        Me.E1.Margin = New System.Windows.Forms.Padding(1)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(40, 40)
        Me.E1.TabIndex = 16
        Me.E1.TabStop = False
        Me.E1.UseVisualStyleBackColor = False
        '
        'J4
        '
        Me.J4.BackColor = System.Drawing.SystemColors.Control
        Me.J4.Enabled = False
        Me.J4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.J4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.J4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.J4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.J4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.J4.Location = New System.Drawing.Point(188, 613)
        Me.J4.Margin = New System.Windows.Forms.Padding(1)
        Me.J4.Name = "J4"
        Me.J4.Size = New System.Drawing.Size(40, 40)
        Me.J4.TabIndex = 39
        Me.J4.TabStop = False
        Me.J4.UseVisualStyleBackColor = False
        '
        'J3
        '
        Me.J3.BackColor = System.Drawing.SystemColors.Control
        Me.J3.Enabled = False
        Me.J3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.J3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.J3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.J3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.J3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.J3.Location = New System.Drawing.Point(142, 613)
        Me.J3.Margin = New System.Windows.Forms.Padding(1)
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(40, 40)
        Me.J3.TabIndex = 38
        Me.J3.TabStop = False
        Me.J3.UseVisualStyleBackColor = False
        '
        'J2
        '
        Me.J2.BackColor = System.Drawing.SystemColors.Control
        Me.J2.Enabled = False
        Me.J2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.J2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.J2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.J2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.J2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.J2.Location = New System.Drawing.Point(96, 613)
        Me.J2.Margin = New System.Windows.Forms.Padding(1)
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(40, 40)
        Me.J2.TabIndex = 37
        Me.J2.TabStop = False
        Me.J2.UseVisualStyleBackColor = False
        '
        'J1
        '
        Me.J1.BackColor = System.Drawing.SystemColors.Control
        Me.J1.Enabled = False
        Me.J1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.J1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.J1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.J1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.J1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.J1.Location = New System.Drawing.Point(50, 613)
        Me.J1.Margin = New System.Windows.Forms.Padding(1)
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(40, 40)
        Me.J1.TabIndex = 36
        Me.J1.TabStop = False
        Me.J1.UseVisualStyleBackColor = False
        '
        'I4
        '
        Me.I4.BackColor = System.Drawing.SystemColors.Control
        Me.I4.Enabled = False
        Me.I4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.I4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.I4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.I4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.I4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I4.Location = New System.Drawing.Point(188, 556)
        Me.I4.Margin = New System.Windows.Forms.Padding(1)
        Me.I4.Name = "I4"
        Me.I4.Size = New System.Drawing.Size(40, 40)
        Me.I4.TabIndex = 35
        Me.I4.TabStop = False
        Me.I4.UseVisualStyleBackColor = False
        '
        'I3
        '
        Me.I3.BackColor = System.Drawing.SystemColors.Control
        Me.I3.Enabled = False
        Me.I3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.I3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.I3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.I3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.I3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I3.Location = New System.Drawing.Point(142, 556)
        Me.I3.Margin = New System.Windows.Forms.Padding(1)
        Me.I3.Name = "I3"
        Me.I3.Size = New System.Drawing.Size(40, 40)
        Me.I3.TabIndex = 34
        Me.I3.TabStop = False
        Me.I3.UseVisualStyleBackColor = False
        '
        'I2
        '
        Me.I2.BackColor = System.Drawing.SystemColors.Control
        Me.I2.Enabled = False
        Me.I2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.I2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.I2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.I2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.I2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I2.Location = New System.Drawing.Point(96, 556)
        Me.I2.Margin = New System.Windows.Forms.Padding(1)
        Me.I2.Name = "I2"
        Me.I2.Size = New System.Drawing.Size(40, 40)
        Me.I2.TabIndex = 33
        Me.I2.TabStop = False
        Me.I2.UseVisualStyleBackColor = False
        '
        'I1
        '
        Me.I1.BackColor = System.Drawing.SystemColors.Control
        Me.I1.Enabled = False
        Me.I1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.I1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.I1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.I1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.I1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I1.Location = New System.Drawing.Point(50, 556)
        Me.I1.Margin = New System.Windows.Forms.Padding(1)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(40, 40)
        Me.I1.TabIndex = 32
        Me.I1.TabStop = False
        Me.I1.UseVisualStyleBackColor = False
        '
        'H4
        '
        Me.H4.BackColor = System.Drawing.SystemColors.Control
        Me.H4.Enabled = False
        Me.H4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.H4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.H4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.H4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.H4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H4.Location = New System.Drawing.Point(188, 499)
        Me.H4.Margin = New System.Windows.Forms.Padding(1)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(40, 40)
        Me.H4.TabIndex = 31
        Me.H4.TabStop = False
        Me.H4.UseVisualStyleBackColor = False
        '
        'H3
        '
        Me.H3.BackColor = System.Drawing.SystemColors.Control
        Me.H3.Enabled = False
        Me.H3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.H3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.H3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.H3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.H3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H3.Location = New System.Drawing.Point(142, 499)
        Me.H3.Margin = New System.Windows.Forms.Padding(1)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(40, 40)
        Me.H3.TabIndex = 30
        Me.H3.TabStop = False
        Me.H3.UseVisualStyleBackColor = False
        '
        'H2
        '
        Me.H2.BackColor = System.Drawing.SystemColors.Control
        Me.H2.Enabled = False
        Me.H2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.H2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.H2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.H2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.H2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H2.Location = New System.Drawing.Point(96, 499)
        Me.H2.Margin = New System.Windows.Forms.Padding(1)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(40, 40)
        Me.H2.TabIndex = 29
        Me.H2.TabStop = False
        Me.H2.UseVisualStyleBackColor = False
        '
        'H1
        '
        Me.H1.BackColor = System.Drawing.SystemColors.Control
        Me.H1.Enabled = False
        Me.H1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.H1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.H1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.H1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.H1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H1.Location = New System.Drawing.Point(50, 499)
        Me.H1.Margin = New System.Windows.Forms.Padding(1)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(40, 40)
        Me.H1.TabIndex = 28
        Me.H1.TabStop = False
        Me.H1.UseVisualStyleBackColor = False
        '
        'G4
        '
        Me.G4.BackColor = System.Drawing.SystemColors.Control
        Me.G4.Enabled = False
        Me.G4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.G4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.G4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.G4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.G4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G4.Location = New System.Drawing.Point(188, 442)
        Me.G4.Margin = New System.Windows.Forms.Padding(1)
        Me.G4.Name = "G4"
        Me.G4.Size = New System.Drawing.Size(40, 40)
        Me.G4.TabIndex = 27
        Me.G4.TabStop = False
        Me.G4.UseVisualStyleBackColor = False
        '
        'G3
        '
        Me.G3.BackColor = System.Drawing.SystemColors.Control
        Me.G3.Enabled = False
        Me.G3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.G3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.G3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.G3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.G3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G3.Location = New System.Drawing.Point(142, 442)
        Me.G3.Margin = New System.Windows.Forms.Padding(1)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(40, 40)
        Me.G3.TabIndex = 26
        Me.G3.TabStop = False
        Me.G3.UseVisualStyleBackColor = False
        '
        'G2
        '
        Me.G2.BackColor = System.Drawing.SystemColors.Control
        Me.G2.Enabled = False
        Me.G2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.G2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.G2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.G2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.G2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G2.Location = New System.Drawing.Point(96, 442)
        Me.G2.Margin = New System.Windows.Forms.Padding(1)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(40, 40)
        Me.G2.TabIndex = 25
        Me.G2.TabStop = False
        Me.G2.UseVisualStyleBackColor = False
        '
        'G1
        '
        Me.G1.BackColor = System.Drawing.SystemColors.Control
        Me.G1.Enabled = False
        Me.G1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.G1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.G1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.G1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.G1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G1.Location = New System.Drawing.Point(50, 442)
        Me.G1.Margin = New System.Windows.Forms.Padding(1)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(40, 40)
        Me.G1.TabIndex = 24
        Me.G1.TabStop = False
        Me.G1.UseVisualStyleBackColor = False
        '
        'F4
        '
        Me.F4.BackColor = System.Drawing.SystemColors.Control
        Me.F4.Enabled = False
        Me.F4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.F4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.F4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.F4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.F4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F4.Location = New System.Drawing.Point(188, 385)
        Me.F4.Margin = New System.Windows.Forms.Padding(1)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(40, 40)
        Me.F4.TabIndex = 23
        Me.F4.TabStop = False
        Me.F4.UseVisualStyleBackColor = False
        '
        'F3
        '
        Me.F3.BackColor = System.Drawing.SystemColors.Control
        Me.F3.Enabled = False
        Me.F3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.F3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.F3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.F3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.F3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F3.Location = New System.Drawing.Point(142, 385)
        Me.F3.Margin = New System.Windows.Forms.Padding(1)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(40, 40)
        Me.F3.TabIndex = 22
        Me.F3.TabStop = False
        Me.F3.UseVisualStyleBackColor = False
        '
        'F2
        '
        Me.F2.BackColor = System.Drawing.SystemColors.Control
        Me.F2.Enabled = False
        Me.F2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.F2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.F2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.F2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.F2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F2.Location = New System.Drawing.Point(96, 385)
        Me.F2.Margin = New System.Windows.Forms.Padding(1)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(40, 40)
        Me.F2.TabIndex = 21
        Me.F2.TabStop = False
        Me.F2.UseVisualStyleBackColor = False
        '
        'F1
        '
        Me.F1.BackColor = System.Drawing.SystemColors.Control
        Me.F1.Enabled = False
        Me.F1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.F1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.F1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.F1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.F1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F1.Location = New System.Drawing.Point(50, 385)
        Me.F1.Margin = New System.Windows.Forms.Padding(1)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(40, 40)
        Me.F1.TabIndex = 20
        Me.F1.TabStop = False
        Me.F1.UseVisualStyleBackColor = False
        '
        'Resolve1
        '
        Me.Resolve1.BackColor = System.Drawing.Color.White
        Me.Resolve1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve1.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve1.Location = New System.Drawing.Point(274, 100)
        Me.Resolve1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve1.Name = "Resolve1"
        Me.Resolve1.Size = New System.Drawing.Size(125, 40)
        Me.Resolve1.TabIndex = 40
        Me.Resolve1.TabStop = False
        Me.Resolve1.Text = "Tentar"
        Me.Resolve1.UseVisualStyleBackColor = False
        '
        'Resolve2
        '
        Me.Resolve2.BackColor = System.Drawing.Color.White
        Me.Resolve2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve2.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve2.Location = New System.Drawing.Point(274, 157)
        Me.Resolve2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve2.Name = "Resolve2"
        Me.Resolve2.Size = New System.Drawing.Size(125, 40)
        Me.Resolve2.TabIndex = 41
        Me.Resolve2.TabStop = False
        Me.Resolve2.Text = "Tentar"
        Me.Resolve2.UseVisualStyleBackColor = False
        Me.Resolve2.Visible = False
        '
        'Resolve3
        '
        Me.Resolve3.BackColor = System.Drawing.Color.White
        Me.Resolve3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve3.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve3.Location = New System.Drawing.Point(274, 214)
        Me.Resolve3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve3.Name = "Resolve3"
        Me.Resolve3.Size = New System.Drawing.Size(125, 40)
        Me.Resolve3.TabIndex = 42
        Me.Resolve3.TabStop = False
        Me.Resolve3.Text = "Tentar"
        Me.Resolve3.UseVisualStyleBackColor = False
        Me.Resolve3.Visible = False
        '
        'Resolve4
        '
        Me.Resolve4.BackColor = System.Drawing.Color.White
        Me.Resolve4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve4.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve4.Location = New System.Drawing.Point(274, 271)
        Me.Resolve4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve4.Name = "Resolve4"
        Me.Resolve4.Size = New System.Drawing.Size(125, 40)
        Me.Resolve4.TabIndex = 43
        Me.Resolve4.TabStop = False
        Me.Resolve4.Text = "Tentar"
        Me.Resolve4.UseVisualStyleBackColor = False
        Me.Resolve4.Visible = False
        '
        'Resolve5
        '
        Me.Resolve5.BackColor = System.Drawing.Color.White
        Me.Resolve5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve5.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve5.Location = New System.Drawing.Point(274, 328)
        Me.Resolve5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve5.Name = "Resolve5"
        Me.Resolve5.Size = New System.Drawing.Size(125, 40)
        Me.Resolve5.TabIndex = 44
        Me.Resolve5.TabStop = False
        Me.Resolve5.Text = "Tentar"
        Me.Resolve5.UseVisualStyleBackColor = False
        Me.Resolve5.Visible = False
        '
        'Resolve6
        '
        Me.Resolve6.BackColor = System.Drawing.Color.White
        Me.Resolve6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve6.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve6.Location = New System.Drawing.Point(274, 385)
        Me.Resolve6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve6.Name = "Resolve6"
        Me.Resolve6.Size = New System.Drawing.Size(125, 40)
        Me.Resolve6.TabIndex = 45
        Me.Resolve6.TabStop = False
        Me.Resolve6.Text = "Tentar"
        Me.Resolve6.UseVisualStyleBackColor = False
        Me.Resolve6.Visible = False
        '
        'Resolve7
        '
        Me.Resolve7.BackColor = System.Drawing.Color.White
        Me.Resolve7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve7.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve7.Location = New System.Drawing.Point(274, 442)
        Me.Resolve7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve7.Name = "Resolve7"
        Me.Resolve7.Size = New System.Drawing.Size(125, 40)
        Me.Resolve7.TabIndex = 46
        Me.Resolve7.TabStop = False
        Me.Resolve7.Text = "Tentar"
        Me.Resolve7.UseVisualStyleBackColor = False
        Me.Resolve7.Visible = False
        '
        'Resolve8
        '
        Me.Resolve8.BackColor = System.Drawing.Color.White
        Me.Resolve8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve8.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve8.Location = New System.Drawing.Point(274, 499)
        Me.Resolve8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve8.Name = "Resolve8"
        Me.Resolve8.Size = New System.Drawing.Size(125, 40)
        Me.Resolve8.TabIndex = 47
        Me.Resolve8.TabStop = False
        Me.Resolve8.Text = "Tentar"
        Me.Resolve8.UseVisualStyleBackColor = False
        Me.Resolve8.Visible = False
        '
        'Resolve9
        '
        Me.Resolve9.BackColor = System.Drawing.Color.White
        Me.Resolve9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve9.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve9.Location = New System.Drawing.Point(274, 556)
        Me.Resolve9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve9.Name = "Resolve9"
        Me.Resolve9.Size = New System.Drawing.Size(125, 40)
        Me.Resolve9.TabIndex = 48
        Me.Resolve9.TabStop = False
        Me.Resolve9.Text = "Tentar"
        Me.Resolve9.UseVisualStyleBackColor = False
        Me.Resolve9.Visible = False
        '
        'Resolve10
        '
        Me.Resolve10.BackColor = System.Drawing.Color.White
        Me.Resolve10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resolve10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resolve10.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve10.Location = New System.Drawing.Point(274, 613)
        Me.Resolve10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Resolve10.Name = "Resolve10"
        Me.Resolve10.Size = New System.Drawing.Size(125, 40)
        Me.Resolve10.TabIndex = 49
        Me.Resolve10.TabStop = False
        Me.Resolve10.Text = "Tentar"
        Me.Resolve10.UseVisualStyleBackColor = False
        Me.Resolve10.Visible = False
        '
        'CA
        '
        Me.CA.AutoSize = True
        Me.CA.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA.ForeColor = System.Drawing.Color.Red
        Me.CA.Location = New System.Drawing.Point(544, 107)
        Me.CA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CA.Name = "CA"
        Me.CA.Size = New System.Drawing.Size(0, 27)
        Me.CA.TabIndex = 50
        '
        'AA
        '
        Me.AA.AutoSize = True
        Me.AA.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AA.ForeColor = System.Drawing.Color.Red
        Me.AA.Location = New System.Drawing.Point(800, 107)
        Me.AA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AA.Name = "AA"
        Me.AA.Size = New System.Drawing.Size(0, 27)
        Me.AA.TabIndex = 51
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(461, 50)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 27)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "cores corretas"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(699, 50)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 27)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "posições corretas"
        '
        'AB
        '
        Me.AB.AutoSize = True
        Me.AB.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AB.ForeColor = System.Drawing.Color.Red
        Me.AB.Location = New System.Drawing.Point(800, 164)
        Me.AB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AB.Name = "AB"
        Me.AB.Size = New System.Drawing.Size(0, 27)
        Me.AB.TabIndex = 55
        '
        'CB
        '
        Me.CB.AutoSize = True
        Me.CB.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB.ForeColor = System.Drawing.Color.Red
        Me.CB.Location = New System.Drawing.Point(544, 164)
        Me.CB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CB.Name = "CB"
        Me.CB.Size = New System.Drawing.Size(0, 27)
        Me.CB.TabIndex = 54
        '
        'AD
        '
        Me.AD.AutoSize = True
        Me.AD.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD.ForeColor = System.Drawing.Color.Red
        Me.AD.Location = New System.Drawing.Point(800, 279)
        Me.AD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AD.Name = "AD"
        Me.AD.Size = New System.Drawing.Size(0, 27)
        Me.AD.TabIndex = 59
        '
        'CD
        '
        Me.CD.AutoSize = True
        Me.CD.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CD.ForeColor = System.Drawing.Color.Red
        Me.CD.Location = New System.Drawing.Point(544, 279)
        Me.CD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CD.Name = "CD"
        Me.CD.Size = New System.Drawing.Size(0, 27)
        Me.CD.TabIndex = 58
        '
        'AC
        '
        Me.AC.AutoSize = True
        Me.AC.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AC.ForeColor = System.Drawing.Color.Red
        Me.AC.Location = New System.Drawing.Point(800, 221)
        Me.AC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AC.Name = "AC"
        Me.AC.Size = New System.Drawing.Size(0, 27)
        Me.AC.TabIndex = 57
        '
        'CC
        '
        Me.CC.AutoSize = True
        Me.CC.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC.ForeColor = System.Drawing.Color.Red
        Me.CC.Location = New System.Drawing.Point(544, 221)
        Me.CC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CC.Name = "CC"
        Me.CC.Size = New System.Drawing.Size(0, 27)
        Me.CC.TabIndex = 56
        '
        'AF
        '
        Me.AF.AutoSize = True
        Me.AF.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AF.ForeColor = System.Drawing.Color.Red
        Me.AF.Location = New System.Drawing.Point(800, 392)
        Me.AF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AF.Name = "AF"
        Me.AF.Size = New System.Drawing.Size(0, 27)
        Me.AF.TabIndex = 63
        '
        'CF
        '
        Me.CF.AutoSize = True
        Me.CF.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CF.ForeColor = System.Drawing.Color.Red
        Me.CF.Location = New System.Drawing.Point(544, 392)
        Me.CF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CF.Name = "CF"
        Me.CF.Size = New System.Drawing.Size(0, 27)
        Me.CF.TabIndex = 62
        '
        'AE
        '
        Me.AE.AutoSize = True
        Me.AE.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AE.ForeColor = System.Drawing.Color.Red
        Me.AE.Location = New System.Drawing.Point(800, 336)
        Me.AE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AE.Name = "AE"
        Me.AE.Size = New System.Drawing.Size(0, 27)
        Me.AE.TabIndex = 61
        '
        'CE
        '
        Me.CE.AutoSize = True
        Me.CE.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CE.ForeColor = System.Drawing.Color.Red
        Me.CE.Location = New System.Drawing.Point(544, 336)
        Me.CE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CE.Name = "CE"
        Me.CE.Size = New System.Drawing.Size(0, 27)
        Me.CE.TabIndex = 60
        '
        'AG
        '
        Me.AG.AutoSize = True
        Me.AG.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AG.ForeColor = System.Drawing.Color.Red
        Me.AG.Location = New System.Drawing.Point(800, 449)
        Me.AG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AG.Name = "AG"
        Me.AG.Size = New System.Drawing.Size(0, 27)
        Me.AG.TabIndex = 65
        '
        'CG
        '
        Me.CG.AutoSize = True
        Me.CG.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CG.ForeColor = System.Drawing.Color.Red
        Me.CG.Location = New System.Drawing.Point(544, 449)
        Me.CG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CG.Name = "CG"
        Me.CG.Size = New System.Drawing.Size(0, 27)
        Me.CG.TabIndex = 64
        '
        'AH
        '
        Me.AH.AutoSize = True
        Me.AH.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH.ForeColor = System.Drawing.Color.Red
        Me.AH.Location = New System.Drawing.Point(800, 506)
        Me.AH.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AH.Name = "AH"
        Me.AH.Size = New System.Drawing.Size(0, 27)
        Me.AH.TabIndex = 67
        '
        'CH
        '
        Me.CH.AutoSize = True
        Me.CH.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH.ForeColor = System.Drawing.Color.Red
        Me.CH.Location = New System.Drawing.Point(544, 506)
        Me.CH.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CH.Name = "CH"
        Me.CH.Size = New System.Drawing.Size(0, 27)
        Me.CH.TabIndex = 66
        '
        'AI
        '
        Me.AI.AutoSize = True
        Me.AI.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI.ForeColor = System.Drawing.Color.Red
        Me.AI.Location = New System.Drawing.Point(800, 563)
        Me.AI.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AI.Name = "AI"
        Me.AI.Size = New System.Drawing.Size(0, 27)
        Me.AI.TabIndex = 69
        '
        'CI
        '
        Me.CI.AutoSize = True
        Me.CI.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CI.ForeColor = System.Drawing.Color.Red
        Me.CI.Location = New System.Drawing.Point(544, 563)
        Me.CI.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CI.Name = "CI"
        Me.CI.Size = New System.Drawing.Size(0, 27)
        Me.CI.TabIndex = 68
        '
        'AJ
        '
        Me.AJ.AutoSize = True
        Me.AJ.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AJ.ForeColor = System.Drawing.Color.Red
        Me.AJ.Location = New System.Drawing.Point(800, 621)
        Me.AJ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AJ.Name = "AJ"
        Me.AJ.Size = New System.Drawing.Size(0, 27)
        Me.AJ.TabIndex = 71
        '
        'CJ
        '
        Me.CJ.AutoSize = True
        Me.CJ.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CJ.ForeColor = System.Drawing.Color.Red
        Me.CJ.Location = New System.Drawing.Point(544, 621)
        Me.CJ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CJ.Name = "CJ"
        Me.CJ.Size = New System.Drawing.Size(0, 27)
        Me.CJ.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(511, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 27)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Nº de"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(708, 23)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(202, 27)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Nº de cores nas"
        '
        'Novo
        '
        Me.Novo.BackColor = System.Drawing.Color.White
        Me.Novo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Novo.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Novo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Novo.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Novo.ForeColor = System.Drawing.Color.Blue
        Me.Novo.Location = New System.Drawing.Point(50, 29)
        Me.Novo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Novo.Name = "Novo"
        Me.Novo.Size = New System.Drawing.Size(159, 40)
        Me.Novo.TabIndex = 74
        Me.Novo.TabStop = False
        Me.Novo.Text = "Novo jogo"
        Me.Novo.UseVisualStyleBackColor = False
        '
        'Regras
        '
        Me.Regras.BackColor = System.Drawing.Color.White
        Me.Regras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Regras.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Regras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Regras.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regras.ForeColor = System.Drawing.Color.Green
        Me.Regras.Location = New System.Drawing.Point(240, 29)
        Me.Regras.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Regras.Name = "Regras"
        Me.Regras.Size = New System.Drawing.Size(159, 40)
        Me.Regras.TabIndex = 75
        Me.Regras.TabStop = False
        Me.Regras.Text = "Regras"
        Me.Regras.UseVisualStyleBackColor = False
        '
        'Joia
        '
        Me.Joia.Image = CType(resources.GetObject("Joia.Image"), System.Drawing.Image)
        Me.Joia.InitialImage = Nothing
        Me.Joia.Location = New System.Drawing.Point(276, 238)
        Me.Joia.Name = "Joia"
        Me.Joia.Size = New System.Drawing.Size(216, 277)
        Me.Joia.TabIndex = 76
        Me.Joia.TabStop = False
        Me.Joia.Visible = False
        '
        'Min1
        '
        Me.Min1.AutoSize = True
        Me.Min1.BackColor = System.Drawing.Color.Transparent
        Me.Min1.ForeColor = System.Drawing.Color.Green
        Me.Min1.Location = New System.Drawing.Point(860, 659)
        Me.Min1.Name = "Min1"
        Me.Min1.Size = New System.Drawing.Size(31, 31)
        Me.Min1.TabIndex = 78
        Me.Min1.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(886, 659)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 31)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = ":"
        '
        'Seg1
        '
        Me.Seg1.AutoSize = True
        Me.Seg1.BackColor = System.Drawing.Color.Transparent
        Me.Seg1.ForeColor = System.Drawing.Color.Green
        Me.Seg1.Location = New System.Drawing.Point(929, 659)
        Me.Seg1.Name = "Seg1"
        Me.Seg1.Size = New System.Drawing.Size(31, 31)
        Me.Seg1.TabIndex = 81
        Me.Seg1.Text = "0"
        '
        'Min2
        '
        Me.Min2.AutoSize = True
        Me.Min2.BackColor = System.Drawing.Color.Transparent
        Me.Min2.ForeColor = System.Drawing.Color.Green
        Me.Min2.Location = New System.Drawing.Point(836, 659)
        Me.Min2.Name = "Min2"
        Me.Min2.Size = New System.Drawing.Size(31, 31)
        Me.Min2.TabIndex = 77
        Me.Min2.Text = "0"
        '
        'Seg2
        '
        Me.Seg2.AutoSize = True
        Me.Seg2.BackColor = System.Drawing.Color.Transparent
        Me.Seg2.ForeColor = System.Drawing.Color.Green
        Me.Seg2.Location = New System.Drawing.Point(905, 659)
        Me.Seg2.Name = "Seg2"
        Me.Seg2.Size = New System.Drawing.Size(31, 31)
        Me.Seg2.TabIndex = 80
        Me.Seg2.Text = "0"
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'Jogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(17.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 689)
        Me.Controls.Add(Me.Seg1)
        Me.Controls.Add(Me.Seg2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Min1)
        Me.Controls.Add(Me.Min2)
        Me.Controls.Add(Me.Regras)
        Me.Controls.Add(Me.Novo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AJ)
        Me.Controls.Add(Me.CJ)
        Me.Controls.Add(Me.AI)
        Me.Controls.Add(Me.CI)
        Me.Controls.Add(Me.AH)
        Me.Controls.Add(Me.CH)
        Me.Controls.Add(Me.AG)
        Me.Controls.Add(Me.CG)
        Me.Controls.Add(Me.AF)
        Me.Controls.Add(Me.CF)
        Me.Controls.Add(Me.AE)
        Me.Controls.Add(Me.CE)
        Me.Controls.Add(Me.AD)
        Me.Controls.Add(Me.CD)
        Me.Controls.Add(Me.AC)
        Me.Controls.Add(Me.CC)
        Me.Controls.Add(Me.AB)
        Me.Controls.Add(Me.CB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AA)
        Me.Controls.Add(Me.CA)
        Me.Controls.Add(Me.Resolve10)
        Me.Controls.Add(Me.Resolve9)
        Me.Controls.Add(Me.Resolve8)
        Me.Controls.Add(Me.Resolve7)
        Me.Controls.Add(Me.Resolve6)
        Me.Controls.Add(Me.Resolve5)
        Me.Controls.Add(Me.Resolve4)
        Me.Controls.Add(Me.Resolve3)
        Me.Controls.Add(Me.Resolve2)
        Me.Controls.Add(Me.Resolve1)
        Me.Controls.Add(Me.J4)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.J1)
        Me.Controls.Add(Me.I4)
        Me.Controls.Add(Me.I3)
        Me.Controls.Add(Me.I2)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.G4)
        Me.Controls.Add(Me.G3)
        Me.Controls.Add(Me.G2)
        Me.Controls.Add(Me.G1)
        Me.Controls.Add(Me.F4)
        Me.Controls.Add(Me.F3)
        Me.Controls.Add(Me.F2)
        Me.Controls.Add(Me.F1)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.E1)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.D1)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.Joia)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MaximizeBox = False
        Me.Name = "Jogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Senha - by Ana Ribeiro"
        CType(Me.Joia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
