<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_mijn_hand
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
        Me.components = New System.ComponentModel.Container()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.pb_icon_centen = New System.Windows.Forms.PictureBox()
        Me.pb_kaart13 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart9 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart11 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart12 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart10 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart5 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart8 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart7 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart6 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart4 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart3 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart2 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart1 = New System.Windows.Forms.PictureBox()
        Me.lb_color_niet_aan_zet = New System.Windows.Forms.Label()
        Me.lb_color_aan_zet = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.rb_kaarten_op_tafel_gedeeld = New System.Windows.Forms.RadioButton()
        Me.rb_kaarten_op_tafel_hand = New System.Windows.Forms.RadioButton()
        Me.bt_gooi_kaarten_op_tafel = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_icon_centen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(800, 126)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.TabIndex = 33
        Me.NumericUpDown1.Visible = False
        '
        'pb_icon_centen
        '
        Me.pb_icon_centen.ErrorImage = Nothing
        Me.pb_icon_centen.Image = My.Resources.Resources._5cent
        Me.pb_icon_centen.InitialImage = My.Resources.Resources._5cent2
        Me.pb_icon_centen.Location = New System.Drawing.Point(866, 126)
        Me.pb_icon_centen.Name = "pb_icon_centen"
        Me.pb_icon_centen.Size = New System.Drawing.Size(49, 43)
        Me.pb_icon_centen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_icon_centen.TabIndex = 32
        Me.pb_icon_centen.TabStop = False
        Me.pb_icon_centen.Visible = False
        '
        'pb_kaart13
        '
        Me.pb_kaart13.BackColor = System.Drawing.Color.Transparent
        Me.pb_kaart13.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart13.Location = New System.Drawing.Point(175, 266)
        Me.pb_kaart13.Name = "pb_kaart13"
        Me.pb_kaart13.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart13.TabIndex = 31
        Me.pb_kaart13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart13, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart13.Visible = False
        '
        'pb_kaart9
        '
        Me.pb_kaart9.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart9.Location = New System.Drawing.Point(263, 133)
        Me.pb_kaart9.Name = "pb_kaart9"
        Me.pb_kaart9.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart9.TabIndex = 30
        Me.pb_kaart9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart9, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart9.Visible = False
        '
        'pb_kaart11
        '
        Me.pb_kaart11.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart11.Location = New System.Drawing.Point(-1, 266)
        Me.pb_kaart11.Name = "pb_kaart11"
        Me.pb_kaart11.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart11.TabIndex = 29
        Me.pb_kaart11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart11, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart11.Visible = False
        '
        'pb_kaart12
        '
        Me.pb_kaart12.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart12.Location = New System.Drawing.Point(87, 266)
        Me.pb_kaart12.Name = "pb_kaart12"
        Me.pb_kaart12.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart12.TabIndex = 28
        Me.pb_kaart12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart12, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart12.Visible = False
        '
        'pb_kaart10
        '
        Me.pb_kaart10.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart10.Location = New System.Drawing.Point(351, 133)
        Me.pb_kaart10.Name = "pb_kaart10"
        Me.pb_kaart10.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart10.TabIndex = 27
        Me.pb_kaart10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart10, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart10.Visible = False
        '
        'pb_kaart5
        '
        Me.pb_kaart5.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart5.Location = New System.Drawing.Point(351, 0)
        Me.pb_kaart5.Name = "pb_kaart5"
        Me.pb_kaart5.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart5.TabIndex = 26
        Me.pb_kaart5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart5, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart5.Visible = False
        '
        'pb_kaart8
        '
        Me.pb_kaart8.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart8.Location = New System.Drawing.Point(175, 133)
        Me.pb_kaart8.Name = "pb_kaart8"
        Me.pb_kaart8.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart8.TabIndex = 25
        Me.pb_kaart8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart8, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart8.Visible = False
        '
        'pb_kaart7
        '
        Me.pb_kaart7.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart7.Location = New System.Drawing.Point(87, 133)
        Me.pb_kaart7.Name = "pb_kaart7"
        Me.pb_kaart7.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart7.TabIndex = 24
        Me.pb_kaart7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart7, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart7.Visible = False
        '
        'pb_kaart6
        '
        Me.pb_kaart6.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart6.Location = New System.Drawing.Point(-1, 133)
        Me.pb_kaart6.Name = "pb_kaart6"
        Me.pb_kaart6.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart6.TabIndex = 23
        Me.pb_kaart6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart6, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart6.Visible = False
        '
        'pb_kaart4
        '
        Me.pb_kaart4.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart4.Location = New System.Drawing.Point(263, 0)
        Me.pb_kaart4.Name = "pb_kaart4"
        Me.pb_kaart4.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart4.TabIndex = 22
        Me.pb_kaart4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart4, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart4.Visible = False
        '
        'pb_kaart3
        '
        Me.pb_kaart3.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart3.Location = New System.Drawing.Point(175, 0)
        Me.pb_kaart3.Name = "pb_kaart3"
        Me.pb_kaart3.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart3.TabIndex = 21
        Me.pb_kaart3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart3, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart3.Visible = False
        '
        'pb_kaart2
        '
        Me.pb_kaart2.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart2.Location = New System.Drawing.Point(87, 0)
        Me.pb_kaart2.Name = "pb_kaart2"
        Me.pb_kaart2.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart2.TabIndex = 20
        Me.pb_kaart2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart2, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart2.Visible = False
        '
        'pb_kaart1
        '
        Me.pb_kaart1.Image = My.Resources.Resources.Achterkant
        Me.pb_kaart1.Location = New System.Drawing.Point(-1, 0)
        Me.pb_kaart1.Name = "pb_kaart1"
        Me.pb_kaart1.Size = New System.Drawing.Size(88, 130)
        Me.pb_kaart1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart1.TabIndex = 19
        Me.pb_kaart1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_kaart1, "Dubbelkklikken om te spelen of terug van tafel te nemen")
        Me.pb_kaart1.Visible = False
        '
        'lb_color_niet_aan_zet
        '
        Me.lb_color_niet_aan_zet.AutoSize = True
        Me.lb_color_niet_aan_zet.BackColor = System.Drawing.SystemColors.Control
        Me.lb_color_niet_aan_zet.Location = New System.Drawing.Point(756, 48)
        Me.lb_color_niet_aan_zet.Name = "lb_color_niet_aan_zet"
        Me.lb_color_niet_aan_zet.Size = New System.Drawing.Size(39, 13)
        Me.lb_color_niet_aan_zet.TabIndex = 34
        Me.lb_color_niet_aan_zet.Text = "Label1"
        '
        'lb_color_aan_zet
        '
        Me.lb_color_aan_zet.AutoSize = True
        Me.lb_color_aan_zet.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.lb_color_aan_zet.Location = New System.Drawing.Point(756, 70)
        Me.lb_color_aan_zet.Name = "lb_color_aan_zet"
        Me.lb_color_aan_zet.Size = New System.Drawing.Size(39, 13)
        Me.lb_color_aan_zet.TabIndex = 35
        Me.lb_color_aan_zet.Text = "Label2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 419)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'rb_kaarten_op_tafel_gedeeld
        '
        Me.rb_kaarten_op_tafel_gedeeld.AutoSize = True
        Me.rb_kaarten_op_tafel_gedeeld.BackColor = System.Drawing.Color.Transparent
        Me.rb_kaarten_op_tafel_gedeeld.Location = New System.Drawing.Point(306, 337)
        Me.rb_kaarten_op_tafel_gedeeld.Name = "rb_kaarten_op_tafel_gedeeld"
        Me.rb_kaarten_op_tafel_gedeeld.Size = New System.Drawing.Size(92, 17)
        Me.rb_kaarten_op_tafel_gedeeld.TabIndex = 39
        Me.rb_kaarten_op_tafel_gedeeld.TabStop = True
        Me.rb_kaarten_op_tafel_gedeeld.Text = "Zoals gedeeld"
        Me.rb_kaarten_op_tafel_gedeeld.UseVisualStyleBackColor = False
        '
        'rb_kaarten_op_tafel_hand
        '
        Me.rb_kaarten_op_tafel_hand.AutoSize = True
        Me.rb_kaarten_op_tafel_hand.BackColor = System.Drawing.Color.Transparent
        Me.rb_kaarten_op_tafel_hand.Location = New System.Drawing.Point(306, 364)
        Me.rb_kaarten_op_tafel_hand.Name = "rb_kaarten_op_tafel_hand"
        Me.rb_kaarten_op_tafel_hand.Size = New System.Drawing.Size(88, 17)
        Me.rb_kaarten_op_tafel_hand.TabIndex = 38
        Me.rb_kaarten_op_tafel_hand.TabStop = True
        Me.rb_kaarten_op_tafel_hand.Text = "Huidige hand"
        Me.rb_kaarten_op_tafel_hand.UseVisualStyleBackColor = False
        '
        'bt_gooi_kaarten_op_tafel
        '
        Me.bt_gooi_kaarten_op_tafel.Location = New System.Drawing.Point(269, 269)
        Me.bt_gooi_kaarten_op_tafel.Name = "bt_gooi_kaarten_op_tafel"
        Me.bt_gooi_kaarten_op_tafel.Size = New System.Drawing.Size(161, 53)
        Me.bt_gooi_kaarten_op_tafel.TabIndex = 37
        Me.bt_gooi_kaarten_op_tafel.Text = "Gooi kaarten op tafel"
        Me.bt_gooi_kaarten_op_tafel.UseVisualStyleBackColor = True
        '
        'uo_mijn_hand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.rb_kaarten_op_tafel_gedeeld)
        Me.Controls.Add(Me.rb_kaarten_op_tafel_hand)
        Me.Controls.Add(Me.bt_gooi_kaarten_op_tafel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lb_color_aan_zet)
        Me.Controls.Add(Me.lb_color_niet_aan_zet)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.pb_icon_centen)
        Me.Controls.Add(Me.pb_kaart13)
        Me.Controls.Add(Me.pb_kaart9)
        Me.Controls.Add(Me.pb_kaart11)
        Me.Controls.Add(Me.pb_kaart12)
        Me.Controls.Add(Me.pb_kaart10)
        Me.Controls.Add(Me.pb_kaart5)
        Me.Controls.Add(Me.pb_kaart8)
        Me.Controls.Add(Me.pb_kaart7)
        Me.Controls.Add(Me.pb_kaart6)
        Me.Controls.Add(Me.pb_kaart4)
        Me.Controls.Add(Me.pb_kaart3)
        Me.Controls.Add(Me.pb_kaart2)
        Me.Controls.Add(Me.pb_kaart1)
        Me.Name = "uo_mijn_hand"
        Me.Size = New System.Drawing.Size(1139, 469)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_icon_centen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents pb_icon_centen As PictureBox
    Friend WithEvents pb_kaart13 As PictureBox
    Friend WithEvents pb_kaart9 As PictureBox
    Friend WithEvents pb_kaart11 As PictureBox
    Friend WithEvents pb_kaart12 As PictureBox
    Friend WithEvents pb_kaart10 As PictureBox
    Friend WithEvents pb_kaart5 As PictureBox
    Friend WithEvents pb_kaart8 As PictureBox
    Friend WithEvents pb_kaart7 As PictureBox
    Friend WithEvents pb_kaart6 As PictureBox
    Friend WithEvents pb_kaart4 As PictureBox
    Friend WithEvents pb_kaart3 As PictureBox
    Friend WithEvents pb_kaart2 As PictureBox
    Friend WithEvents pb_kaart1 As PictureBox
    Friend WithEvents lb_color_niet_aan_zet As Label
    Friend WithEvents lb_color_aan_zet As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button1 As Button
    Friend WithEvents rb_kaarten_op_tafel_gedeeld As RadioButton
    Friend WithEvents rb_kaarten_op_tafel_hand As RadioButton
    Friend WithEvents bt_gooi_kaarten_op_tafel As Button
End Class
