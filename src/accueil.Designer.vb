Partial Friend Class accueil
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(accueil))
        Me.c32 = New System.Windows.Forms.TextBox
        Me.cmdquit = New System.Windows.Forms.Button
        Me.cmdsoluce = New System.Windows.Forms.Button
        Me.cmdaide = New System.Windows.Forms.Button
        Me.cmdnew = New System.Windows.Forms.Button
        Me.c99 = New System.Windows.Forms.TextBox
        Me.c98 = New System.Windows.Forms.TextBox
        Me.c97 = New System.Windows.Forms.TextBox
        Me.c96 = New System.Windows.Forms.TextBox
        Me.c95 = New System.Windows.Forms.TextBox
        Me.c92 = New System.Windows.Forms.TextBox
        Me.c94 = New System.Windows.Forms.TextBox
        Me.c93 = New System.Windows.Forms.TextBox
        Me.c91 = New System.Windows.Forms.TextBox
        Me.c89 = New System.Windows.Forms.TextBox
        Me.c88 = New System.Windows.Forms.TextBox
        Me.c87 = New System.Windows.Forms.TextBox
        Me.c86 = New System.Windows.Forms.TextBox
        Me.c85 = New System.Windows.Forms.TextBox
        Me.c82 = New System.Windows.Forms.TextBox
        Me.c84 = New System.Windows.Forms.TextBox
        Me.c83 = New System.Windows.Forms.TextBox
        Me.c81 = New System.Windows.Forms.TextBox
        Me.c79 = New System.Windows.Forms.TextBox
        Me.c78 = New System.Windows.Forms.TextBox
        Me.c77 = New System.Windows.Forms.TextBox
        Me.c76 = New System.Windows.Forms.TextBox
        Me.c75 = New System.Windows.Forms.TextBox
        Me.c72 = New System.Windows.Forms.TextBox
        Me.c74 = New System.Windows.Forms.TextBox
        Me.c73 = New System.Windows.Forms.TextBox
        Me.c71 = New System.Windows.Forms.TextBox
        Me.c69 = New System.Windows.Forms.TextBox
        Me.c68 = New System.Windows.Forms.TextBox
        Me.c67 = New System.Windows.Forms.TextBox
        Me.c66 = New System.Windows.Forms.TextBox
        Me.c65 = New System.Windows.Forms.TextBox
        Me.c62 = New System.Windows.Forms.TextBox
        Me.c64 = New System.Windows.Forms.TextBox
        Me.c63 = New System.Windows.Forms.TextBox
        Me.c61 = New System.Windows.Forms.TextBox
        Me.c59 = New System.Windows.Forms.TextBox
        Me.c58 = New System.Windows.Forms.TextBox
        Me.c57 = New System.Windows.Forms.TextBox
        Me.c56 = New System.Windows.Forms.TextBox
        Me.c55 = New System.Windows.Forms.TextBox
        Me.c52 = New System.Windows.Forms.TextBox
        Me.c54 = New System.Windows.Forms.TextBox
        Me.c53 = New System.Windows.Forms.TextBox
        Me.c51 = New System.Windows.Forms.TextBox
        Me.c49 = New System.Windows.Forms.TextBox
        Me.c48 = New System.Windows.Forms.TextBox
        Me.c47 = New System.Windows.Forms.TextBox
        Me.c46 = New System.Windows.Forms.TextBox
        Me.c45 = New System.Windows.Forms.TextBox
        Me.c42 = New System.Windows.Forms.TextBox
        Me.c44 = New System.Windows.Forms.TextBox
        Me.c43 = New System.Windows.Forms.TextBox
        Me.c41 = New System.Windows.Forms.TextBox
        Me.c39 = New System.Windows.Forms.TextBox
        Me.c38 = New System.Windows.Forms.TextBox
        Me.c37 = New System.Windows.Forms.TextBox
        Me.c36 = New System.Windows.Forms.TextBox
        Me.c35 = New System.Windows.Forms.TextBox
        Me.c34 = New System.Windows.Forms.TextBox
        Me.c33 = New System.Windows.Forms.TextBox
        Me.c31 = New System.Windows.Forms.TextBox
        Me.c29 = New System.Windows.Forms.TextBox
        Me.c28 = New System.Windows.Forms.TextBox
        Me.c27 = New System.Windows.Forms.TextBox
        Me.c26 = New System.Windows.Forms.TextBox
        Me.c25 = New System.Windows.Forms.TextBox
        Me.c22 = New System.Windows.Forms.TextBox
        Me.c24 = New System.Windows.Forms.TextBox
        Me.c23 = New System.Windows.Forms.TextBox
        Me.c21 = New System.Windows.Forms.TextBox
        Me.c19 = New System.Windows.Forms.TextBox
        Me.c18 = New System.Windows.Forms.TextBox
        Me.c17 = New System.Windows.Forms.TextBox
        Me.c16 = New System.Windows.Forms.TextBox
        Me.c15 = New System.Windows.Forms.TextBox
        Me.c12 = New System.Windows.Forms.TextBox
        Me.c14 = New System.Windows.Forms.TextBox
        Me.c13 = New System.Windows.Forms.TextBox
        Me.c11 = New System.Windows.Forms.TextBox
        Me.Line8 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.groupdifficulte = New System.Windows.Forms.GroupBox
        Me.difficulte1 = New System.Windows.Forms.RadioButton
        Me.difficulte0 = New System.Windows.Forms.RadioButton
        Me.difficulte2 = New System.Windows.Forms.RadioButton
        Me.difficulte3 = New System.Windows.Forms.RadioButton
        Me.groupdifficulte.SuspendLayout()
        Me.SuspendLayout()
        '
        'c32
        '
        Me.c32.AcceptsReturn = True
        Me.c32.AutoSize = False
        Me.c32.BackColor = System.Drawing.SystemColors.Window
        Me.c32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c32.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c32.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c32.Location = New System.Drawing.Point(88, 168)
        Me.c32.MaxLength = 1
        Me.c32.Name = "c32"
        Me.c32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c32.Size = New System.Drawing.Size(33, 33)
        Me.c32.TabIndex = 84
        Me.c32.Text = ""
        Me.c32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdquit
        '
        Me.cmdquit.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.cmdquit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdquit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdquit.ForeColor = System.Drawing.Color.Navy
        Me.cmdquit.Location = New System.Drawing.Point(536, 416)
        Me.cmdquit.Name = "cmdquit"
        Me.cmdquit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdquit.Size = New System.Drawing.Size(145, 49)
        Me.cmdquit.TabIndex = 83
        Me.cmdquit.Text = "Quitter"
        '
        'cmdsoluce
        '
        Me.cmdsoluce.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.cmdsoluce.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsoluce.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsoluce.ForeColor = System.Drawing.Color.Navy
        Me.cmdsoluce.Location = New System.Drawing.Point(536, 352)
        Me.cmdsoluce.Name = "cmdsoluce"
        Me.cmdsoluce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsoluce.Size = New System.Drawing.Size(145, 49)
        Me.cmdsoluce.TabIndex = 82
        Me.cmdsoluce.Text = "Voir la solution"
        '
        'cmdaide
        '
        Me.cmdaide.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.cmdaide.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdaide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdaide.ForeColor = System.Drawing.Color.Navy
        Me.cmdaide.Location = New System.Drawing.Point(536, 288)
        Me.cmdaide.Name = "cmdaide"
        Me.cmdaide.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdaide.Size = New System.Drawing.Size(145, 49)
        Me.cmdaide.TabIndex = 81
        Me.cmdaide.Text = "Règles du jeu"
        '
        'cmdnew
        '
        Me.cmdnew.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.cmdnew.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdnew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdnew.ForeColor = System.Drawing.Color.Navy
        Me.cmdnew.Location = New System.Drawing.Point(536, 216)
        Me.cmdnew.Name = "cmdnew"
        Me.cmdnew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdnew.Size = New System.Drawing.Size(145, 49)
        Me.cmdnew.TabIndex = 80
        Me.cmdnew.Text = "Nouvelle Partie"
        '
        'c99
        '
        Me.c99.AcceptsReturn = True
        Me.c99.AutoSize = False
        Me.c99.BackColor = System.Drawing.SystemColors.Window
        Me.c99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c99.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c99.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c99.Location = New System.Drawing.Point(384, 424)
        Me.c99.MaxLength = 1
        Me.c99.Name = "c99"
        Me.c99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c99.Size = New System.Drawing.Size(33, 33)
        Me.c99.TabIndex = 79
        Me.c99.Text = ""
        Me.c99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c98
        '
        Me.c98.AcceptsReturn = True
        Me.c98.AutoSize = False
        Me.c98.BackColor = System.Drawing.SystemColors.Window
        Me.c98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c98.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c98.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c98.Location = New System.Drawing.Point(344, 424)
        Me.c98.MaxLength = 1
        Me.c98.Name = "c98"
        Me.c98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c98.Size = New System.Drawing.Size(33, 33)
        Me.c98.TabIndex = 78
        Me.c98.Text = ""
        Me.c98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c97
        '
        Me.c97.AcceptsReturn = True
        Me.c97.AutoSize = False
        Me.c97.BackColor = System.Drawing.SystemColors.Window
        Me.c97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c97.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c97.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c97.Location = New System.Drawing.Point(304, 424)
        Me.c97.MaxLength = 1
        Me.c97.Name = "c97"
        Me.c97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c97.Size = New System.Drawing.Size(33, 33)
        Me.c97.TabIndex = 77
        Me.c97.Text = ""
        Me.c97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c96
        '
        Me.c96.AcceptsReturn = True
        Me.c96.AutoSize = False
        Me.c96.BackColor = System.Drawing.SystemColors.Window
        Me.c96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c96.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c96.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c96.Location = New System.Drawing.Point(256, 424)
        Me.c96.MaxLength = 1
        Me.c96.Name = "c96"
        Me.c96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c96.Size = New System.Drawing.Size(33, 33)
        Me.c96.TabIndex = 76
        Me.c96.Text = ""
        Me.c96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c95
        '
        Me.c95.AcceptsReturn = True
        Me.c95.AutoSize = False
        Me.c95.BackColor = System.Drawing.SystemColors.Window
        Me.c95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c95.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c95.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c95.Location = New System.Drawing.Point(216, 424)
        Me.c95.MaxLength = 1
        Me.c95.Name = "c95"
        Me.c95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c95.Size = New System.Drawing.Size(33, 33)
        Me.c95.TabIndex = 75
        Me.c95.Text = ""
        Me.c95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c92
        '
        Me.c92.AcceptsReturn = True
        Me.c92.AutoSize = False
        Me.c92.BackColor = System.Drawing.SystemColors.Window
        Me.c92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c92.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c92.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c92.Location = New System.Drawing.Point(88, 424)
        Me.c92.MaxLength = 1
        Me.c92.Name = "c92"
        Me.c92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c92.Size = New System.Drawing.Size(33, 33)
        Me.c92.TabIndex = 74
        Me.c92.Text = ""
        Me.c92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c94
        '
        Me.c94.AcceptsReturn = True
        Me.c94.AutoSize = False
        Me.c94.BackColor = System.Drawing.SystemColors.Window
        Me.c94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c94.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c94.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c94.Location = New System.Drawing.Point(176, 424)
        Me.c94.MaxLength = 1
        Me.c94.Name = "c94"
        Me.c94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c94.Size = New System.Drawing.Size(33, 33)
        Me.c94.TabIndex = 73
        Me.c94.Text = ""
        Me.c94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c93
        '
        Me.c93.AcceptsReturn = True
        Me.c93.AutoSize = False
        Me.c93.BackColor = System.Drawing.SystemColors.Window
        Me.c93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c93.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c93.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c93.Location = New System.Drawing.Point(128, 424)
        Me.c93.MaxLength = 1
        Me.c93.Name = "c93"
        Me.c93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c93.Size = New System.Drawing.Size(33, 33)
        Me.c93.TabIndex = 72
        Me.c93.Text = ""
        Me.c93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c91
        '
        Me.c91.AcceptsReturn = True
        Me.c91.AutoSize = False
        Me.c91.BackColor = System.Drawing.SystemColors.Window
        Me.c91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c91.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c91.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c91.Location = New System.Drawing.Point(48, 424)
        Me.c91.MaxLength = 1
        Me.c91.Name = "c91"
        Me.c91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c91.Size = New System.Drawing.Size(33, 33)
        Me.c91.TabIndex = 71
        Me.c91.Text = ""
        Me.c91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c89
        '
        Me.c89.AcceptsReturn = True
        Me.c89.AutoSize = False
        Me.c89.BackColor = System.Drawing.SystemColors.Window
        Me.c89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c89.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c89.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c89.Location = New System.Drawing.Point(384, 384)
        Me.c89.MaxLength = 1
        Me.c89.Name = "c89"
        Me.c89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c89.Size = New System.Drawing.Size(33, 33)
        Me.c89.TabIndex = 70
        Me.c89.Text = ""
        Me.c89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c88
        '
        Me.c88.AcceptsReturn = True
        Me.c88.AutoSize = False
        Me.c88.BackColor = System.Drawing.SystemColors.Window
        Me.c88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c88.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c88.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c88.Location = New System.Drawing.Point(344, 384)
        Me.c88.MaxLength = 1
        Me.c88.Name = "c88"
        Me.c88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c88.Size = New System.Drawing.Size(33, 33)
        Me.c88.TabIndex = 69
        Me.c88.Text = ""
        Me.c88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c87
        '
        Me.c87.AcceptsReturn = True
        Me.c87.AutoSize = False
        Me.c87.BackColor = System.Drawing.SystemColors.Window
        Me.c87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c87.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c87.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c87.Location = New System.Drawing.Point(304, 384)
        Me.c87.MaxLength = 1
        Me.c87.Name = "c87"
        Me.c87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c87.Size = New System.Drawing.Size(33, 33)
        Me.c87.TabIndex = 68
        Me.c87.Text = ""
        Me.c87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c86
        '
        Me.c86.AcceptsReturn = True
        Me.c86.AutoSize = False
        Me.c86.BackColor = System.Drawing.SystemColors.Window
        Me.c86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c86.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c86.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c86.Location = New System.Drawing.Point(256, 384)
        Me.c86.MaxLength = 1
        Me.c86.Name = "c86"
        Me.c86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c86.Size = New System.Drawing.Size(33, 33)
        Me.c86.TabIndex = 67
        Me.c86.Text = ""
        Me.c86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c85
        '
        Me.c85.AcceptsReturn = True
        Me.c85.AutoSize = False
        Me.c85.BackColor = System.Drawing.SystemColors.Window
        Me.c85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c85.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c85.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c85.Location = New System.Drawing.Point(216, 384)
        Me.c85.MaxLength = 1
        Me.c85.Name = "c85"
        Me.c85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c85.Size = New System.Drawing.Size(33, 33)
        Me.c85.TabIndex = 66
        Me.c85.Text = ""
        Me.c85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c82
        '
        Me.c82.AcceptsReturn = True
        Me.c82.AutoSize = False
        Me.c82.BackColor = System.Drawing.SystemColors.Window
        Me.c82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c82.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c82.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c82.Location = New System.Drawing.Point(88, 384)
        Me.c82.MaxLength = 1
        Me.c82.Name = "c82"
        Me.c82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c82.Size = New System.Drawing.Size(33, 33)
        Me.c82.TabIndex = 65
        Me.c82.Text = ""
        Me.c82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c84
        '
        Me.c84.AcceptsReturn = True
        Me.c84.AutoSize = False
        Me.c84.BackColor = System.Drawing.SystemColors.Window
        Me.c84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c84.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c84.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c84.Location = New System.Drawing.Point(176, 384)
        Me.c84.MaxLength = 1
        Me.c84.Name = "c84"
        Me.c84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c84.Size = New System.Drawing.Size(33, 33)
        Me.c84.TabIndex = 64
        Me.c84.Text = ""
        Me.c84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c83
        '
        Me.c83.AcceptsReturn = True
        Me.c83.AutoSize = False
        Me.c83.BackColor = System.Drawing.SystemColors.Window
        Me.c83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c83.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c83.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c83.Location = New System.Drawing.Point(128, 384)
        Me.c83.MaxLength = 1
        Me.c83.Name = "c83"
        Me.c83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c83.Size = New System.Drawing.Size(33, 33)
        Me.c83.TabIndex = 63
        Me.c83.Text = ""
        Me.c83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c81
        '
        Me.c81.AcceptsReturn = True
        Me.c81.AutoSize = False
        Me.c81.BackColor = System.Drawing.SystemColors.Window
        Me.c81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c81.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c81.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c81.Location = New System.Drawing.Point(48, 384)
        Me.c81.MaxLength = 1
        Me.c81.Name = "c81"
        Me.c81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c81.Size = New System.Drawing.Size(33, 33)
        Me.c81.TabIndex = 62
        Me.c81.Text = ""
        Me.c81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c79
        '
        Me.c79.AcceptsReturn = True
        Me.c79.AutoSize = False
        Me.c79.BackColor = System.Drawing.SystemColors.Window
        Me.c79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c79.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c79.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c79.Location = New System.Drawing.Point(384, 344)
        Me.c79.MaxLength = 1
        Me.c79.Name = "c79"
        Me.c79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c79.Size = New System.Drawing.Size(33, 33)
        Me.c79.TabIndex = 61
        Me.c79.Text = ""
        Me.c79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c78
        '
        Me.c78.AcceptsReturn = True
        Me.c78.AutoSize = False
        Me.c78.BackColor = System.Drawing.SystemColors.Window
        Me.c78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c78.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c78.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c78.Location = New System.Drawing.Point(344, 344)
        Me.c78.MaxLength = 1
        Me.c78.Name = "c78"
        Me.c78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c78.Size = New System.Drawing.Size(33, 33)
        Me.c78.TabIndex = 60
        Me.c78.Text = ""
        Me.c78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c77
        '
        Me.c77.AcceptsReturn = True
        Me.c77.AutoSize = False
        Me.c77.BackColor = System.Drawing.SystemColors.Window
        Me.c77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c77.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c77.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c77.Location = New System.Drawing.Point(304, 344)
        Me.c77.MaxLength = 1
        Me.c77.Name = "c77"
        Me.c77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c77.Size = New System.Drawing.Size(33, 33)
        Me.c77.TabIndex = 59
        Me.c77.Text = ""
        Me.c77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c76
        '
        Me.c76.AcceptsReturn = True
        Me.c76.AutoSize = False
        Me.c76.BackColor = System.Drawing.SystemColors.Window
        Me.c76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c76.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c76.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c76.Location = New System.Drawing.Point(256, 344)
        Me.c76.MaxLength = 1
        Me.c76.Name = "c76"
        Me.c76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c76.Size = New System.Drawing.Size(33, 33)
        Me.c76.TabIndex = 58
        Me.c76.Text = ""
        Me.c76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c75
        '
        Me.c75.AcceptsReturn = True
        Me.c75.AutoSize = False
        Me.c75.BackColor = System.Drawing.SystemColors.Window
        Me.c75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c75.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c75.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c75.Location = New System.Drawing.Point(216, 344)
        Me.c75.MaxLength = 1
        Me.c75.Name = "c75"
        Me.c75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c75.Size = New System.Drawing.Size(33, 33)
        Me.c75.TabIndex = 57
        Me.c75.Text = ""
        Me.c75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c72
        '
        Me.c72.AcceptsReturn = True
        Me.c72.AutoSize = False
        Me.c72.BackColor = System.Drawing.SystemColors.Window
        Me.c72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c72.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c72.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c72.Location = New System.Drawing.Point(88, 344)
        Me.c72.MaxLength = 1
        Me.c72.Name = "c72"
        Me.c72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c72.Size = New System.Drawing.Size(33, 33)
        Me.c72.TabIndex = 56
        Me.c72.Text = ""
        Me.c72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c74
        '
        Me.c74.AcceptsReturn = True
        Me.c74.AutoSize = False
        Me.c74.BackColor = System.Drawing.SystemColors.Window
        Me.c74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c74.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c74.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c74.Location = New System.Drawing.Point(176, 344)
        Me.c74.MaxLength = 1
        Me.c74.Name = "c74"
        Me.c74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c74.Size = New System.Drawing.Size(33, 33)
        Me.c74.TabIndex = 55
        Me.c74.Text = ""
        Me.c74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c73
        '
        Me.c73.AcceptsReturn = True
        Me.c73.AutoSize = False
        Me.c73.BackColor = System.Drawing.SystemColors.Window
        Me.c73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c73.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c73.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c73.Location = New System.Drawing.Point(128, 344)
        Me.c73.MaxLength = 1
        Me.c73.Name = "c73"
        Me.c73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c73.Size = New System.Drawing.Size(33, 33)
        Me.c73.TabIndex = 54
        Me.c73.Text = ""
        Me.c73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c71
        '
        Me.c71.AcceptsReturn = True
        Me.c71.AutoSize = False
        Me.c71.BackColor = System.Drawing.SystemColors.Window
        Me.c71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c71.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c71.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c71.Location = New System.Drawing.Point(48, 344)
        Me.c71.MaxLength = 1
        Me.c71.Name = "c71"
        Me.c71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c71.Size = New System.Drawing.Size(33, 33)
        Me.c71.TabIndex = 53
        Me.c71.Text = ""
        Me.c71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c69
        '
        Me.c69.AcceptsReturn = True
        Me.c69.AutoSize = False
        Me.c69.BackColor = System.Drawing.SystemColors.Window
        Me.c69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c69.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c69.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c69.Location = New System.Drawing.Point(384, 296)
        Me.c69.MaxLength = 1
        Me.c69.Name = "c69"
        Me.c69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c69.Size = New System.Drawing.Size(33, 33)
        Me.c69.TabIndex = 52
        Me.c69.Text = ""
        Me.c69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c68
        '
        Me.c68.AcceptsReturn = True
        Me.c68.AutoSize = False
        Me.c68.BackColor = System.Drawing.SystemColors.Window
        Me.c68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c68.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c68.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c68.Location = New System.Drawing.Point(344, 296)
        Me.c68.MaxLength = 1
        Me.c68.Name = "c68"
        Me.c68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c68.Size = New System.Drawing.Size(33, 33)
        Me.c68.TabIndex = 51
        Me.c68.Text = ""
        Me.c68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c67
        '
        Me.c67.AcceptsReturn = True
        Me.c67.AutoSize = False
        Me.c67.BackColor = System.Drawing.SystemColors.Window
        Me.c67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c67.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c67.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c67.Location = New System.Drawing.Point(304, 296)
        Me.c67.MaxLength = 1
        Me.c67.Name = "c67"
        Me.c67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c67.Size = New System.Drawing.Size(33, 33)
        Me.c67.TabIndex = 50
        Me.c67.Text = ""
        Me.c67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c66
        '
        Me.c66.AcceptsReturn = True
        Me.c66.AutoSize = False
        Me.c66.BackColor = System.Drawing.SystemColors.Window
        Me.c66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c66.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c66.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c66.Location = New System.Drawing.Point(256, 296)
        Me.c66.MaxLength = 1
        Me.c66.Name = "c66"
        Me.c66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c66.Size = New System.Drawing.Size(33, 33)
        Me.c66.TabIndex = 49
        Me.c66.Text = ""
        Me.c66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c65
        '
        Me.c65.AcceptsReturn = True
        Me.c65.AutoSize = False
        Me.c65.BackColor = System.Drawing.SystemColors.Window
        Me.c65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c65.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c65.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c65.Location = New System.Drawing.Point(216, 296)
        Me.c65.MaxLength = 1
        Me.c65.Name = "c65"
        Me.c65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c65.Size = New System.Drawing.Size(33, 33)
        Me.c65.TabIndex = 48
        Me.c65.Text = ""
        Me.c65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c62
        '
        Me.c62.AcceptsReturn = True
        Me.c62.AutoSize = False
        Me.c62.BackColor = System.Drawing.SystemColors.Window
        Me.c62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c62.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c62.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c62.Location = New System.Drawing.Point(88, 296)
        Me.c62.MaxLength = 1
        Me.c62.Name = "c62"
        Me.c62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c62.Size = New System.Drawing.Size(33, 33)
        Me.c62.TabIndex = 47
        Me.c62.Text = ""
        Me.c62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c64
        '
        Me.c64.AcceptsReturn = True
        Me.c64.AutoSize = False
        Me.c64.BackColor = System.Drawing.SystemColors.Window
        Me.c64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c64.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c64.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c64.Location = New System.Drawing.Point(176, 296)
        Me.c64.MaxLength = 1
        Me.c64.Name = "c64"
        Me.c64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c64.Size = New System.Drawing.Size(33, 33)
        Me.c64.TabIndex = 46
        Me.c64.Text = ""
        Me.c64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c63
        '
        Me.c63.AcceptsReturn = True
        Me.c63.AutoSize = False
        Me.c63.BackColor = System.Drawing.SystemColors.Window
        Me.c63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c63.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c63.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c63.Location = New System.Drawing.Point(128, 296)
        Me.c63.MaxLength = 1
        Me.c63.Name = "c63"
        Me.c63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c63.Size = New System.Drawing.Size(33, 33)
        Me.c63.TabIndex = 45
        Me.c63.Text = ""
        Me.c63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c61
        '
        Me.c61.AcceptsReturn = True
        Me.c61.AutoSize = False
        Me.c61.BackColor = System.Drawing.SystemColors.Window
        Me.c61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c61.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c61.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c61.Location = New System.Drawing.Point(48, 296)
        Me.c61.MaxLength = 1
        Me.c61.Name = "c61"
        Me.c61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c61.Size = New System.Drawing.Size(33, 33)
        Me.c61.TabIndex = 44
        Me.c61.Text = ""
        Me.c61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c59
        '
        Me.c59.AcceptsReturn = True
        Me.c59.AutoSize = False
        Me.c59.BackColor = System.Drawing.SystemColors.Window
        Me.c59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c59.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c59.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c59.Location = New System.Drawing.Point(384, 256)
        Me.c59.MaxLength = 1
        Me.c59.Name = "c59"
        Me.c59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c59.Size = New System.Drawing.Size(33, 33)
        Me.c59.TabIndex = 43
        Me.c59.Text = ""
        Me.c59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c58
        '
        Me.c58.AcceptsReturn = True
        Me.c58.AutoSize = False
        Me.c58.BackColor = System.Drawing.SystemColors.Window
        Me.c58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c58.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c58.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c58.Location = New System.Drawing.Point(344, 256)
        Me.c58.MaxLength = 1
        Me.c58.Name = "c58"
        Me.c58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c58.Size = New System.Drawing.Size(33, 33)
        Me.c58.TabIndex = 42
        Me.c58.Text = ""
        Me.c58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c57
        '
        Me.c57.AcceptsReturn = True
        Me.c57.AutoSize = False
        Me.c57.BackColor = System.Drawing.SystemColors.Window
        Me.c57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c57.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c57.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c57.Location = New System.Drawing.Point(304, 256)
        Me.c57.MaxLength = 1
        Me.c57.Name = "c57"
        Me.c57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c57.Size = New System.Drawing.Size(33, 33)
        Me.c57.TabIndex = 41
        Me.c57.Text = ""
        Me.c57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c56
        '
        Me.c56.AcceptsReturn = True
        Me.c56.AutoSize = False
        Me.c56.BackColor = System.Drawing.SystemColors.Window
        Me.c56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c56.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c56.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c56.Location = New System.Drawing.Point(256, 256)
        Me.c56.MaxLength = 1
        Me.c56.Name = "c56"
        Me.c56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c56.Size = New System.Drawing.Size(33, 33)
        Me.c56.TabIndex = 40
        Me.c56.Text = ""
        Me.c56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c55
        '
        Me.c55.AcceptsReturn = True
        Me.c55.AutoSize = False
        Me.c55.BackColor = System.Drawing.SystemColors.Window
        Me.c55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c55.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c55.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c55.Location = New System.Drawing.Point(216, 256)
        Me.c55.MaxLength = 1
        Me.c55.Name = "c55"
        Me.c55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c55.Size = New System.Drawing.Size(33, 33)
        Me.c55.TabIndex = 39
        Me.c55.Text = ""
        Me.c55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c52
        '
        Me.c52.AcceptsReturn = True
        Me.c52.AutoSize = False
        Me.c52.BackColor = System.Drawing.SystemColors.Window
        Me.c52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c52.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c52.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c52.Location = New System.Drawing.Point(88, 256)
        Me.c52.MaxLength = 1
        Me.c52.Name = "c52"
        Me.c52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c52.Size = New System.Drawing.Size(33, 33)
        Me.c52.TabIndex = 38
        Me.c52.Text = ""
        Me.c52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c54
        '
        Me.c54.AcceptsReturn = True
        Me.c54.AutoSize = False
        Me.c54.BackColor = System.Drawing.SystemColors.Window
        Me.c54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c54.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c54.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c54.Location = New System.Drawing.Point(176, 256)
        Me.c54.MaxLength = 1
        Me.c54.Name = "c54"
        Me.c54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c54.Size = New System.Drawing.Size(33, 33)
        Me.c54.TabIndex = 37
        Me.c54.Text = ""
        Me.c54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c53
        '
        Me.c53.AcceptsReturn = True
        Me.c53.AutoSize = False
        Me.c53.BackColor = System.Drawing.SystemColors.Window
        Me.c53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c53.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c53.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c53.Location = New System.Drawing.Point(128, 256)
        Me.c53.MaxLength = 1
        Me.c53.Name = "c53"
        Me.c53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c53.Size = New System.Drawing.Size(33, 33)
        Me.c53.TabIndex = 36
        Me.c53.Text = ""
        Me.c53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c51
        '
        Me.c51.AcceptsReturn = True
        Me.c51.AutoSize = False
        Me.c51.BackColor = System.Drawing.SystemColors.Window
        Me.c51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c51.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c51.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c51.Location = New System.Drawing.Point(48, 256)
        Me.c51.MaxLength = 1
        Me.c51.Name = "c51"
        Me.c51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c51.Size = New System.Drawing.Size(33, 33)
        Me.c51.TabIndex = 35
        Me.c51.Text = ""
        Me.c51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c49
        '
        Me.c49.AcceptsReturn = True
        Me.c49.AutoSize = False
        Me.c49.BackColor = System.Drawing.SystemColors.Window
        Me.c49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c49.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c49.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c49.Location = New System.Drawing.Point(384, 216)
        Me.c49.MaxLength = 1
        Me.c49.Name = "c49"
        Me.c49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c49.Size = New System.Drawing.Size(33, 33)
        Me.c49.TabIndex = 34
        Me.c49.Text = ""
        Me.c49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c48
        '
        Me.c48.AcceptsReturn = True
        Me.c48.AutoSize = False
        Me.c48.BackColor = System.Drawing.SystemColors.Window
        Me.c48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c48.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c48.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c48.Location = New System.Drawing.Point(344, 216)
        Me.c48.MaxLength = 1
        Me.c48.Name = "c48"
        Me.c48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c48.Size = New System.Drawing.Size(33, 33)
        Me.c48.TabIndex = 33
        Me.c48.Text = ""
        Me.c48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c47
        '
        Me.c47.AcceptsReturn = True
        Me.c47.AutoSize = False
        Me.c47.BackColor = System.Drawing.SystemColors.Window
        Me.c47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c47.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c47.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c47.Location = New System.Drawing.Point(304, 216)
        Me.c47.MaxLength = 1
        Me.c47.Name = "c47"
        Me.c47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c47.Size = New System.Drawing.Size(33, 33)
        Me.c47.TabIndex = 32
        Me.c47.Text = ""
        Me.c47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c46
        '
        Me.c46.AcceptsReturn = True
        Me.c46.AutoSize = False
        Me.c46.BackColor = System.Drawing.SystemColors.Window
        Me.c46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c46.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c46.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c46.Location = New System.Drawing.Point(256, 216)
        Me.c46.MaxLength = 1
        Me.c46.Name = "c46"
        Me.c46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c46.Size = New System.Drawing.Size(33, 33)
        Me.c46.TabIndex = 31
        Me.c46.Text = ""
        Me.c46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c45
        '
        Me.c45.AcceptsReturn = True
        Me.c45.AutoSize = False
        Me.c45.BackColor = System.Drawing.SystemColors.Window
        Me.c45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c45.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c45.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c45.Location = New System.Drawing.Point(216, 216)
        Me.c45.MaxLength = 1
        Me.c45.Name = "c45"
        Me.c45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c45.Size = New System.Drawing.Size(33, 33)
        Me.c45.TabIndex = 30
        Me.c45.Text = ""
        Me.c45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c42
        '
        Me.c42.AcceptsReturn = True
        Me.c42.AutoSize = False
        Me.c42.BackColor = System.Drawing.SystemColors.Window
        Me.c42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c42.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c42.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c42.Location = New System.Drawing.Point(88, 216)
        Me.c42.MaxLength = 1
        Me.c42.Name = "c42"
        Me.c42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c42.Size = New System.Drawing.Size(33, 33)
        Me.c42.TabIndex = 29
        Me.c42.Text = ""
        Me.c42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c44
        '
        Me.c44.AcceptsReturn = True
        Me.c44.AutoSize = False
        Me.c44.BackColor = System.Drawing.SystemColors.Window
        Me.c44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c44.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c44.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c44.Location = New System.Drawing.Point(176, 216)
        Me.c44.MaxLength = 1
        Me.c44.Name = "c44"
        Me.c44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c44.Size = New System.Drawing.Size(33, 33)
        Me.c44.TabIndex = 28
        Me.c44.Text = ""
        Me.c44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c43
        '
        Me.c43.AcceptsReturn = True
        Me.c43.AutoSize = False
        Me.c43.BackColor = System.Drawing.SystemColors.Window
        Me.c43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c43.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c43.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c43.Location = New System.Drawing.Point(128, 216)
        Me.c43.MaxLength = 1
        Me.c43.Name = "c43"
        Me.c43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c43.Size = New System.Drawing.Size(33, 33)
        Me.c43.TabIndex = 27
        Me.c43.Text = ""
        Me.c43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c41
        '
        Me.c41.AcceptsReturn = True
        Me.c41.AutoSize = False
        Me.c41.BackColor = System.Drawing.SystemColors.Window
        Me.c41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c41.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c41.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c41.Location = New System.Drawing.Point(48, 216)
        Me.c41.MaxLength = 1
        Me.c41.Name = "c41"
        Me.c41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c41.Size = New System.Drawing.Size(33, 33)
        Me.c41.TabIndex = 26
        Me.c41.Text = ""
        Me.c41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c39
        '
        Me.c39.AcceptsReturn = True
        Me.c39.AutoSize = False
        Me.c39.BackColor = System.Drawing.SystemColors.Window
        Me.c39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c39.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c39.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c39.Location = New System.Drawing.Point(384, 168)
        Me.c39.MaxLength = 1
        Me.c39.Name = "c39"
        Me.c39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c39.Size = New System.Drawing.Size(33, 33)
        Me.c39.TabIndex = 25
        Me.c39.Text = ""
        Me.c39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c38
        '
        Me.c38.AcceptsReturn = True
        Me.c38.AutoSize = False
        Me.c38.BackColor = System.Drawing.SystemColors.Window
        Me.c38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c38.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c38.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c38.Location = New System.Drawing.Point(344, 168)
        Me.c38.MaxLength = 1
        Me.c38.Name = "c38"
        Me.c38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c38.Size = New System.Drawing.Size(33, 33)
        Me.c38.TabIndex = 24
        Me.c38.Text = ""
        Me.c38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c37
        '
        Me.c37.AcceptsReturn = True
        Me.c37.AutoSize = False
        Me.c37.BackColor = System.Drawing.SystemColors.Window
        Me.c37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c37.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c37.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c37.Location = New System.Drawing.Point(304, 168)
        Me.c37.MaxLength = 1
        Me.c37.Name = "c37"
        Me.c37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c37.Size = New System.Drawing.Size(33, 33)
        Me.c37.TabIndex = 23
        Me.c37.Text = ""
        Me.c37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c36
        '
        Me.c36.AcceptsReturn = True
        Me.c36.AutoSize = False
        Me.c36.BackColor = System.Drawing.SystemColors.Window
        Me.c36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c36.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c36.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c36.Location = New System.Drawing.Point(256, 168)
        Me.c36.MaxLength = 1
        Me.c36.Name = "c36"
        Me.c36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c36.Size = New System.Drawing.Size(33, 33)
        Me.c36.TabIndex = 22
        Me.c36.Text = ""
        Me.c36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c35
        '
        Me.c35.AcceptsReturn = True
        Me.c35.AutoSize = False
        Me.c35.BackColor = System.Drawing.SystemColors.Window
        Me.c35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c35.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c35.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c35.Location = New System.Drawing.Point(216, 168)
        Me.c35.MaxLength = 1
        Me.c35.Name = "c35"
        Me.c35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c35.Size = New System.Drawing.Size(33, 33)
        Me.c35.TabIndex = 21
        Me.c35.Text = ""
        Me.c35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c34
        '
        Me.c34.AcceptsReturn = True
        Me.c34.AutoSize = False
        Me.c34.BackColor = System.Drawing.SystemColors.Window
        Me.c34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c34.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c34.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c34.Location = New System.Drawing.Point(176, 168)
        Me.c34.MaxLength = 1
        Me.c34.Name = "c34"
        Me.c34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c34.Size = New System.Drawing.Size(33, 33)
        Me.c34.TabIndex = 20
        Me.c34.Text = ""
        Me.c34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c33
        '
        Me.c33.AcceptsReturn = True
        Me.c33.AutoSize = False
        Me.c33.BackColor = System.Drawing.SystemColors.Window
        Me.c33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c33.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c33.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c33.Location = New System.Drawing.Point(128, 168)
        Me.c33.MaxLength = 1
        Me.c33.Name = "c33"
        Me.c33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c33.Size = New System.Drawing.Size(33, 33)
        Me.c33.TabIndex = 19
        Me.c33.Text = ""
        Me.c33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c31
        '
        Me.c31.AcceptsReturn = True
        Me.c31.AutoSize = False
        Me.c31.BackColor = System.Drawing.SystemColors.Window
        Me.c31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c31.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c31.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c31.Location = New System.Drawing.Point(48, 168)
        Me.c31.MaxLength = 1
        Me.c31.Name = "c31"
        Me.c31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c31.Size = New System.Drawing.Size(33, 33)
        Me.c31.TabIndex = 18
        Me.c31.Text = ""
        Me.c31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c29
        '
        Me.c29.AcceptsReturn = True
        Me.c29.AutoSize = False
        Me.c29.BackColor = System.Drawing.SystemColors.Window
        Me.c29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c29.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c29.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c29.Location = New System.Drawing.Point(384, 128)
        Me.c29.MaxLength = 1
        Me.c29.Name = "c29"
        Me.c29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c29.Size = New System.Drawing.Size(33, 33)
        Me.c29.TabIndex = 17
        Me.c29.Text = ""
        Me.c29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c28
        '
        Me.c28.AcceptsReturn = True
        Me.c28.AutoSize = False
        Me.c28.BackColor = System.Drawing.SystemColors.Window
        Me.c28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c28.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c28.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c28.Location = New System.Drawing.Point(344, 128)
        Me.c28.MaxLength = 1
        Me.c28.Name = "c28"
        Me.c28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c28.Size = New System.Drawing.Size(33, 33)
        Me.c28.TabIndex = 16
        Me.c28.Text = ""
        Me.c28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c27
        '
        Me.c27.AcceptsReturn = True
        Me.c27.AutoSize = False
        Me.c27.BackColor = System.Drawing.SystemColors.Window
        Me.c27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c27.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c27.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c27.Location = New System.Drawing.Point(304, 128)
        Me.c27.MaxLength = 1
        Me.c27.Name = "c27"
        Me.c27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c27.Size = New System.Drawing.Size(33, 33)
        Me.c27.TabIndex = 15
        Me.c27.Text = ""
        Me.c27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c26
        '
        Me.c26.AcceptsReturn = True
        Me.c26.AutoSize = False
        Me.c26.BackColor = System.Drawing.SystemColors.Window
        Me.c26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c26.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c26.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c26.Location = New System.Drawing.Point(256, 128)
        Me.c26.MaxLength = 1
        Me.c26.Name = "c26"
        Me.c26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c26.Size = New System.Drawing.Size(33, 33)
        Me.c26.TabIndex = 14
        Me.c26.Text = ""
        Me.c26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c25
        '
        Me.c25.AcceptsReturn = True
        Me.c25.AutoSize = False
        Me.c25.BackColor = System.Drawing.SystemColors.Window
        Me.c25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c25.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c25.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c25.Location = New System.Drawing.Point(216, 128)
        Me.c25.MaxLength = 1
        Me.c25.Name = "c25"
        Me.c25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c25.Size = New System.Drawing.Size(33, 33)
        Me.c25.TabIndex = 13
        Me.c25.Text = ""
        Me.c25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c22
        '
        Me.c22.AcceptsReturn = True
        Me.c22.AutoSize = False
        Me.c22.BackColor = System.Drawing.SystemColors.Window
        Me.c22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c22.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c22.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c22.Location = New System.Drawing.Point(88, 128)
        Me.c22.MaxLength = 1
        Me.c22.Name = "c22"
        Me.c22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c22.Size = New System.Drawing.Size(33, 33)
        Me.c22.TabIndex = 12
        Me.c22.Text = ""
        Me.c22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c24
        '
        Me.c24.AcceptsReturn = True
        Me.c24.AutoSize = False
        Me.c24.BackColor = System.Drawing.SystemColors.Window
        Me.c24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c24.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c24.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c24.Location = New System.Drawing.Point(176, 128)
        Me.c24.MaxLength = 1
        Me.c24.Name = "c24"
        Me.c24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c24.Size = New System.Drawing.Size(33, 33)
        Me.c24.TabIndex = 11
        Me.c24.Text = ""
        Me.c24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c23
        '
        Me.c23.AcceptsReturn = True
        Me.c23.AutoSize = False
        Me.c23.BackColor = System.Drawing.SystemColors.Window
        Me.c23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c23.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c23.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c23.Location = New System.Drawing.Point(128, 128)
        Me.c23.MaxLength = 1
        Me.c23.Name = "c23"
        Me.c23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c23.Size = New System.Drawing.Size(33, 33)
        Me.c23.TabIndex = 10
        Me.c23.Text = ""
        Me.c23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c21
        '
        Me.c21.AcceptsReturn = True
        Me.c21.AutoSize = False
        Me.c21.BackColor = System.Drawing.SystemColors.Window
        Me.c21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c21.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c21.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c21.Location = New System.Drawing.Point(48, 128)
        Me.c21.MaxLength = 1
        Me.c21.Name = "c21"
        Me.c21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c21.Size = New System.Drawing.Size(33, 33)
        Me.c21.TabIndex = 9
        Me.c21.Text = ""
        Me.c21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c19
        '
        Me.c19.AcceptsReturn = True
        Me.c19.AutoSize = False
        Me.c19.BackColor = System.Drawing.SystemColors.Window
        Me.c19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c19.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c19.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c19.Location = New System.Drawing.Point(384, 88)
        Me.c19.MaxLength = 1
        Me.c19.Name = "c19"
        Me.c19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c19.Size = New System.Drawing.Size(33, 33)
        Me.c19.TabIndex = 8
        Me.c19.Text = ""
        Me.c19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c18
        '
        Me.c18.AcceptsReturn = True
        Me.c18.AutoSize = False
        Me.c18.BackColor = System.Drawing.SystemColors.Window
        Me.c18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c18.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c18.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c18.Location = New System.Drawing.Point(344, 88)
        Me.c18.MaxLength = 1
        Me.c18.Name = "c18"
        Me.c18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c18.Size = New System.Drawing.Size(33, 33)
        Me.c18.TabIndex = 7
        Me.c18.Text = ""
        Me.c18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c17
        '
        Me.c17.AcceptsReturn = True
        Me.c17.AutoSize = False
        Me.c17.BackColor = System.Drawing.SystemColors.Window
        Me.c17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c17.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c17.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c17.Location = New System.Drawing.Point(304, 88)
        Me.c17.MaxLength = 1
        Me.c17.Name = "c17"
        Me.c17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c17.Size = New System.Drawing.Size(33, 33)
        Me.c17.TabIndex = 6
        Me.c17.Text = ""
        Me.c17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c16
        '
        Me.c16.AcceptsReturn = True
        Me.c16.AutoSize = False
        Me.c16.BackColor = System.Drawing.SystemColors.Window
        Me.c16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c16.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c16.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c16.Location = New System.Drawing.Point(256, 88)
        Me.c16.MaxLength = 1
        Me.c16.Name = "c16"
        Me.c16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c16.Size = New System.Drawing.Size(33, 33)
        Me.c16.TabIndex = 5
        Me.c16.Text = ""
        Me.c16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c15
        '
        Me.c15.AcceptsReturn = True
        Me.c15.AutoSize = False
        Me.c15.BackColor = System.Drawing.SystemColors.Window
        Me.c15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c15.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c15.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c15.Location = New System.Drawing.Point(216, 88)
        Me.c15.MaxLength = 1
        Me.c15.Name = "c15"
        Me.c15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c15.Size = New System.Drawing.Size(33, 33)
        Me.c15.TabIndex = 4
        Me.c15.Text = ""
        Me.c15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c12
        '
        Me.c12.AcceptsReturn = True
        Me.c12.AutoSize = False
        Me.c12.BackColor = System.Drawing.SystemColors.Window
        Me.c12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c12.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c12.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c12.Location = New System.Drawing.Point(88, 88)
        Me.c12.MaxLength = 1
        Me.c12.Name = "c12"
        Me.c12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c12.Size = New System.Drawing.Size(33, 33)
        Me.c12.TabIndex = 3
        Me.c12.Text = ""
        Me.c12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c14
        '
        Me.c14.AcceptsReturn = True
        Me.c14.AutoSize = False
        Me.c14.BackColor = System.Drawing.SystemColors.Window
        Me.c14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c14.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c14.Location = New System.Drawing.Point(176, 88)
        Me.c14.MaxLength = 1
        Me.c14.Name = "c14"
        Me.c14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c14.Size = New System.Drawing.Size(33, 33)
        Me.c14.TabIndex = 2
        Me.c14.Text = ""
        Me.c14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c13
        '
        Me.c13.AcceptsReturn = True
        Me.c13.AutoSize = False
        Me.c13.BackColor = System.Drawing.SystemColors.Window
        Me.c13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c13.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c13.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c13.Location = New System.Drawing.Point(128, 88)
        Me.c13.MaxLength = 1
        Me.c13.Name = "c13"
        Me.c13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c13.Size = New System.Drawing.Size(33, 33)
        Me.c13.TabIndex = 1
        Me.c13.Text = ""
        Me.c13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c11
        '
        Me.c11.AcceptsReturn = True
        Me.c11.AutoSize = False
        Me.c11.BackColor = System.Drawing.SystemColors.Window
        Me.c11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c11.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.c11.Location = New System.Drawing.Point(48, 88)
        Me.c11.MaxLength = 1
        Me.c11.Name = "c11"
        Me.c11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c11.Size = New System.Drawing.Size(33, 33)
        Me.c11.TabIndex = 0
        Me.c11.Text = ""
        Me.c11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line8.Location = New System.Drawing.Point(296, 80)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(3, 384)
        Me.Line8.TabIndex = 85
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line7.Location = New System.Drawing.Point(168, 80)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(3, 384)
        Me.Line7.TabIndex = 86
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line6.Location = New System.Drawing.Point(40, 80)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(384, 5)
        Me.Line6.TabIndex = 87
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line5.Location = New System.Drawing.Point(424, 80)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(5, 389)
        Me.Line5.TabIndex = 88
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line4.Location = New System.Drawing.Point(40, 464)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(384, 5)
        Me.Line4.TabIndex = 89
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line3.Location = New System.Drawing.Point(40, 80)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(5, 384)
        Me.Line3.TabIndex = 90
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line2.Location = New System.Drawing.Point(40, 336)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(384, 3)
        Me.Line2.TabIndex = 91
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.Line1.Location = New System.Drawing.Point(40, 208)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(384, 3)
        Me.Line1.TabIndex = 92
        '
        'groupdifficulte
        '
        Me.groupdifficulte.BackColor = System.Drawing.Color.Transparent
        Me.groupdifficulte.Controls.Add(Me.difficulte1)
        Me.groupdifficulte.Controls.Add(Me.difficulte0)
        Me.groupdifficulte.Controls.Add(Me.difficulte2)
        Me.groupdifficulte.Controls.Add(Me.difficulte3)
        Me.groupdifficulte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupdifficulte.ForeColor = System.Drawing.Color.Navy
        Me.groupdifficulte.Location = New System.Drawing.Point(536, 72)
        Me.groupdifficulte.Name = "groupdifficulte"
        Me.groupdifficulte.Size = New System.Drawing.Size(144, 120)
        Me.groupdifficulte.TabIndex = 93
        Me.groupdifficulte.TabStop = False
        Me.groupdifficulte.Text = "Difficulté"
        '
        'difficulte1
        '
        Me.difficulte1.Location = New System.Drawing.Point(24, 48)
        Me.difficulte1.Name = "difficulte1"
        Me.difficulte1.TabIndex = 1
        Me.difficulte1.Text = "Intermédiaire"
        '
        'difficulte0
        '
        Me.difficulte0.Checked = True
        Me.difficulte0.Location = New System.Drawing.Point(24, 24)
        Me.difficulte0.Name = "difficulte0"
        Me.difficulte0.TabIndex = 0
        Me.difficulte0.TabStop = True
        Me.difficulte0.Text = "Débutant"
        '
        'difficulte2
        '
        Me.difficulte2.Location = New System.Drawing.Point(24, 72)
        Me.difficulte2.Name = "difficulte2"
        Me.difficulte2.TabIndex = 2
        Me.difficulte2.Text = "Difficile"
        '
        'difficulte3
        '
        Me.difficulte3.Location = New System.Drawing.Point(24, 96)
        Me.difficulte3.Name = "difficulte3"
        Me.difficulte3.Size = New System.Drawing.Size(104, 16)
        Me.difficulte3.TabIndex = 3
        Me.difficulte3.Text = "Diabolique"
        '
        'accueil
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(727, 545)
        Me.Controls.Add(Me.groupdifficulte)
        Me.Controls.Add(Me.c32)
        Me.Controls.Add(Me.cmdquit)
        Me.Controls.Add(Me.cmdsoluce)
        Me.Controls.Add(Me.cmdaide)
        Me.Controls.Add(Me.cmdnew)
        Me.Controls.Add(Me.c99)
        Me.Controls.Add(Me.c98)
        Me.Controls.Add(Me.c97)
        Me.Controls.Add(Me.c96)
        Me.Controls.Add(Me.c95)
        Me.Controls.Add(Me.c92)
        Me.Controls.Add(Me.c94)
        Me.Controls.Add(Me.c93)
        Me.Controls.Add(Me.c91)
        Me.Controls.Add(Me.c89)
        Me.Controls.Add(Me.c88)
        Me.Controls.Add(Me.c87)
        Me.Controls.Add(Me.c86)
        Me.Controls.Add(Me.c85)
        Me.Controls.Add(Me.c82)
        Me.Controls.Add(Me.c84)
        Me.Controls.Add(Me.c83)
        Me.Controls.Add(Me.c81)
        Me.Controls.Add(Me.c79)
        Me.Controls.Add(Me.c78)
        Me.Controls.Add(Me.c77)
        Me.Controls.Add(Me.c76)
        Me.Controls.Add(Me.c75)
        Me.Controls.Add(Me.c72)
        Me.Controls.Add(Me.c74)
        Me.Controls.Add(Me.c73)
        Me.Controls.Add(Me.c71)
        Me.Controls.Add(Me.c69)
        Me.Controls.Add(Me.c68)
        Me.Controls.Add(Me.c67)
        Me.Controls.Add(Me.c66)
        Me.Controls.Add(Me.c65)
        Me.Controls.Add(Me.c62)
        Me.Controls.Add(Me.c64)
        Me.Controls.Add(Me.c63)
        Me.Controls.Add(Me.c61)
        Me.Controls.Add(Me.c59)
        Me.Controls.Add(Me.c58)
        Me.Controls.Add(Me.c57)
        Me.Controls.Add(Me.c56)
        Me.Controls.Add(Me.c55)
        Me.Controls.Add(Me.c52)
        Me.Controls.Add(Me.c54)
        Me.Controls.Add(Me.c53)
        Me.Controls.Add(Me.c51)
        Me.Controls.Add(Me.c49)
        Me.Controls.Add(Me.c48)
        Me.Controls.Add(Me.c47)
        Me.Controls.Add(Me.c46)
        Me.Controls.Add(Me.c45)
        Me.Controls.Add(Me.c42)
        Me.Controls.Add(Me.c44)
        Me.Controls.Add(Me.c43)
        Me.Controls.Add(Me.c41)
        Me.Controls.Add(Me.c39)
        Me.Controls.Add(Me.c38)
        Me.Controls.Add(Me.c37)
        Me.Controls.Add(Me.c36)
        Me.Controls.Add(Me.c35)
        Me.Controls.Add(Me.c34)
        Me.Controls.Add(Me.c33)
        Me.Controls.Add(Me.c31)
        Me.Controls.Add(Me.c29)
        Me.Controls.Add(Me.c28)
        Me.Controls.Add(Me.c27)
        Me.Controls.Add(Me.c26)
        Me.Controls.Add(Me.c25)
        Me.Controls.Add(Me.c22)
        Me.Controls.Add(Me.c24)
        Me.Controls.Add(Me.c23)
        Me.Controls.Add(Me.c21)
        Me.Controls.Add(Me.c19)
        Me.Controls.Add(Me.c18)
        Me.Controls.Add(Me.c17)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me.Line7)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(733, 577)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 550)
        Me.Name = "accueil"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Jeu de SUDOKU - Developped By Kim Exemple"
        Me.groupdifficulte.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
