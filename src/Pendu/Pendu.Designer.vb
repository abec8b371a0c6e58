Namespace Pendu
Partial Class Pendu
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    '- Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    '- Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pendu))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.op = New System.Windows.Forms.Button
        Me.Perso = New System.Windows.Forms.TextBox
        Me.SF = New System.Windows.Forms.Button
        Me.apostrophe = New System.Windows.Forms.Button
        Me.Barre = New System.Windows.Forms.Button
        Me.N = New System.Windows.Forms.Button
        Me.B = New System.Windows.Forms.Button
        Me.V = New System.Windows.Forms.Button
        Me.C = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.Button
        Me.W = New System.Windows.Forms.Button
        Me.M = New System.Windows.Forms.Button
        Me.L = New System.Windows.Forms.Button
        Me.K = New System.Windows.Forms.Button
        Me.J = New System.Windows.Forms.Button
        Me.H = New System.Windows.Forms.Button
        Me.G = New System.Windows.Forms.Button
        Me.F = New System.Windows.Forms.Button
        Me.D = New System.Windows.Forms.Button
        Me.S = New System.Windows.Forms.Button
        Me.Q = New System.Windows.Forms.Button
        Me.tiret = New System.Windows.Forms.Button
        Me.P = New System.Windows.Forms.Button
        Me.O = New System.Windows.Forms.Button
        Me.I = New System.Windows.Forms.Button
        Me.U = New System.Windows.Forms.Button
        Me.Y = New System.Windows.Forms.Button
        Me.T = New System.Windows.Forms.Button
        Me.R = New System.Windows.Forms.Button
        Me.LettreE = New System.Windows.Forms.Button
        Me.Z = New System.Windows.Forms.Button
        Me.A = New System.Windows.Forms.Button
        Me.Consignes = New System.Windows.Forms.TextBox
        Me.theme = New System.Windows.Forms.TextBox
        Me.aff = New System.Windows.Forms.TextBox
        Me.Accueil = New System.Windows.Forms.TextBox
        Me.Entree = New System.Windows.Forms.Button
        Me.nj = New System.Windows.Forms.TextBox
        Me.Ecran = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.apo = New System.Windows.Forms.Label
        Me.space2 = New System.Windows.Forms.Label
        Me.ww = New System.Windows.Forms.Label
        Me.xx = New System.Windows.Forms.Label
        Me.cc = New System.Windows.Forms.Label
        Me.vv = New System.Windows.Forms.Label
        Me.bb = New System.Windows.Forms.Label
        Me.nn = New System.Windows.Forms.Label
        Me.mm = New System.Windows.Forms.Label
        Me.ll = New System.Windows.Forms.Label
        Me.kk = New System.Windows.Forms.Label
        Me.jj = New System.Windows.Forms.Label
        Me.hh = New System.Windows.Forms.Label
        Me.gg = New System.Windows.Forms.Label
        Me.ff = New System.Windows.Forms.Label
        Me.dd = New System.Windows.Forms.Label
        Me.ss = New System.Windows.Forms.Label
        Me.qq = New System.Windows.Forms.Label
        Me.pp = New System.Windows.Forms.Label
        Me.oo = New System.Windows.Forms.Label
        Me.ii = New System.Windows.Forms.Label
        Me.uu = New System.Windows.Forms.Label
        Me.yy = New System.Windows.Forms.Label
        Me.tt = New System.Windows.Forms.Label
        Me.tir = New System.Windows.Forms.Label
        Me.rr = New System.Windows.Forms.Label
        Me.ee = New System.Windows.Forms.Label
        Me.zz = New System.Windows.Forms.Label
        Me.aa = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Check7 = New System.Windows.Forms.CheckBox
        Me.Question1 = New System.Windows.Forms.Label
        CType(Me.Ecran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'op
        '
        Me.op.BackColor = System.Drawing.SystemColors.Control
        Me.op.Cursor = System.Windows.Forms.Cursors.Default
        Me.op.ForeColor = System.Drawing.SystemColors.ControlText
        Me.op.Location = New System.Drawing.Point(528, 216)
        Me.op.Name = "op"
        Me.op.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op.Size = New System.Drawing.Size(33, 25)
        Me.op.TabIndex = 80
        Me.op.Text = "<<<"
        Me.op.UseVisualStyleBackColor = False
        Me.op.Visible = False
        '
        'Perso
        '
        Me.Perso.AcceptsReturn = True
        Me.Perso.BackColor = System.Drawing.Color.Black
        Me.Perso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Perso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Perso.ForeColor = System.Drawing.Color.White
        Me.Perso.Location = New System.Drawing.Point(256, 216)
        Me.Perso.MaxLength = 0
        Me.Perso.Name = "Perso"
        Me.Perso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Perso.Size = New System.Drawing.Size(273, 26)
        Me.Perso.TabIndex = 79
        Me.Perso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Perso.Visible = False
        '
        'SF
        '
        Me.SF.BackColor = System.Drawing.SystemColors.Control
        Me.SF.Cursor = System.Windows.Forms.Cursors.Default
        Me.SF.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SF.Location = New System.Drawing.Point(592, 420)
        Me.SF.Name = "SF"
        Me.SF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SF.Size = New System.Drawing.Size(81, 38)
        Me.SF.TabIndex = 76
        Me.SF.Text = "Suite"
        Me.SF.UseVisualStyleBackColor = False
        Me.SF.Visible = False
        '
        'apostrophe
        '
        Me.apostrophe.BackColor = System.Drawing.SystemColors.Control
        Me.apostrophe.Cursor = System.Windows.Forms.Cursors.Default
        Me.apostrophe.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.apostrophe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.apostrophe.Location = New System.Drawing.Point(608, 328)
        Me.apostrophe.Name = "apostrophe"
        Me.apostrophe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.apostrophe.Size = New System.Drawing.Size(25, 27)
        Me.apostrophe.TabIndex = 75
        Me.apostrophe.Text = "'"
        Me.apostrophe.UseVisualStyleBackColor = False
        Me.apostrophe.Visible = False
        '
        'Barre
        '
        Me.Barre.BackColor = System.Drawing.SystemColors.Control
        Me.Barre.Cursor = System.Windows.Forms.Cursors.Default
        Me.Barre.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Barre.Location = New System.Drawing.Point(480, 392)
        Me.Barre.Name = "Barre"
        Me.Barre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Barre.Size = New System.Drawing.Size(97, 27)
        Me.Barre.TabIndex = 45
        Me.Barre.Text = "Espace"
        Me.Barre.UseVisualStyleBackColor = False
        Me.Barre.Visible = False
        '
        'N
        '
        Me.N.BackColor = System.Drawing.SystemColors.Control
        Me.N.Cursor = System.Windows.Forms.Cursors.Default
        Me.N.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.N.Location = New System.Drawing.Point(448, 392)
        Me.N.Name = "N"
        Me.N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N.Size = New System.Drawing.Size(25, 27)
        Me.N.TabIndex = 44
        Me.N.Text = "N"
        Me.N.UseVisualStyleBackColor = False
        Me.N.Visible = False
        '
        'B
        '
        Me.B.BackColor = System.Drawing.SystemColors.Control
        Me.B.Cursor = System.Windows.Forms.Cursors.Default
        Me.B.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B.Location = New System.Drawing.Point(416, 392)
        Me.B.Name = "B"
        Me.B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B.Size = New System.Drawing.Size(25, 27)
        Me.B.TabIndex = 43
        Me.B.Text = "B"
        Me.B.UseVisualStyleBackColor = False
        Me.B.Visible = False
        '
        'V
        '
        Me.V.BackColor = System.Drawing.SystemColors.Control
        Me.V.Cursor = System.Windows.Forms.Cursors.Default
        Me.V.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V.Location = New System.Drawing.Point(384, 392)
        Me.V.Name = "V"
        Me.V.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.V.Size = New System.Drawing.Size(25, 27)
        Me.V.TabIndex = 42
        Me.V.Text = "V"
        Me.V.UseVisualStyleBackColor = False
        Me.V.Visible = False
        '
        'C
        '
        Me.C.BackColor = System.Drawing.SystemColors.Control
        Me.C.Cursor = System.Windows.Forms.Cursors.Default
        Me.C.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C.Location = New System.Drawing.Point(352, 392)
        Me.C.Name = "C"
        Me.C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C.Size = New System.Drawing.Size(25, 27)
        Me.C.TabIndex = 41
        Me.C.Text = "C"
        Me.C.UseVisualStyleBackColor = False
        Me.C.Visible = False
        '
        'X
        '
        Me.X.BackColor = System.Drawing.SystemColors.Control
        Me.X.Cursor = System.Windows.Forms.Cursors.Default
        Me.X.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X.ForeColor = System.Drawing.SystemColors.ControlText
        Me.X.Location = New System.Drawing.Point(320, 392)
        Me.X.Name = "X"
        Me.X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X.Size = New System.Drawing.Size(25, 27)
        Me.X.TabIndex = 40
        Me.X.Text = "X"
        Me.X.UseVisualStyleBackColor = False
        Me.X.Visible = False
        '
        'W
        '
        Me.W.BackColor = System.Drawing.SystemColors.Control
        Me.W.Cursor = System.Windows.Forms.Cursors.Default
        Me.W.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W.ForeColor = System.Drawing.SystemColors.ControlText
        Me.W.Location = New System.Drawing.Point(288, 392)
        Me.W.Name = "W"
        Me.W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.W.Size = New System.Drawing.Size(25, 27)
        Me.W.TabIndex = 39
        Me.W.Text = "W"
        Me.W.UseVisualStyleBackColor = False
        Me.W.Visible = False
        '
        'M
        '
        Me.M.BackColor = System.Drawing.SystemColors.Control
        Me.M.Cursor = System.Windows.Forms.Cursors.Default
        Me.M.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M.ForeColor = System.Drawing.SystemColors.ControlText
        Me.M.Location = New System.Drawing.Point(560, 360)
        Me.M.Name = "M"
        Me.M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M.Size = New System.Drawing.Size(25, 27)
        Me.M.TabIndex = 38
        Me.M.Text = "M"
        Me.M.UseVisualStyleBackColor = False
        Me.M.Visible = False
        '
        'L
        '
        Me.L.BackColor = System.Drawing.SystemColors.Control
        Me.L.Cursor = System.Windows.Forms.Cursors.Default
        Me.L.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L.Location = New System.Drawing.Point(528, 360)
        Me.L.Name = "L"
        Me.L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L.Size = New System.Drawing.Size(25, 27)
        Me.L.TabIndex = 37
        Me.L.Text = "L"
        Me.L.UseVisualStyleBackColor = False
        Me.L.Visible = False
        '
        'K
        '
        Me.K.BackColor = System.Drawing.SystemColors.Control
        Me.K.Cursor = System.Windows.Forms.Cursors.Default
        Me.K.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.K.Location = New System.Drawing.Point(496, 360)
        Me.K.Name = "K"
        Me.K.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.K.Size = New System.Drawing.Size(25, 27)
        Me.K.TabIndex = 36
        Me.K.Text = "K"
        Me.K.UseVisualStyleBackColor = False
        Me.K.Visible = False
        '
        'J
        '
        Me.J.BackColor = System.Drawing.SystemColors.Control
        Me.J.Cursor = System.Windows.Forms.Cursors.Default
        Me.J.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J.ForeColor = System.Drawing.SystemColors.ControlText
        Me.J.Location = New System.Drawing.Point(464, 360)
        Me.J.Name = "J"
        Me.J.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.J.Size = New System.Drawing.Size(25, 27)
        Me.J.TabIndex = 35
        Me.J.Text = "J"
        Me.J.UseVisualStyleBackColor = False
        Me.J.Visible = False
        '
        'H
        '
        Me.H.BackColor = System.Drawing.SystemColors.Control
        Me.H.Cursor = System.Windows.Forms.Cursors.Default
        Me.H.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H.Location = New System.Drawing.Point(432, 360)
        Me.H.Name = "H"
        Me.H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.H.Size = New System.Drawing.Size(25, 27)
        Me.H.TabIndex = 34
        Me.H.Text = "H"
        Me.H.UseVisualStyleBackColor = False
        Me.H.Visible = False
        '
        'G
        '
        Me.G.BackColor = System.Drawing.SystemColors.Control
        Me.G.Cursor = System.Windows.Forms.Cursors.Default
        Me.G.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G.Location = New System.Drawing.Point(400, 360)
        Me.G.Name = "G"
        Me.G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G.Size = New System.Drawing.Size(25, 27)
        Me.G.TabIndex = 33
        Me.G.Text = "G"
        Me.G.UseVisualStyleBackColor = False
        Me.G.Visible = False
        '
        'F
        '
        Me.F.BackColor = System.Drawing.SystemColors.Control
        Me.F.Cursor = System.Windows.Forms.Cursors.Default
        Me.F.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F.Location = New System.Drawing.Point(368, 360)
        Me.F.Name = "F"
        Me.F.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F.Size = New System.Drawing.Size(25, 27)
        Me.F.TabIndex = 32
        Me.F.Text = "F"
        Me.F.UseVisualStyleBackColor = False
        Me.F.Visible = False
        '
        'D
        '
        Me.D.BackColor = System.Drawing.SystemColors.Control
        Me.D.Cursor = System.Windows.Forms.Cursors.Default
        Me.D.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D.ForeColor = System.Drawing.SystemColors.ControlText
        Me.D.Location = New System.Drawing.Point(336, 360)
        Me.D.Name = "D"
        Me.D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.D.Size = New System.Drawing.Size(25, 27)
        Me.D.TabIndex = 31
        Me.D.Text = "D"
        Me.D.UseVisualStyleBackColor = False
        Me.D.Visible = False
        '
        'S
        '
        Me.S.BackColor = System.Drawing.SystemColors.Control
        Me.S.Cursor = System.Windows.Forms.Cursors.Default
        Me.S.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S.ForeColor = System.Drawing.SystemColors.ControlText
        Me.S.Location = New System.Drawing.Point(304, 360)
        Me.S.Name = "S"
        Me.S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S.Size = New System.Drawing.Size(25, 27)
        Me.S.TabIndex = 30
        Me.S.Text = "S"
        Me.S.UseVisualStyleBackColor = False
        Me.S.Visible = False
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.SystemColors.Control
        Me.Q.Cursor = System.Windows.Forms.Cursors.Default
        Me.Q.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Q.Location = New System.Drawing.Point(272, 360)
        Me.Q.Name = "Q"
        Me.Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Q.Size = New System.Drawing.Size(25, 27)
        Me.Q.TabIndex = 29
        Me.Q.Text = "Q"
        Me.Q.UseVisualStyleBackColor = False
        Me.Q.Visible = False
        '
        'tiret
        '
        Me.tiret.BackColor = System.Drawing.SystemColors.Control
        Me.tiret.Cursor = System.Windows.Forms.Cursors.Default
        Me.tiret.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiret.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tiret.Location = New System.Drawing.Point(576, 328)
        Me.tiret.Name = "tiret"
        Me.tiret.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tiret.Size = New System.Drawing.Size(25, 27)
        Me.tiret.TabIndex = 28
        Me.tiret.Text = "-"
        Me.tiret.UseVisualStyleBackColor = False
        Me.tiret.Visible = False
        '
        'P
        '
        Me.P.BackColor = System.Drawing.SystemColors.Control
        Me.P.Cursor = System.Windows.Forms.Cursors.Default
        Me.P.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.P.Location = New System.Drawing.Point(544, 328)
        Me.P.Name = "P"
        Me.P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P.Size = New System.Drawing.Size(25, 27)
        Me.P.TabIndex = 27
        Me.P.Text = "P"
        Me.P.UseVisualStyleBackColor = False
        Me.P.Visible = False
        '
        'O
        '
        Me.O.BackColor = System.Drawing.SystemColors.Control
        Me.O.Cursor = System.Windows.Forms.Cursors.Default
        Me.O.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O.ForeColor = System.Drawing.SystemColors.ControlText
        Me.O.Location = New System.Drawing.Point(512, 328)
        Me.O.Name = "O"
        Me.O.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.O.Size = New System.Drawing.Size(25, 27)
        Me.O.TabIndex = 26
        Me.O.Text = "O"
        Me.O.UseVisualStyleBackColor = False
        Me.O.Visible = False
        '
        'I
        '
        Me.I.BackColor = System.Drawing.SystemColors.Control
        Me.I.Cursor = System.Windows.Forms.Cursors.Default
        Me.I.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I.Location = New System.Drawing.Point(480, 328)
        Me.I.Name = "I"
        Me.I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I.Size = New System.Drawing.Size(25, 27)
        Me.I.TabIndex = 25
        Me.I.Text = "I"
        Me.I.UseVisualStyleBackColor = False
        Me.I.Visible = False
        '
        'U
        '
        Me.U.BackColor = System.Drawing.SystemColors.Control
        Me.U.Cursor = System.Windows.Forms.Cursors.Default
        Me.U.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U.ForeColor = System.Drawing.SystemColors.ControlText
        Me.U.Location = New System.Drawing.Point(448, 328)
        Me.U.Name = "U"
        Me.U.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.U.Size = New System.Drawing.Size(25, 27)
        Me.U.TabIndex = 24
        Me.U.Text = "U"
        Me.U.UseVisualStyleBackColor = False
        Me.U.Visible = False
        '
        'Y
        '
        Me.Y.BackColor = System.Drawing.SystemColors.Control
        Me.Y.Cursor = System.Windows.Forms.Cursors.Default
        Me.Y.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Y.Location = New System.Drawing.Point(416, 328)
        Me.Y.Name = "Y"
        Me.Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y.Size = New System.Drawing.Size(25, 27)
        Me.Y.TabIndex = 23
        Me.Y.Text = "Y"
        Me.Y.UseVisualStyleBackColor = False
        Me.Y.Visible = False
        '
        'T
        '
        Me.T.BackColor = System.Drawing.SystemColors.Control
        Me.T.Cursor = System.Windows.Forms.Cursors.Default
        Me.T.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T.Location = New System.Drawing.Point(384, 328)
        Me.T.Name = "T"
        Me.T.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.T.Size = New System.Drawing.Size(25, 27)
        Me.T.TabIndex = 22
        Me.T.Text = "T"
        Me.T.UseVisualStyleBackColor = False
        Me.T.Visible = False
        '
        'R
        '
        Me.R.BackColor = System.Drawing.SystemColors.Control
        Me.R.Cursor = System.Windows.Forms.Cursors.Default
        Me.R.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R.Location = New System.Drawing.Point(352, 328)
        Me.R.Name = "R"
        Me.R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R.Size = New System.Drawing.Size(25, 27)
        Me.R.TabIndex = 21
        Me.R.Text = "R"
        Me.R.UseVisualStyleBackColor = False
        Me.R.Visible = False
        '
        'LettreE
        '
        Me.LettreE.BackColor = System.Drawing.SystemColors.Control
        Me.LettreE.Cursor = System.Windows.Forms.Cursors.Default
        Me.LettreE.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LettreE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LettreE.Location = New System.Drawing.Point(320, 328)
        Me.LettreE.Name = "LettreE"
        Me.LettreE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LettreE.Size = New System.Drawing.Size(25, 27)
        Me.LettreE.TabIndex = 20
        Me.LettreE.Text = "E"
        Me.LettreE.UseVisualStyleBackColor = False
        Me.LettreE.Visible = False
        '
        'Z
        '
        Me.Z.BackColor = System.Drawing.SystemColors.Control
        Me.Z.Cursor = System.Windows.Forms.Cursors.Default
        Me.Z.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Z.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Z.Location = New System.Drawing.Point(288, 328)
        Me.Z.Name = "Z"
        Me.Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Z.Size = New System.Drawing.Size(25, 27)
        Me.Z.TabIndex = 19
        Me.Z.Text = "Z"
        Me.Z.UseVisualStyleBackColor = False
        Me.Z.Visible = False
        '
        'A
        '
        Me.A.BackColor = System.Drawing.SystemColors.Control
        Me.A.Cursor = System.Windows.Forms.Cursors.Default
        Me.A.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A.Location = New System.Drawing.Point(256, 327)
        Me.A.Name = "A"
        Me.A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A.Size = New System.Drawing.Size(25, 27)
        Me.A.TabIndex = 18
        Me.A.Text = "A"
        Me.A.UseVisualStyleBackColor = False
        Me.A.Visible = False
        '
        'Consignes
        '
        Me.Consignes.AcceptsReturn = True
        Me.Consignes.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Consignes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Consignes.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Consignes.ForeColor = System.Drawing.Color.Yellow
        Me.Consignes.Location = New System.Drawing.Point(256, 136)
        Me.Consignes.MaxLength = 0
        Me.Consignes.Multiline = True
        Me.Consignes.Name = "Consignes"
        Me.Consignes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Consignes.Size = New System.Drawing.Size(305, 81)
        Me.Consignes.TabIndex = 16
        Me.Consignes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Consignes.Visible = False
        '
        'theme
        '
        Me.theme.AcceptsReturn = True
        Me.theme.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.theme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.theme.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme.ForeColor = System.Drawing.Color.Yellow
        Me.theme.Location = New System.Drawing.Point(256, 107)
        Me.theme.MaxLength = 0
        Me.theme.Name = "theme"
        Me.theme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.theme.Size = New System.Drawing.Size(305, 26)
        Me.theme.TabIndex = 15
        Me.theme.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.theme.Visible = False
        '
        'aff
        '
        Me.aff.AcceptsReturn = True
        Me.aff.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.aff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff.ForeColor = System.Drawing.Color.Yellow
        Me.aff.Location = New System.Drawing.Point(256, 248)
        Me.aff.MaxLength = 0
        Me.aff.Name = "aff"
        Me.aff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff.Size = New System.Drawing.Size(409, 32)
        Me.aff.TabIndex = 12
        Me.aff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff.Visible = False
        '
        'Accueil
        '
        Me.Accueil.AcceptsReturn = True
        Me.Accueil.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Accueil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Accueil.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accueil.ForeColor = System.Drawing.Color.SpringGreen
        Me.Accueil.Location = New System.Drawing.Point(8, 48)
        Me.Accueil.MaxLength = 0
        Me.Accueil.Multiline = True
        Me.Accueil.Name = "Accueil"
        Me.Accueil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Accueil.Size = New System.Drawing.Size(665, 49)
        Me.Accueil.TabIndex = 4
        Me.Accueil.Visible = False
        '
        'Entree
        '
        Me.Entree.BackColor = System.Drawing.SystemColors.Control
        Me.Entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.Entree.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Entree.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Entree.Location = New System.Drawing.Point(600, 14)
        Me.Entree.Name = "Entree"
        Me.Entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Entree.Size = New System.Drawing.Size(65, 27)
        Me.Entree.TabIndex = 3
        Me.Entree.Text = "<<<"
        Me.Entree.UseVisualStyleBackColor = False
        '
        'nj
        '
        Me.nj.AcceptsReturn = True
        Me.nj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nj.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nj.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nj.ForeColor = System.Drawing.Color.Brown
        Me.nj.Location = New System.Drawing.Point(280, 14)
        Me.nj.MaxLength = 0
        Me.nj.Name = "nj"
        Me.nj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nj.Size = New System.Drawing.Size(313, 29)
        Me.nj.TabIndex = 2
        Me.nj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ecran
        '
        Me.Ecran.BackColor = System.Drawing.SystemColors.Control
        Me.Ecran.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ecran.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ecran.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ecran.Image = CType(resources.GetObject("Ecran.Image"), System.Drawing.Image)
        Me.Ecran.Location = New System.Drawing.Point(10, 119)
        Me.Ecran.Name = "Ecran"
        Me.Ecran.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ecran.Size = New System.Drawing.Size(241, 334)
        Me.Ecran.TabIndex = 0
        Me.Ecran.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(257, 431)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(329, 25)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Clique ici si tu veux rejouer  >>>"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Visible = False
        '
        'apo
        '
        Me.apo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.apo.Cursor = System.Windows.Forms.Cursors.Default
        Me.apo.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.apo.ForeColor = System.Drawing.Color.Yellow
        Me.apo.Location = New System.Drawing.Point(608, 328)
        Me.apo.Name = "apo"
        Me.apo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.apo.Size = New System.Drawing.Size(25, 25)
        Me.apo.TabIndex = 74
        Me.apo.Text = "'"
        Me.apo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.apo.Visible = False
        '
        'space2
        '
        Me.space2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.space2.Cursor = System.Windows.Forms.Cursors.Default
        Me.space2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.space2.ForeColor = System.Drawing.Color.Yellow
        Me.space2.Location = New System.Drawing.Point(480, 392)
        Me.space2.Name = "space2"
        Me.space2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.space2.Size = New System.Drawing.Size(97, 25)
        Me.space2.TabIndex = 73
        Me.space2.Text = "Espace"
        Me.space2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.space2.Visible = False
        '
        'ww
        '
        Me.ww.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ww.Cursor = System.Windows.Forms.Cursors.Default
        Me.ww.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ww.ForeColor = System.Drawing.Color.Yellow
        Me.ww.Location = New System.Drawing.Point(288, 392)
        Me.ww.Name = "ww"
        Me.ww.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ww.Size = New System.Drawing.Size(25, 25)
        Me.ww.TabIndex = 72
        Me.ww.Text = "W"
        Me.ww.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ww.Visible = False
        '
        'xx
        '
        Me.xx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.xx.Cursor = System.Windows.Forms.Cursors.Default
        Me.xx.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xx.ForeColor = System.Drawing.Color.Yellow
        Me.xx.Location = New System.Drawing.Point(320, 392)
        Me.xx.Name = "xx"
        Me.xx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xx.Size = New System.Drawing.Size(25, 25)
        Me.xx.TabIndex = 71
        Me.xx.Text = "X"
        Me.xx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.xx.Visible = False
        '
        'cc
        '
        Me.cc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cc.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cc.ForeColor = System.Drawing.Color.Yellow
        Me.cc.Location = New System.Drawing.Point(352, 392)
        Me.cc.Name = "cc"
        Me.cc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cc.Size = New System.Drawing.Size(25, 25)
        Me.cc.TabIndex = 70
        Me.cc.Text = "C"
        Me.cc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cc.Visible = False
        '
        'vv
        '
        Me.vv.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vv.Cursor = System.Windows.Forms.Cursors.Default
        Me.vv.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vv.ForeColor = System.Drawing.Color.Yellow
        Me.vv.Location = New System.Drawing.Point(384, 392)
        Me.vv.Name = "vv"
        Me.vv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vv.Size = New System.Drawing.Size(25, 25)
        Me.vv.TabIndex = 69
        Me.vv.Text = "V"
        Me.vv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.vv.Visible = False
        '
        'bb
        '
        Me.bb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bb.Cursor = System.Windows.Forms.Cursors.Default
        Me.bb.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bb.ForeColor = System.Drawing.Color.Yellow
        Me.bb.Location = New System.Drawing.Point(416, 392)
        Me.bb.Name = "bb"
        Me.bb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bb.Size = New System.Drawing.Size(25, 25)
        Me.bb.TabIndex = 68
        Me.bb.Text = "B"
        Me.bb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bb.Visible = False
        '
        'nn
        '
        Me.nn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.nn.Cursor = System.Windows.Forms.Cursors.Default
        Me.nn.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nn.ForeColor = System.Drawing.Color.Yellow
        Me.nn.Location = New System.Drawing.Point(448, 392)
        Me.nn.Name = "nn"
        Me.nn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nn.Size = New System.Drawing.Size(25, 25)
        Me.nn.TabIndex = 67
        Me.nn.Text = "N"
        Me.nn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.nn.Visible = False
        '
        'mm
        '
        Me.mm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mm.Cursor = System.Windows.Forms.Cursors.Default
        Me.mm.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mm.ForeColor = System.Drawing.Color.Yellow
        Me.mm.Location = New System.Drawing.Point(560, 360)
        Me.mm.Name = "mm"
        Me.mm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mm.Size = New System.Drawing.Size(25, 25)
        Me.mm.TabIndex = 66
        Me.mm.Text = "M"
        Me.mm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.mm.Visible = False
        '
        'll
        '
        Me.ll.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ll.Cursor = System.Windows.Forms.Cursors.Default
        Me.ll.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ll.ForeColor = System.Drawing.Color.Yellow
        Me.ll.Location = New System.Drawing.Point(528, 360)
        Me.ll.Name = "ll"
        Me.ll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ll.Size = New System.Drawing.Size(25, 25)
        Me.ll.TabIndex = 65
        Me.ll.Text = "L"
        Me.ll.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ll.Visible = False
        '
        'kk
        '
        Me.kk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kk.Cursor = System.Windows.Forms.Cursors.Default
        Me.kk.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk.ForeColor = System.Drawing.Color.Yellow
        Me.kk.Location = New System.Drawing.Point(496, 360)
        Me.kk.Name = "kk"
        Me.kk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.kk.Size = New System.Drawing.Size(25, 25)
        Me.kk.TabIndex = 64
        Me.kk.Text = "K"
        Me.kk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.kk.Visible = False
        '
        'jj
        '
        Me.jj.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.jj.Cursor = System.Windows.Forms.Cursors.Default
        Me.jj.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jj.ForeColor = System.Drawing.Color.Yellow
        Me.jj.Location = New System.Drawing.Point(464, 360)
        Me.jj.Name = "jj"
        Me.jj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jj.Size = New System.Drawing.Size(25, 25)
        Me.jj.TabIndex = 63
        Me.jj.Text = "J"
        Me.jj.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.jj.Visible = False
        '
        'hh
        '
        Me.hh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.hh.Cursor = System.Windows.Forms.Cursors.Default
        Me.hh.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hh.ForeColor = System.Drawing.Color.Yellow
        Me.hh.Location = New System.Drawing.Point(432, 360)
        Me.hh.Name = "hh"
        Me.hh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hh.Size = New System.Drawing.Size(25, 25)
        Me.hh.TabIndex = 62
        Me.hh.Text = "H"
        Me.hh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.hh.Visible = False
        '
        'gg
        '
        Me.gg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gg.Cursor = System.Windows.Forms.Cursors.Default
        Me.gg.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gg.ForeColor = System.Drawing.Color.Yellow
        Me.gg.Location = New System.Drawing.Point(400, 360)
        Me.gg.Name = "gg"
        Me.gg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gg.Size = New System.Drawing.Size(25, 25)
        Me.gg.TabIndex = 61
        Me.gg.Text = "G"
        Me.gg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gg.Visible = False
        '
        'ff
        '
        Me.ff.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ff.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ff.ForeColor = System.Drawing.Color.Yellow
        Me.ff.Location = New System.Drawing.Point(368, 360)
        Me.ff.Name = "ff"
        Me.ff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ff.Size = New System.Drawing.Size(25, 25)
        Me.ff.TabIndex = 60
        Me.ff.Text = "F"
        Me.ff.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ff.Visible = False
        '
        'dd
        '
        Me.dd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dd.Cursor = System.Windows.Forms.Cursors.Default
        Me.dd.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dd.ForeColor = System.Drawing.Color.Yellow
        Me.dd.Location = New System.Drawing.Point(336, 360)
        Me.dd.Name = "dd"
        Me.dd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dd.Size = New System.Drawing.Size(25, 25)
        Me.dd.TabIndex = 59
        Me.dd.Text = "D"
        Me.dd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.dd.Visible = False
        '
        'ss
        '
        Me.ss.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ss.Cursor = System.Windows.Forms.Cursors.Default
        Me.ss.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ss.ForeColor = System.Drawing.Color.Yellow
        Me.ss.Location = New System.Drawing.Point(304, 360)
        Me.ss.Name = "ss"
        Me.ss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ss.Size = New System.Drawing.Size(25, 25)
        Me.ss.TabIndex = 58
        Me.ss.Text = "S"
        Me.ss.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ss.Visible = False
        '
        'qq
        '
        Me.qq.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.qq.Cursor = System.Windows.Forms.Cursors.Default
        Me.qq.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qq.ForeColor = System.Drawing.Color.Yellow
        Me.qq.Location = New System.Drawing.Point(272, 360)
        Me.qq.Name = "qq"
        Me.qq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qq.Size = New System.Drawing.Size(25, 25)
        Me.qq.TabIndex = 57
        Me.qq.Text = "Q"
        Me.qq.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.qq.Visible = False
        '
        'pp
        '
        Me.pp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pp.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pp.ForeColor = System.Drawing.Color.Yellow
        Me.pp.Location = New System.Drawing.Point(544, 328)
        Me.pp.Name = "pp"
        Me.pp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pp.Size = New System.Drawing.Size(25, 25)
        Me.pp.TabIndex = 56
        Me.pp.Text = "P"
        Me.pp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pp.Visible = False
        '
        'oo
        '
        Me.oo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.oo.Cursor = System.Windows.Forms.Cursors.Default
        Me.oo.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oo.ForeColor = System.Drawing.Color.Yellow
        Me.oo.Location = New System.Drawing.Point(512, 328)
        Me.oo.Name = "oo"
        Me.oo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oo.Size = New System.Drawing.Size(25, 25)
        Me.oo.TabIndex = 55
        Me.oo.Text = "O"
        Me.oo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.oo.Visible = False
        '
        'ii
        '
        Me.ii.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ii.Cursor = System.Windows.Forms.Cursors.Default
        Me.ii.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ii.ForeColor = System.Drawing.Color.Yellow
        Me.ii.Location = New System.Drawing.Point(480, 328)
        Me.ii.Name = "ii"
        Me.ii.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ii.Size = New System.Drawing.Size(25, 25)
        Me.ii.TabIndex = 54
        Me.ii.Text = "I"
        Me.ii.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ii.Visible = False
        '
        'uu
        '
        Me.uu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uu.Cursor = System.Windows.Forms.Cursors.Default
        Me.uu.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu.ForeColor = System.Drawing.Color.Yellow
        Me.uu.Location = New System.Drawing.Point(448, 328)
        Me.uu.Name = "uu"
        Me.uu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uu.Size = New System.Drawing.Size(25, 25)
        Me.uu.TabIndex = 53
        Me.uu.Text = "U"
        Me.uu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uu.Visible = False
        '
        'yy
        '
        Me.yy.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.yy.Cursor = System.Windows.Forms.Cursors.Default
        Me.yy.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yy.ForeColor = System.Drawing.Color.Yellow
        Me.yy.Location = New System.Drawing.Point(416, 328)
        Me.yy.Name = "yy"
        Me.yy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yy.Size = New System.Drawing.Size(25, 25)
        Me.yy.TabIndex = 52
        Me.yy.Text = "Y"
        Me.yy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.yy.Visible = False
        '
        'tt
        '
        Me.tt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tt.Cursor = System.Windows.Forms.Cursors.Default
        Me.tt.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tt.ForeColor = System.Drawing.Color.Yellow
        Me.tt.Location = New System.Drawing.Point(384, 328)
        Me.tt.Name = "tt"
        Me.tt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tt.Size = New System.Drawing.Size(25, 25)
        Me.tt.TabIndex = 51
        Me.tt.Text = "T"
        Me.tt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tt.Visible = False
        '
        'tir
        '
        Me.tir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tir.Cursor = System.Windows.Forms.Cursors.Default
        Me.tir.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tir.ForeColor = System.Drawing.Color.Yellow
        Me.tir.Location = New System.Drawing.Point(576, 328)
        Me.tir.Name = "tir"
        Me.tir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tir.Size = New System.Drawing.Size(25, 25)
        Me.tir.TabIndex = 50
        Me.tir.Text = "-"
        Me.tir.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tir.Visible = False
        '
        'rr
        '
        Me.rr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rr.Cursor = System.Windows.Forms.Cursors.Default
        Me.rr.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rr.ForeColor = System.Drawing.Color.Yellow
        Me.rr.Location = New System.Drawing.Point(352, 328)
        Me.rr.Name = "rr"
        Me.rr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rr.Size = New System.Drawing.Size(25, 25)
        Me.rr.TabIndex = 49
        Me.rr.Text = "R"
        Me.rr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rr.Visible = False
        '
        'ee
        '
        Me.ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ee.Cursor = System.Windows.Forms.Cursors.Default
        Me.ee.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ee.ForeColor = System.Drawing.Color.Yellow
        Me.ee.Location = New System.Drawing.Point(320, 328)
        Me.ee.Name = "ee"
        Me.ee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ee.Size = New System.Drawing.Size(25, 25)
        Me.ee.TabIndex = 48
        Me.ee.Text = "E"
        Me.ee.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ee.Visible = False
        '
        'zz
        '
        Me.zz.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.zz.Cursor = System.Windows.Forms.Cursors.Default
        Me.zz.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zz.ForeColor = System.Drawing.Color.Yellow
        Me.zz.Location = New System.Drawing.Point(288, 328)
        Me.zz.Name = "zz"
        Me.zz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zz.Size = New System.Drawing.Size(25, 25)
        Me.zz.TabIndex = 47
        Me.zz.Text = "Z"
        Me.zz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.zz.Visible = False
        '
        'aa
        '
        Me.aa.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.aa.Cursor = System.Windows.Forms.Cursors.Default
        Me.aa.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aa.ForeColor = System.Drawing.Color.Yellow
        Me.aa.Location = New System.Drawing.Point(256, 328)
        Me.aa.Name = "aa"
        Me.aa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aa.Size = New System.Drawing.Size(25, 25)
        Me.aa.TabIndex = 46
        Me.aa.Text = "A"
        Me.aa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.aa.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(256, 283)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(193, 38)
        Me.Label3.TabIndex = 17
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(591, 283)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(74, 38)
        Me.Label2.TabIndex = 14
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label1.Location = New System.Drawing.Point(448, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(145, 38)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "JOKERS > RESTANTS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Visible = False
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.Location = New System.Drawing.Point(582, 98)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(99, 22)
        Me.Check1.TabIndex = 88
        Me.Check1.Text = "AFRIQUE"
        Me.Check1.UseVisualStyleBackColor = True
        Me.Check1.Visible = False
        '
        'Check2
        '
        Me.Check2.AutoSize = True
        Me.Check2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check2.Location = New System.Drawing.Point(582, 119)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(100, 22)
        Me.Check2.TabIndex = 89
        Me.Check2.Text = "ANIMAUX"
        Me.Check2.UseVisualStyleBackColor = True
        Me.Check2.Visible = False
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check3.Location = New System.Drawing.Point(582, 140)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(97, 22)
        Me.Check3.TabIndex = 90
        Me.Check3.Text = "EUROPE"
        Me.Check3.UseVisualStyleBackColor = True
        Me.Check3.Visible = False
        '
        'Check4
        '
        Me.Check4.AutoSize = True
        Me.Check4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check4.Location = New System.Drawing.Point(582, 161)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(94, 22)
        Me.Check4.TabIndex = 91
        Me.Check4.Text = "HASARD"
        Me.Check4.UseVisualStyleBackColor = True
        Me.Check4.Visible = False
        '
        'Check5
        '
        Me.Check5.AutoSize = True
        Me.Check5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check5.Location = New System.Drawing.Point(582, 183)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(100, 22)
        Me.Check5.TabIndex = 92
        Me.Check5.Text = "MÉTIERS"
        Me.Check5.UseVisualStyleBackColor = True
        Me.Check5.Visible = False
        '
        'Check6
        '
        Me.Check6.AutoSize = True
        Me.Check6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check6.Location = New System.Drawing.Point(582, 204)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(89, 22)
        Me.Check6.TabIndex = 93
        Me.Check6.Text = "MONDE"
        Me.Check6.UseVisualStyleBackColor = True
        Me.Check6.Visible = False
        '
        'Check7
        '
        Me.Check7.AutoSize = True
        Me.Check7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check7.Location = New System.Drawing.Point(582, 225)
        Me.Check7.Name = "Check7"
        Me.Check7.Size = New System.Drawing.Size(85, 22)
        Me.Check7.TabIndex = 94
        Me.Check7.Text = "PERSO"
        Me.Check7.UseVisualStyleBackColor = True
        Me.Check7.Visible = False
        '
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Question1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Question1.Font = New System.Drawing.Font("Script MT Bold", 13.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1.ForeColor = System.Drawing.Color.Navy
        Me.Question1.Location = New System.Drawing.Point(12, 16)
        Me.Question1.Name = "Question1"
        Me.Question1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Question1.Size = New System.Drawing.Size(269, 27)
        Me.Question1.TabIndex = 95
        Me.Question1.Text = "Bonjour, comment t'appelles-tu ?"
        Me.Question1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Pendu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(681, 465)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.Check7)
        Me.Controls.Add(Me.Check6)
        Me.Controls.Add(Me.Check5)
        Me.Controls.Add(Me.Check4)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.Check2)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.op)
        Me.Controls.Add(Me.Perso)
        Me.Controls.Add(Me.SF)
        Me.Controls.Add(Me.apostrophe)
        Me.Controls.Add(Me.Barre)
        Me.Controls.Add(Me.N)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.C)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.W)
        Me.Controls.Add(Me.M)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.J)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.F)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.S)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.tiret)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.O)
        Me.Controls.Add(Me.I)
        Me.Controls.Add(Me.U)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.T)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.LettreE)
        Me.Controls.Add(Me.Z)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.Consignes)
        Me.Controls.Add(Me.theme)
        Me.Controls.Add(Me.aff)
        Me.Controls.Add(Me.Accueil)
        Me.Controls.Add(Me.Entree)
        Me.Controls.Add(Me.nj)
        Me.Controls.Add(Me.Ecran)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.apo)
        Me.Controls.Add(Me.space2)
        Me.Controls.Add(Me.ww)
        Me.Controls.Add(Me.xx)
        Me.Controls.Add(Me.cc)
        Me.Controls.Add(Me.vv)
        Me.Controls.Add(Me.bb)
        Me.Controls.Add(Me.nn)
        Me.Controls.Add(Me.mm)
        Me.Controls.Add(Me.ll)
        Me.Controls.Add(Me.kk)
        Me.Controls.Add(Me.jj)
        Me.Controls.Add(Me.hh)
        Me.Controls.Add(Me.gg)
        Me.Controls.Add(Me.ff)
        Me.Controls.Add(Me.dd)
        Me.Controls.Add(Me.ss)
        Me.Controls.Add(Me.qq)
        Me.Controls.Add(Me.pp)
        Me.Controls.Add(Me.oo)
        Me.Controls.Add(Me.ii)
        Me.Controls.Add(Me.uu)
        Me.Controls.Add(Me.yy)
        Me.Controls.Add(Me.tt)
        Me.Controls.Add(Me.tir)
        Me.Controls.Add(Me.rr)
        Me.Controls.Add(Me.ee)
        Me.Controls.Add(Me.zz)
        Me.Controls.Add(Me.aa)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(593, 236)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pendu"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Jeu du pendu - Vocabulaire et orthographe  par Paul MARTIN"
        CType(Me.Ecran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
