<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_voting
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.rb_slag_player_A = New System.Windows.Forms.RadioButton()
        Me.rb_slag_player_B = New System.Windows.Forms.RadioButton()
        Me.rb_slag_player_C = New System.Windows.Forms.RadioButton()
        Me.rb_slag_player_D = New System.Windows.Forms.RadioButton()
        Me.rb_start_player_B = New System.Windows.Forms.RadioButton()
        Me.rb_start_player_A = New System.Windows.Forms.RadioButton()
        Me.rb_start_player_C = New System.Windows.Forms.RadioButton()
        Me.rb_start_player_D = New System.Windows.Forms.RadioButton()
        Me.lb_slag = New System.Windows.Forms.Label()
        Me.lb_uitkomen = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'rb_slag_player_A
        '
        Me.rb_slag_player_A.AutoCheck = False
        Me.rb_slag_player_A.Location = New System.Drawing.Point(7, 20)
        Me.rb_slag_player_A.Name = "rb_slag_player_A"
        Me.rb_slag_player_A.Size = New System.Drawing.Size(78, 17)
        Me.rb_slag_player_A.TabIndex = 0
        Me.rb_slag_player_A.TabStop = True
        Me.rb_slag_player_A.Text = "Player A"
        Me.rb_slag_player_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb_slag_player_A.UseVisualStyleBackColor = True
        '
        'rb_slag_player_B
        '
        Me.rb_slag_player_B.AutoCheck = False
        Me.rb_slag_player_B.Location = New System.Drawing.Point(7, 43)
        Me.rb_slag_player_B.Name = "rb_slag_player_B"
        Me.rb_slag_player_B.Size = New System.Drawing.Size(78, 17)
        Me.rb_slag_player_B.TabIndex = 1
        Me.rb_slag_player_B.TabStop = True
        Me.rb_slag_player_B.Text = "Player B"
        Me.rb_slag_player_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb_slag_player_B.UseVisualStyleBackColor = True
        '
        'rb_slag_player_C
        '
        Me.rb_slag_player_C.AutoCheck = False
        Me.rb_slag_player_C.Location = New System.Drawing.Point(7, 66)
        Me.rb_slag_player_C.Name = "rb_slag_player_C"
        Me.rb_slag_player_C.Size = New System.Drawing.Size(78, 17)
        Me.rb_slag_player_C.TabIndex = 2
        Me.rb_slag_player_C.TabStop = True
        Me.rb_slag_player_C.Text = "Player C"
        Me.rb_slag_player_C.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb_slag_player_C.UseVisualStyleBackColor = True
        '
        'rb_slag_player_D
        '
        Me.rb_slag_player_D.AutoCheck = False
        Me.rb_slag_player_D.Location = New System.Drawing.Point(7, 89)
        Me.rb_slag_player_D.Name = "rb_slag_player_D"
        Me.rb_slag_player_D.Size = New System.Drawing.Size(78, 17)
        Me.rb_slag_player_D.TabIndex = 3
        Me.rb_slag_player_D.TabStop = True
        Me.rb_slag_player_D.Text = "Player D"
        Me.rb_slag_player_D.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb_slag_player_D.UseVisualStyleBackColor = True
        '
        'rb_start_player_B
        '
        Me.rb_start_player_B.AutoCheck = False
        Me.rb_start_player_B.AutoSize = True
        Me.rb_start_player_B.Location = New System.Drawing.Point(91, 45)
        Me.rb_start_player_B.Name = "rb_start_player_B"
        Me.rb_start_player_B.Size = New System.Drawing.Size(14, 13)
        Me.rb_start_player_B.TabIndex = 5
        Me.rb_start_player_B.TabStop = True
        Me.rb_start_player_B.UseVisualStyleBackColor = True
        Me.rb_start_player_B.Visible = False
        '
        'rb_start_player_A
        '
        Me.rb_start_player_A.AutoCheck = False
        Me.rb_start_player_A.AutoSize = True
        Me.rb_start_player_A.Location = New System.Drawing.Point(91, 22)
        Me.rb_start_player_A.Name = "rb_start_player_A"
        Me.rb_start_player_A.Size = New System.Drawing.Size(14, 13)
        Me.rb_start_player_A.TabIndex = 4
        Me.rb_start_player_A.TabStop = True
        Me.rb_start_player_A.UseVisualStyleBackColor = True
        Me.rb_start_player_A.Visible = False
        '
        'rb_start_player_C
        '
        Me.rb_start_player_C.AutoCheck = False
        Me.rb_start_player_C.AutoSize = True
        Me.rb_start_player_C.Location = New System.Drawing.Point(91, 68)
        Me.rb_start_player_C.Name = "rb_start_player_C"
        Me.rb_start_player_C.Size = New System.Drawing.Size(14, 13)
        Me.rb_start_player_C.TabIndex = 6
        Me.rb_start_player_C.TabStop = True
        Me.rb_start_player_C.UseVisualStyleBackColor = True
        Me.rb_start_player_C.Visible = False
        '
        'rb_start_player_D
        '
        Me.rb_start_player_D.AutoCheck = False
        Me.rb_start_player_D.AutoSize = True
        Me.rb_start_player_D.Location = New System.Drawing.Point(91, 91)
        Me.rb_start_player_D.Name = "rb_start_player_D"
        Me.rb_start_player_D.Size = New System.Drawing.Size(14, 13)
        Me.rb_start_player_D.TabIndex = 7
        Me.rb_start_player_D.TabStop = True
        Me.rb_start_player_D.UseVisualStyleBackColor = True
        Me.rb_start_player_D.Visible = False
        '
        'lb_slag
        '
        Me.lb_slag.AutoSize = True
        Me.lb_slag.ForeColor = System.Drawing.Color.Red
        Me.lb_slag.Location = New System.Drawing.Point(2, 2)
        Me.lb_slag.Name = "lb_slag"
        Me.lb_slag.Size = New System.Drawing.Size(28, 13)
        Me.lb_slag.TabIndex = 8
        Me.lb_slag.Text = "Slag"
        '
        'lb_uitkomen
        '
        Me.lb_uitkomen.AutoSize = True
        Me.lb_uitkomen.ForeColor = System.Drawing.Color.ForestGreen
        Me.lb_uitkomen.Location = New System.Drawing.Point(75, 2)
        Me.lb_uitkomen.Name = "lb_uitkomen"
        Me.lb_uitkomen.Size = New System.Drawing.Size(52, 13)
        Me.lb_uitkomen.TabIndex = 9
        Me.lb_uitkomen.Text = "Uitkomen"
        Me.lb_uitkomen.Visible = False
        '
        'uo_voting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lb_uitkomen)
        Me.Controls.Add(Me.lb_slag)
        Me.Controls.Add(Me.rb_start_player_D)
        Me.Controls.Add(Me.rb_start_player_C)
        Me.Controls.Add(Me.rb_start_player_B)
        Me.Controls.Add(Me.rb_start_player_A)
        Me.Controls.Add(Me.rb_slag_player_D)
        Me.Controls.Add(Me.rb_slag_player_C)
        Me.Controls.Add(Me.rb_slag_player_B)
        Me.Controls.Add(Me.rb_slag_player_A)
        Me.Name = "uo_voting"
        Me.Size = New System.Drawing.Size(127, 110)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rb_slag_player_A As RadioButton
    Friend WithEvents rb_slag_player_B As RadioButton
    Friend WithEvents rb_slag_player_C As RadioButton
    Friend WithEvents rb_slag_player_D As RadioButton
    Friend WithEvents rb_start_player_B As RadioButton
    Friend WithEvents rb_start_player_A As RadioButton
    Friend WithEvents rb_start_player_C As RadioButton
    Friend WithEvents rb_start_player_D As RadioButton
    Friend WithEvents lb_slag As Label
    Friend WithEvents lb_uitkomen As Label
End Class
