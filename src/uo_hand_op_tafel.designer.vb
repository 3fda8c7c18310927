<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_hand_op_tafel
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
        Me.pb_kaart1 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart2 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart3 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart4 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart5 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart6 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart7 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart8 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart9 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart10 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart11 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart12 = New System.Windows.Forms.PictureBox()
        Me.pb_kaart13 = New System.Windows.Forms.PictureBox()
        CType(Me.pb_kaart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_kaart13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_kaart1
        '
        Me.pb_kaart1.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart1.Location = New System.Drawing.Point(-1, -2)
        Me.pb_kaart1.Name = "pb_kaart1"
        Me.pb_kaart1.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart1.TabIndex = 20
        Me.pb_kaart1.TabStop = False
        Me.pb_kaart1.Visible = False
        '
        'pb_kaart2
        '
        Me.pb_kaart2.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart2.Location = New System.Drawing.Point(23, -2)
        Me.pb_kaart2.Name = "pb_kaart2"
        Me.pb_kaart2.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart2.TabIndex = 21
        Me.pb_kaart2.TabStop = False
        Me.pb_kaart2.Visible = False
        '
        'pb_kaart3
        '
        Me.pb_kaart3.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart3.Location = New System.Drawing.Point(47, -2)
        Me.pb_kaart3.Name = "pb_kaart3"
        Me.pb_kaart3.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart3.TabIndex = 22
        Me.pb_kaart3.TabStop = False
        Me.pb_kaart3.Visible = False
        '
        'pb_kaart4
        '
        Me.pb_kaart4.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart4.Location = New System.Drawing.Point(71, -2)
        Me.pb_kaart4.Name = "pb_kaart4"
        Me.pb_kaart4.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart4.TabIndex = 23
        Me.pb_kaart4.TabStop = False
        Me.pb_kaart4.Visible = False
        '
        'pb_kaart5
        '
        Me.pb_kaart5.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart5.Location = New System.Drawing.Point(95, -2)
        Me.pb_kaart5.Name = "pb_kaart5"
        Me.pb_kaart5.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart5.TabIndex = 24
        Me.pb_kaart5.TabStop = False
        Me.pb_kaart5.Visible = False
        '
        'pb_kaart6
        '
        Me.pb_kaart6.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart6.Location = New System.Drawing.Point(119, -2)
        Me.pb_kaart6.Name = "pb_kaart6"
        Me.pb_kaart6.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart6.TabIndex = 25
        Me.pb_kaart6.TabStop = False
        Me.pb_kaart6.Visible = False
        '
        'pb_kaart7
        '
        Me.pb_kaart7.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart7.Location = New System.Drawing.Point(143, -2)
        Me.pb_kaart7.Name = "pb_kaart7"
        Me.pb_kaart7.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart7.TabIndex = 26
        Me.pb_kaart7.TabStop = False
        Me.pb_kaart7.Visible = False
        '
        'pb_kaart8
        '
        Me.pb_kaart8.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart8.Location = New System.Drawing.Point(-1, 30)
        Me.pb_kaart8.Name = "pb_kaart8"
        Me.pb_kaart8.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart8.TabIndex = 27
        Me.pb_kaart8.TabStop = False
        Me.pb_kaart8.Visible = False
        '
        'pb_kaart9
        '
        Me.pb_kaart9.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart9.Location = New System.Drawing.Point(23, 30)
        Me.pb_kaart9.Name = "pb_kaart9"
        Me.pb_kaart9.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart9.TabIndex = 28
        Me.pb_kaart9.TabStop = False
        Me.pb_kaart9.Visible = False
        '
        'pb_kaart10
        '
        Me.pb_kaart10.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart10.Location = New System.Drawing.Point(47, 30)
        Me.pb_kaart10.Name = "pb_kaart10"
        Me.pb_kaart10.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart10.TabIndex = 29
        Me.pb_kaart10.TabStop = False
        Me.pb_kaart10.Visible = False
        '
        'pb_kaart11
        '
        Me.pb_kaart11.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart11.Location = New System.Drawing.Point(71, 30)
        Me.pb_kaart11.Name = "pb_kaart11"
        Me.pb_kaart11.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart11.TabIndex = 30
        Me.pb_kaart11.TabStop = False
        Me.pb_kaart11.Visible = False
        '
        'pb_kaart12
        '
        Me.pb_kaart12.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart12.Location = New System.Drawing.Point(95, 30)
        Me.pb_kaart12.Name = "pb_kaart12"
        Me.pb_kaart12.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart12.TabIndex = 31
        Me.pb_kaart12.TabStop = False
        Me.pb_kaart12.Visible = False
        '
        'pb_kaart13
        '
        Me.pb_kaart13.Image = Global.spellekesavond.My.Resources.Resources.Achterkant
        Me.pb_kaart13.Location = New System.Drawing.Point(119, 30)
        Me.pb_kaart13.Name = "pb_kaart13"
        Me.pb_kaart13.Size = New System.Drawing.Size(88, 134)
        Me.pb_kaart13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_kaart13.TabIndex = 32
        Me.pb_kaart13.TabStop = False
        Me.pb_kaart13.Visible = False
        '
        'uo_hand_op_tafel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.Controls.Add(Me.pb_kaart13)
        Me.Controls.Add(Me.pb_kaart12)
        Me.Controls.Add(Me.pb_kaart11)
        Me.Controls.Add(Me.pb_kaart10)
        Me.Controls.Add(Me.pb_kaart9)
        Me.Controls.Add(Me.pb_kaart8)
        Me.Controls.Add(Me.pb_kaart7)
        Me.Controls.Add(Me.pb_kaart6)
        Me.Controls.Add(Me.pb_kaart5)
        Me.Controls.Add(Me.pb_kaart4)
        Me.Controls.Add(Me.pb_kaart3)
        Me.Controls.Add(Me.pb_kaart2)
        Me.Controls.Add(Me.pb_kaart1)
        Me.Name = "uo_hand_op_tafel"
        Me.Size = New System.Drawing.Size(230, 165)
        CType(Me.pb_kaart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_kaart13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_kaart1 As PictureBox
    Friend WithEvents pb_kaart2 As PictureBox
    Friend WithEvents pb_kaart3 As PictureBox
    Friend WithEvents pb_kaart4 As PictureBox
    Friend WithEvents pb_kaart5 As PictureBox
    Friend WithEvents pb_kaart6 As PictureBox
    Friend WithEvents pb_kaart7 As PictureBox
    Friend WithEvents pb_kaart8 As PictureBox
    Friend WithEvents pb_kaart9 As PictureBox
    Friend WithEvents pb_kaart10 As PictureBox
    Friend WithEvents pb_kaart11 As PictureBox
    Friend WithEvents pb_kaart12 As PictureBox
    Friend WithEvents pb_kaart13 As PictureBox
End Class
