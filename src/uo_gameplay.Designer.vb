<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_gameplay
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Uo_matteke1 = New spellekesavond.uo_matteke()
        Me.Uo_identiteit1 = New spellekesavond.uo_identiteit()
        Me.pb_no_matteke_yet = New System.Windows.Forms.PictureBox()
        CType(Me.pb_no_matteke_yet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Uo_matteke1
        '
        Me.Uo_matteke1.Location = New System.Drawing.Point(0, 0)
        Me.Uo_matteke1.Name = "Uo_matteke1"
        Me.Uo_matteke1.Size = New System.Drawing.Size(817, 555)
        Me.Uo_matteke1.TabIndex = 50
        Me.Uo_matteke1.Visible = False
        '
        'Uo_identiteit1
        '
        Me.Uo_identiteit1.Location = New System.Drawing.Point(817, 2)
        Me.Uo_identiteit1.Name = "Uo_identiteit1"
        Me.Uo_identiteit1.Size = New System.Drawing.Size(946, 598)
        Me.Uo_identiteit1.TabIndex = 51
        '
        'pb_no_matteke_yet
        '
        Me.pb_no_matteke_yet.BackColor = System.Drawing.Color.White
        Me.pb_no_matteke_yet.Image = Global.spellekesavond.My.Resources.Resources.dec_of_cards_Queen_of_hearts
        Me.pb_no_matteke_yet.Location = New System.Drawing.Point(0, 0)
        Me.pb_no_matteke_yet.Name = "pb_no_matteke_yet"
        Me.pb_no_matteke_yet.Size = New System.Drawing.Size(817, 554)
        Me.pb_no_matteke_yet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_no_matteke_yet.TabIndex = 49
        Me.pb_no_matteke_yet.TabStop = False
        '
        'uo_gameplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Uo_identiteit1)
        Me.Controls.Add(Me.pb_no_matteke_yet)
        Me.Controls.Add(Me.Uo_matteke1)
        Me.Name = "uo_gameplay"
        Me.Size = New System.Drawing.Size(1872, 956)
        CType(Me.pb_no_matteke_yet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As Timer
    Friend WithEvents pb_no_matteke_yet As PictureBox
    Friend WithEvents Uo_matteke1 As uo_matteke
    Friend WithEvents Uo_identiteit1 As uo_identiteit
End Class
