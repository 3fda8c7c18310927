<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class uo_matteke
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lb_slagen_player_D = New System.Windows.Forms.Label()
        Me.lb_slagen_player_A = New System.Windows.Forms.Label()
        Me.lb_slagen_player_C = New System.Windows.Forms.Label()
        Me.lb_slagen_player_B = New System.Windows.Forms.Label()
        Me.lb_saldo_player_C = New System.Windows.Forms.Label()
        Me.lb_saldo_player_D = New System.Windows.Forms.Label()
        Me.lb_saldo_player_B = New System.Windows.Forms.Label()
        Me.lb_saldo_player_A = New System.Windows.Forms.Label()
        Me.lb_player_D = New System.Windows.Forms.Label()
        Me.lb_player_C = New System.Windows.Forms.Label()
        Me.lb_player_B = New System.Windows.Forms.Label()
        Me.lb_player_A = New System.Windows.Forms.Label()
        Me.pb_pisser1_gezien_D = New System.Windows.Forms.PictureBox()
        Me.pb_pisser1_gezien_C = New System.Windows.Forms.PictureBox()
        Me.pb_pisser1_gezien_B = New System.Windows.Forms.PictureBox()
        Me.pb_pisser1_gezien_A = New System.Windows.Forms.PictureBox()
        Me.kaart_op_tafel_player_C = New System.Windows.Forms.PictureBox()
        Me.kaart_op_tafel_player_D = New System.Windows.Forms.PictureBox()
        Me.kaart_op_tafel_player_B = New System.Windows.Forms.PictureBox()
        Me.kaart_op_tafel_player_A = New System.Windows.Forms.PictureBox()
        Me.pb_matteke = New System.Windows.Forms.PictureBox()
        Me.Afrik_player_D = New System.Windows.Forms.PictureBox()
        Me.pb_pisser2_gezien_A = New System.Windows.Forms.PictureBox()
        Me.pb_pisser2_gezien_B = New System.Windows.Forms.PictureBox()
        Me.pb_pisser2_gezien_C = New System.Windows.Forms.PictureBox()
        Me.pb_pisser2_gezien_D = New System.Windows.Forms.PictureBox()
        Me.Uo_hand_op_tafel14 = New spellekesavond.uo_hand_op_tafel()
        Me.Uo_hand_op_tafel11 = New spellekesavond.uo_hand_op_tafel()
        Me.Uo_hand_op_tafel12 = New spellekesavond.uo_hand_op_tafel()
        Me.Uo_hand_op_tafel13 = New spellekesavond.uo_hand_op_tafel()
        Me.lb_wie_ben_ik = New System.Windows.Forms.Label()
        CType(Me.pb_pisser1_gezien_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser1_gezien_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser1_gezien_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser1_gezien_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kaart_op_tafel_player_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kaart_op_tafel_player_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kaart_op_tafel_player_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kaart_op_tafel_player_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_matteke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Afrik_player_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser2_gezien_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser2_gezien_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser2_gezien_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pisser2_gezien_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lb_slagen_player_D
        '
        Me.lb_slagen_player_D.AutoSize = True
        Me.lb_slagen_player_D.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_slagen_player_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_slagen_player_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_slagen_player_D.ForeColor = System.Drawing.Color.Red
        Me.lb_slagen_player_D.Location = New System.Drawing.Point(166, 501)
        Me.lb_slagen_player_D.Name = "lb_slagen_player_D"
        Me.lb_slagen_player_D.Size = New System.Drawing.Size(71, 22)
        Me.lb_slagen_player_D.TabIndex = 61
        Me.lb_slagen_player_D.Text = "# slagen"
        '
        'lb_slagen_player_A
        '
        Me.lb_slagen_player_A.AutoSize = True
        Me.lb_slagen_player_A.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_slagen_player_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_slagen_player_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_slagen_player_A.ForeColor = System.Drawing.Color.Red
        Me.lb_slagen_player_A.Location = New System.Drawing.Point(166, 31)
        Me.lb_slagen_player_A.Name = "lb_slagen_player_A"
        Me.lb_slagen_player_A.Size = New System.Drawing.Size(71, 22)
        Me.lb_slagen_player_A.TabIndex = 60
        Me.lb_slagen_player_A.Text = "# slagen"
        '
        'lb_slagen_player_C
        '
        Me.lb_slagen_player_C.AutoSize = True
        Me.lb_slagen_player_C.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_slagen_player_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_slagen_player_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_slagen_player_C.ForeColor = System.Drawing.Color.Red
        Me.lb_slagen_player_C.Location = New System.Drawing.Point(566, 501)
        Me.lb_slagen_player_C.Name = "lb_slagen_player_C"
        Me.lb_slagen_player_C.Size = New System.Drawing.Size(71, 22)
        Me.lb_slagen_player_C.TabIndex = 59
        Me.lb_slagen_player_C.Text = "# slagen"
        '
        'lb_slagen_player_B
        '
        Me.lb_slagen_player_B.AutoSize = True
        Me.lb_slagen_player_B.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_slagen_player_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_slagen_player_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_slagen_player_B.ForeColor = System.Drawing.Color.Red
        Me.lb_slagen_player_B.Location = New System.Drawing.Point(566, 31)
        Me.lb_slagen_player_B.Name = "lb_slagen_player_B"
        Me.lb_slagen_player_B.Size = New System.Drawing.Size(71, 22)
        Me.lb_slagen_player_B.TabIndex = 58
        Me.lb_slagen_player_B.Text = "# slagen"
        '
        'lb_saldo_player_C
        '
        Me.lb_saldo_player_C.AutoSize = True
        Me.lb_saldo_player_C.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_saldo_player_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_saldo_player_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_saldo_player_C.ForeColor = System.Drawing.Color.Red
        Me.lb_saldo_player_C.Location = New System.Drawing.Point(506, 507)
        Me.lb_saldo_player_C.Name = "lb_saldo_player_C"
        Me.lb_saldo_player_C.Size = New System.Drawing.Size(46, 18)
        Me.lb_saldo_player_C.TabIndex = 57
        Me.lb_saldo_player_C.Text = "Saldo"
        Me.lb_saldo_player_C.Visible = False
        '
        'lb_saldo_player_D
        '
        Me.lb_saldo_player_D.AutoSize = True
        Me.lb_saldo_player_D.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_saldo_player_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_saldo_player_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_saldo_player_D.ForeColor = System.Drawing.Color.Red
        Me.lb_saldo_player_D.Location = New System.Drawing.Point(266, 507)
        Me.lb_saldo_player_D.Name = "lb_saldo_player_D"
        Me.lb_saldo_player_D.Size = New System.Drawing.Size(46, 18)
        Me.lb_saldo_player_D.TabIndex = 56
        Me.lb_saldo_player_D.Text = "Saldo"
        Me.lb_saldo_player_D.Visible = False
        '
        'lb_saldo_player_B
        '
        Me.lb_saldo_player_B.AutoSize = True
        Me.lb_saldo_player_B.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_saldo_player_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_saldo_player_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_saldo_player_B.ForeColor = System.Drawing.Color.Red
        Me.lb_saldo_player_B.Location = New System.Drawing.Point(506, 32)
        Me.lb_saldo_player_B.Name = "lb_saldo_player_B"
        Me.lb_saldo_player_B.Size = New System.Drawing.Size(46, 18)
        Me.lb_saldo_player_B.TabIndex = 55
        Me.lb_saldo_player_B.Text = "Saldo"
        Me.lb_saldo_player_B.Visible = False
        '
        'lb_saldo_player_A
        '
        Me.lb_saldo_player_A.AutoSize = True
        Me.lb_saldo_player_A.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_saldo_player_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_saldo_player_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_saldo_player_A.ForeColor = System.Drawing.Color.Red
        Me.lb_saldo_player_A.Location = New System.Drawing.Point(266, 32)
        Me.lb_saldo_player_A.Name = "lb_saldo_player_A"
        Me.lb_saldo_player_A.Size = New System.Drawing.Size(46, 18)
        Me.lb_saldo_player_A.TabIndex = 54
        Me.lb_saldo_player_A.Text = "Saldo"
        Me.lb_saldo_player_A.Visible = False
        '
        'lb_player_D
        '
        Me.lb_player_D.AutoSize = True
        Me.lb_player_D.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_player_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_player_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_player_D.ForeColor = System.Drawing.Color.Red
        Me.lb_player_D.Location = New System.Drawing.Point(166, 524)
        Me.lb_player_D.Name = "lb_player_D"
        Me.lb_player_D.Size = New System.Drawing.Size(96, 27)
        Me.lb_player_D.TabIndex = 46
        Me.lb_player_D.Text = "Player D"
        '
        'lb_player_C
        '
        Me.lb_player_C.AutoSize = True
        Me.lb_player_C.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_player_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_player_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_player_C.ForeColor = System.Drawing.Color.Red
        Me.lb_player_C.Location = New System.Drawing.Point(566, 524)
        Me.lb_player_C.Name = "lb_player_C"
        Me.lb_player_C.Size = New System.Drawing.Size(96, 27)
        Me.lb_player_C.TabIndex = 45
        Me.lb_player_C.Text = "Player C"
        '
        'lb_player_B
        '
        Me.lb_player_B.AutoSize = True
        Me.lb_player_B.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_player_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_player_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_player_B.ForeColor = System.Drawing.Color.Red
        Me.lb_player_B.Location = New System.Drawing.Point(566, 3)
        Me.lb_player_B.Name = "lb_player_B"
        Me.lb_player_B.Size = New System.Drawing.Size(95, 27)
        Me.lb_player_B.TabIndex = 44
        Me.lb_player_B.Text = "Player B"
        '
        'lb_player_A
        '
        Me.lb_player_A.AutoSize = True
        Me.lb_player_A.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_player_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_player_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_player_A.ForeColor = System.Drawing.Color.Red
        Me.lb_player_A.Location = New System.Drawing.Point(166, 3)
        Me.lb_player_A.Name = "lb_player_A"
        Me.lb_player_A.Size = New System.Drawing.Size(95, 27)
        Me.lb_player_A.TabIndex = 43
        Me.lb_player_A.Text = "Player A"
        '
        'pb_pisser1_gezien_D
        '
        Me.pb_pisser1_gezien_D.BackColor = System.Drawing.Color.Lime
        Me.pb_pisser1_gezien_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser1_gezien_D.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser1_gezien_D.Location = New System.Drawing.Point(123, 488)
        Me.pb_pisser1_gezien_D.Name = "pb_pisser1_gezien_D"
        Me.pb_pisser1_gezien_D.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser1_gezien_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser1_gezien_D.TabIndex = 65
        Me.pb_pisser1_gezien_D.TabStop = False
        Me.pb_pisser1_gezien_D.Visible = False
        '
        'pb_pisser1_gezien_C
        '
        Me.pb_pisser1_gezien_C.BackColor = System.Drawing.Color.Lime
        Me.pb_pisser1_gezien_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser1_gezien_C.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser1_gezien_C.Location = New System.Drawing.Point(664, 488)
        Me.pb_pisser1_gezien_C.Name = "pb_pisser1_gezien_C"
        Me.pb_pisser1_gezien_C.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser1_gezien_C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser1_gezien_C.TabIndex = 64
        Me.pb_pisser1_gezien_C.TabStop = False
        Me.pb_pisser1_gezien_C.Visible = False
        '
        'pb_pisser1_gezien_B
        '
        Me.pb_pisser1_gezien_B.BackColor = System.Drawing.Color.Lime
        Me.pb_pisser1_gezien_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser1_gezien_B.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser1_gezien_B.Location = New System.Drawing.Point(664, 3)
        Me.pb_pisser1_gezien_B.Name = "pb_pisser1_gezien_B"
        Me.pb_pisser1_gezien_B.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser1_gezien_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser1_gezien_B.TabIndex = 63
        Me.pb_pisser1_gezien_B.TabStop = False
        Me.pb_pisser1_gezien_B.Visible = False
        '
        'pb_pisser1_gezien_A
        '
        Me.pb_pisser1_gezien_A.BackColor = System.Drawing.Color.Lime
        Me.pb_pisser1_gezien_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser1_gezien_A.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser1_gezien_A.Location = New System.Drawing.Point(123, 3)
        Me.pb_pisser1_gezien_A.Name = "pb_pisser1_gezien_A"
        Me.pb_pisser1_gezien_A.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser1_gezien_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser1_gezien_A.TabIndex = 62
        Me.pb_pisser1_gezien_A.TabStop = False
        Me.pb_pisser1_gezien_A.Visible = False
        '
        'kaart_op_tafel_player_C
        '
        Me.kaart_op_tafel_player_C.BackColor = System.Drawing.Color.Black
        Me.kaart_op_tafel_player_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaart_op_tafel_player_C.Image = My.Resources.Resources.Schoppen_Dame
        Me.kaart_op_tafel_player_C.Location = New System.Drawing.Point(420, 281)
        Me.kaart_op_tafel_player_C.Name = "kaart_op_tafel_player_C"
        Me.kaart_op_tafel_player_C.Size = New System.Drawing.Size(132, 201)
        Me.kaart_op_tafel_player_C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kaart_op_tafel_player_C.TabIndex = 50
        Me.kaart_op_tafel_player_C.TabStop = False
        Me.kaart_op_tafel_player_C.Visible = False
        '
        'kaart_op_tafel_player_D
        '
        Me.kaart_op_tafel_player_D.BackColor = System.Drawing.Color.Black
        Me.kaart_op_tafel_player_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaart_op_tafel_player_D.Image = My.Resources.Resources.Schoppen_Aas
        Me.kaart_op_tafel_player_D.Location = New System.Drawing.Point(266, 281)
        Me.kaart_op_tafel_player_D.Name = "kaart_op_tafel_player_D"
        Me.kaart_op_tafel_player_D.Size = New System.Drawing.Size(132, 201)
        Me.kaart_op_tafel_player_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kaart_op_tafel_player_D.TabIndex = 49
        Me.kaart_op_tafel_player_D.TabStop = False
        Me.kaart_op_tafel_player_D.Visible = False
        '
        'kaart_op_tafel_player_B
        '
        Me.kaart_op_tafel_player_B.BackColor = System.Drawing.Color.Black
        Me.kaart_op_tafel_player_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaart_op_tafel_player_B.Image = My.Resources.Resources.Ruiten_7
        Me.kaart_op_tafel_player_B.Location = New System.Drawing.Point(420, 71)
        Me.kaart_op_tafel_player_B.Name = "kaart_op_tafel_player_B"
        Me.kaart_op_tafel_player_B.Size = New System.Drawing.Size(132, 201)
        Me.kaart_op_tafel_player_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kaart_op_tafel_player_B.TabIndex = 48
        Me.kaart_op_tafel_player_B.TabStop = False
        Me.kaart_op_tafel_player_B.Visible = False
        '
        'kaart_op_tafel_player_A
        '
        Me.kaart_op_tafel_player_A.BackColor = System.Drawing.Color.Black
        Me.kaart_op_tafel_player_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaart_op_tafel_player_A.Image = My.Resources.Resources.Klaveren_9
        Me.kaart_op_tafel_player_A.Location = New System.Drawing.Point(266, 71)
        Me.kaart_op_tafel_player_A.Name = "kaart_op_tafel_player_A"
        Me.kaart_op_tafel_player_A.Size = New System.Drawing.Size(132, 201)
        Me.kaart_op_tafel_player_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kaart_op_tafel_player_A.TabIndex = 47
        Me.kaart_op_tafel_player_A.TabStop = False
        Me.kaart_op_tafel_player_A.Visible = False
        '
        'pb_matteke
        '
        Me.pb_matteke.Image = My.Resources.Resources.Proper_kaartmatteke
        Me.pb_matteke.Location = New System.Drawing.Point(-7, -3)
        Me.pb_matteke.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_matteke.Name = "pb_matteke"
        Me.pb_matteke.Size = New System.Drawing.Size(823, 557)
        Me.pb_matteke.TabIndex = 42
        Me.pb_matteke.TabStop = False
        '
        'Afrik_player_D
        '
        Me.Afrik_player_D.BackColor = System.Drawing.Color.Transparent
        Me.Afrik_player_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Afrik_player_D.Image = My.Resources.Resources.Achterkant
        Me.Afrik_player_D.Location = New System.Drawing.Point(123, 278)
        Me.Afrik_player_D.Name = "Afrik_player_D"
        Me.Afrik_player_D.Size = New System.Drawing.Size(132, 201)
        Me.Afrik_player_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Afrik_player_D.TabIndex = 67
        Me.Afrik_player_D.TabStop = False
        Me.Afrik_player_D.Tag = "Achterkant"
        Me.Afrik_player_D.Visible = False
        '
        'pb_pisser2_gezien_A
        '
        Me.pb_pisser2_gezien_A.BackColor = System.Drawing.Color.Fuchsia
        Me.pb_pisser2_gezien_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser2_gezien_A.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser2_gezien_A.Location = New System.Drawing.Point(79, 3)
        Me.pb_pisser2_gezien_A.Name = "pb_pisser2_gezien_A"
        Me.pb_pisser2_gezien_A.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser2_gezien_A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser2_gezien_A.TabIndex = 68
        Me.pb_pisser2_gezien_A.TabStop = False
        Me.pb_pisser2_gezien_A.Visible = False
        '
        'pb_pisser2_gezien_B
        '
        Me.pb_pisser2_gezien_B.BackColor = System.Drawing.Color.Fuchsia
        Me.pb_pisser2_gezien_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser2_gezien_B.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser2_gezien_B.Location = New System.Drawing.Point(708, 3)
        Me.pb_pisser2_gezien_B.Name = "pb_pisser2_gezien_B"
        Me.pb_pisser2_gezien_B.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser2_gezien_B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser2_gezien_B.TabIndex = 69
        Me.pb_pisser2_gezien_B.TabStop = False
        Me.pb_pisser2_gezien_B.Visible = False
        '
        'pb_pisser2_gezien_C
        '
        Me.pb_pisser2_gezien_C.BackColor = System.Drawing.Color.Fuchsia
        Me.pb_pisser2_gezien_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser2_gezien_C.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser2_gezien_C.Location = New System.Drawing.Point(708, 488)
        Me.pb_pisser2_gezien_C.Name = "pb_pisser2_gezien_C"
        Me.pb_pisser2_gezien_C.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser2_gezien_C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser2_gezien_C.TabIndex = 70
        Me.pb_pisser2_gezien_C.TabStop = False
        Me.pb_pisser2_gezien_C.Visible = False
        '
        'pb_pisser2_gezien_D
        '
        Me.pb_pisser2_gezien_D.BackColor = System.Drawing.Color.Fuchsia
        Me.pb_pisser2_gezien_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_pisser2_gezien_D.Image = My.Resources.Resources.manneken_pis
        Me.pb_pisser2_gezien_D.Location = New System.Drawing.Point(79, 488)
        Me.pb_pisser2_gezien_D.Name = "pb_pisser2_gezien_D"
        Me.pb_pisser2_gezien_D.Size = New System.Drawing.Size(42, 63)
        Me.pb_pisser2_gezien_D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_pisser2_gezien_D.TabIndex = 71
        Me.pb_pisser2_gezien_D.TabStop = False
        Me.pb_pisser2_gezien_D.Visible = False
        '
        'Uo_hand_op_tafel14
        '
        Me.Uo_hand_op_tafel14.BackColor = System.Drawing.Color.DarkGreen
        Me.Uo_hand_op_tafel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uo_hand_op_tafel14.Location = New System.Drawing.Point(5, 299)
        Me.Uo_hand_op_tafel14.Name = "Uo_hand_op_tafel14"
        Me.Uo_hand_op_tafel14.Size = New System.Drawing.Size(230, 165)
        Me.Uo_hand_op_tafel14.TabIndex = 74
        Me.Uo_hand_op_tafel14.Visible = False
        '
        'Uo_hand_op_tafel11
        '
        Me.Uo_hand_op_tafel11.BackColor = System.Drawing.Color.DarkGreen
        Me.Uo_hand_op_tafel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uo_hand_op_tafel11.Location = New System.Drawing.Point(5, 89)
        Me.Uo_hand_op_tafel11.Name = "Uo_hand_op_tafel11"
        Me.Uo_hand_op_tafel11.Size = New System.Drawing.Size(230, 165)
        Me.Uo_hand_op_tafel11.TabIndex = 73
        Me.Uo_hand_op_tafel11.Visible = False
        '
        'Uo_hand_op_tafel12
        '
        Me.Uo_hand_op_tafel12.BackColor = System.Drawing.Color.DarkGreen
        Me.Uo_hand_op_tafel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uo_hand_op_tafel12.Location = New System.Drawing.Point(580, 89)
        Me.Uo_hand_op_tafel12.Name = "Uo_hand_op_tafel12"
        Me.Uo_hand_op_tafel12.Size = New System.Drawing.Size(230, 165)
        Me.Uo_hand_op_tafel12.TabIndex = 72
        Me.Uo_hand_op_tafel12.Visible = False
        '
        'Uo_hand_op_tafel13
        '
        Me.Uo_hand_op_tafel13.BackColor = System.Drawing.Color.DarkGreen
        Me.Uo_hand_op_tafel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uo_hand_op_tafel13.Location = New System.Drawing.Point(580, 299)
        Me.Uo_hand_op_tafel13.Name = "Uo_hand_op_tafel13"
        Me.Uo_hand_op_tafel13.Size = New System.Drawing.Size(230, 165)
        Me.Uo_hand_op_tafel13.TabIndex = 66
        Me.Uo_hand_op_tafel13.Visible = False
        '
        'lb_wie_ben_ik
        '
        Me.lb_wie_ben_ik.AutoSize = True
        Me.lb_wie_ben_ik.BackColor = System.Drawing.Color.DarkGreen
        Me.lb_wie_ben_ik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_wie_ben_ik.Location = New System.Drawing.Point(380, 12)
        Me.lb_wie_ben_ik.Name = "lb_wie_ben_ik"
        Me.lb_wie_ben_ik.Size = New System.Drawing.Size(59, 15)
        Me.lb_wie_ben_ik.TabIndex = 75
        Me.lb_wie_ben_ik.Text = "Onbekend"
        '
        'uo_matteke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lb_wie_ben_ik)
        Me.Controls.Add(Me.Uo_hand_op_tafel14)
        Me.Controls.Add(Me.Uo_hand_op_tafel11)
        Me.Controls.Add(Me.Uo_hand_op_tafel12)
        Me.Controls.Add(Me.pb_pisser2_gezien_D)
        Me.Controls.Add(Me.pb_pisser2_gezien_C)
        Me.Controls.Add(Me.pb_pisser2_gezien_B)
        Me.Controls.Add(Me.pb_pisser2_gezien_A)
        Me.Controls.Add(Me.Uo_hand_op_tafel13)
        Me.Controls.Add(Me.pb_pisser1_gezien_D)
        Me.Controls.Add(Me.pb_pisser1_gezien_C)
        Me.Controls.Add(Me.pb_pisser1_gezien_B)
        Me.Controls.Add(Me.pb_pisser1_gezien_A)
        Me.Controls.Add(Me.lb_slagen_player_D)
        Me.Controls.Add(Me.lb_slagen_player_A)
        Me.Controls.Add(Me.lb_slagen_player_C)
        Me.Controls.Add(Me.lb_slagen_player_B)
        Me.Controls.Add(Me.lb_saldo_player_C)
        Me.Controls.Add(Me.lb_saldo_player_D)
        Me.Controls.Add(Me.lb_saldo_player_B)
        Me.Controls.Add(Me.lb_saldo_player_A)
        Me.Controls.Add(Me.kaart_op_tafel_player_C)
        Me.Controls.Add(Me.kaart_op_tafel_player_D)
        Me.Controls.Add(Me.kaart_op_tafel_player_B)
        Me.Controls.Add(Me.kaart_op_tafel_player_A)
        Me.Controls.Add(Me.lb_player_D)
        Me.Controls.Add(Me.lb_player_C)
        Me.Controls.Add(Me.lb_player_B)
        Me.Controls.Add(Me.lb_player_A)
        Me.Controls.Add(Me.Afrik_player_D)
        Me.Controls.Add(Me.pb_matteke)
        Me.Name = "uo_matteke"
        Me.Size = New System.Drawing.Size(817, 555)
        CType(Me.pb_pisser1_gezien_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser1_gezien_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser1_gezien_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser1_gezien_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kaart_op_tafel_player_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kaart_op_tafel_player_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kaart_op_tafel_player_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kaart_op_tafel_player_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_matteke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Afrik_player_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser2_gezien_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser2_gezien_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser2_gezien_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pisser2_gezien_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lb_slagen_player_D As Label
    Friend WithEvents lb_slagen_player_A As Label
    Friend WithEvents lb_slagen_player_C As Label
    Friend WithEvents lb_slagen_player_B As Label
    Friend WithEvents lb_saldo_player_C As Label
    Friend WithEvents lb_saldo_player_D As Label
    Friend WithEvents lb_saldo_player_B As Label
    Friend WithEvents lb_saldo_player_A As Label
    Friend WithEvents kaart_op_tafel_player_C As PictureBox
    Friend WithEvents kaart_op_tafel_player_D As PictureBox
    Friend WithEvents kaart_op_tafel_player_B As PictureBox
    Friend WithEvents kaart_op_tafel_player_A As PictureBox
    Friend WithEvents lb_player_D As Label
    Friend WithEvents lb_player_C As Label
    Friend WithEvents lb_player_B As Label
    Friend WithEvents lb_player_A As Label
    Public WithEvents pb_matteke As PictureBox
    Friend WithEvents pb_pisser1_gezien_A As PictureBox
    Friend WithEvents pb_pisser1_gezien_B As PictureBox
    Friend WithEvents pb_pisser1_gezien_C As PictureBox
    Friend WithEvents pb_pisser1_gezien_D As PictureBox
    Friend WithEvents Uo_hand_op_tafel13 As uo_hand_op_tafel
    Friend WithEvents Afrik_player_D As PictureBox
    Friend WithEvents pb_pisser2_gezien_A As PictureBox
    Friend WithEvents pb_pisser2_gezien_B As PictureBox
    Friend WithEvents pb_pisser2_gezien_C As PictureBox
    Friend WithEvents pb_pisser2_gezien_D As PictureBox
    Friend WithEvents Uo_hand_op_tafel12 As uo_hand_op_tafel
    Friend WithEvents Uo_hand_op_tafel11 As uo_hand_op_tafel
    Friend WithEvents Uo_hand_op_tafel14 As uo_hand_op_tafel
    Friend WithEvents lb_wie_ben_ik As Label
End Class
