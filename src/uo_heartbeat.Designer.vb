<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_heartbeat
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
        Me.Uo_mijn_hand1 = New spellekesavond.uo_mijn_hand()
        Me.Uo_voting1 = New spellekesavond.uo_voting()
        Me.Spel_openen1 = New spellekesavond.spel_openen()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Uo_mijn_hand1
        '
        Me.Uo_mijn_hand1.Location = New System.Drawing.Point(0, 0)
        Me.Uo_mijn_hand1.Name = "Uo_mijn_hand1"
        Me.Uo_mijn_hand1.Size = New System.Drawing.Size(1139, 469)
        Me.Uo_mijn_hand1.TabIndex = 0
        '
        'Uo_voting1
        '
        Me.Uo_voting1.Location = New System.Drawing.Point(0, 472)
        Me.Uo_voting1.Name = "Uo_voting1"
        Me.Uo_voting1.Size = New System.Drawing.Size(127, 110)
        Me.Uo_voting1.TabIndex = 1
        '
        'Spel_openen1
        '
        Me.Spel_openen1.Location = New System.Drawing.Point(445, 0)
        Me.Spel_openen1.Name = "Spel_openen1"
        Me.Spel_openen1.Size = New System.Drawing.Size(307, 275)
        Me.Spel_openen1.TabIndex = 2
        '
        'uo_heartbeat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Spel_openen1)
        Me.Controls.Add(Me.Uo_voting1)
        Me.Controls.Add(Me.Uo_mijn_hand1)
        Me.Name = "uo_heartbeat"
        Me.Size = New System.Drawing.Size(1162, 703)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As Timer
    Friend WithEvents Uo_mijn_hand1 As uo_mijn_hand
    Friend WithEvents Uo_voting1 As uo_voting
    Friend WithEvents Spel_openen1 As spel_openen
End Class
