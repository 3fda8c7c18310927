<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class spel_openen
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
        Me.bt_bepaal_volgorde = New System.Windows.Forms.Button()
        Me.trackbar_afpakken = New System.Windows.Forms.TrackBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.bt_afpakken = New System.Windows.Forms.Button()
        Me.bt_delen = New System.Windows.Forms.Button()
        CType(Me.trackbar_afpakken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bt_bepaal_volgorde
        '
        Me.bt_bepaal_volgorde.Location = New System.Drawing.Point(3, 3)
        Me.bt_bepaal_volgorde.Name = "bt_bepaal_volgorde"
        Me.bt_bepaal_volgorde.Size = New System.Drawing.Size(210, 23)
        Me.bt_bepaal_volgorde.TabIndex = 0
        Me.bt_bepaal_volgorde.Text = "Bepaal volgorde (starter bepalen)"
        Me.bt_bepaal_volgorde.UseVisualStyleBackColor = True
        '
        'trackbar_afpakken
        '
        Me.trackbar_afpakken.Location = New System.Drawing.Point(13, 91)
        Me.trackbar_afpakken.Maximum = 52
        Me.trackbar_afpakken.Minimum = 1
        Me.trackbar_afpakken.Name = "trackbar_afpakken"
        Me.trackbar_afpakken.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trackbar_afpakken.Size = New System.Drawing.Size(45, 101)
        Me.trackbar_afpakken.TabIndex = 2
        Me.trackbar_afpakken.Value = 32
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.spellekesavond.My.Resources.Resources.deck_of_cards_transparent
        Me.PictureBox1.Location = New System.Drawing.Point(44, 69)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(252, 142)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'bt_afpakken
        '
        Me.bt_afpakken.Location = New System.Drawing.Point(13, 217)
        Me.bt_afpakken.Name = "bt_afpakken"
        Me.bt_afpakken.Size = New System.Drawing.Size(80, 28)
        Me.bt_afpakken.TabIndex = 3
        Me.bt_afpakken.Text = "Afpakken"
        Me.bt_afpakken.UseVisualStyleBackColor = True
        '
        'bt_delen
        '
        Me.bt_delen.Location = New System.Drawing.Point(225, 217)
        Me.bt_delen.Name = "bt_delen"
        Me.bt_delen.Size = New System.Drawing.Size(66, 28)
        Me.bt_delen.TabIndex = 4
        Me.bt_delen.Text = "Delen"
        Me.bt_delen.UseVisualStyleBackColor = True
        '
        'spel_openen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bt_delen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bt_afpakken)
        Me.Controls.Add(Me.bt_bepaal_volgorde)
        Me.Controls.Add(Me.trackbar_afpakken)
        Me.Name = "spel_openen"
        Me.Size = New System.Drawing.Size(307, 275)
        CType(Me.trackbar_afpakken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bt_bepaal_volgorde As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents trackbar_afpakken As TrackBar
    Friend WithEvents bt_afpakken As Button
    Friend WithEvents bt_delen As Button
End Class
