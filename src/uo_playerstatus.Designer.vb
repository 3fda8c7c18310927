<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_playerstatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uo_playerstatus))
        Me.lb_user = New System.Windows.Forms.Label()
        Me.pb_functie = New System.Windows.Forms.PictureBox()
        Me.pb_userstatus = New System.Windows.Forms.PictureBox()
        Me.cb_user_spelkandidaat = New System.Windows.Forms.CheckBox()
        Me.lb_slagen_gewonnen = New System.Windows.Forms.Label()
        Me.cb_user_huidig_spel = New System.Windows.Forms.CheckBox()
        Me.lb_speler_ID = New System.Windows.Forms.Label()
        Me.lb_user_speler_volgorde = New System.Windows.Forms.Label()
        Me.lb_user_volgorde_uitkomen = New System.Windows.Forms.Label()
        Me.rb_moet_uitkomen = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lb_saldo = New System.Windows.Forms.Label()
        Me.lb_kaarten_op_tafel = New System.Windows.Forms.Label()
        Me.rb_pisser1_kaarten_gezien = New System.Windows.Forms.RadioButton()
        Me.rb_pisser2_kaarten_gezien = New System.Windows.Forms.RadioButton()
        CType(Me.pb_functie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_userstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lb_user
        '
        Me.lb_user.AutoSize = True
        Me.lb_user.BackColor = System.Drawing.Color.Transparent
        Me.lb_user.ForeColor = System.Drawing.Color.Orange
        Me.lb_user.Location = New System.Drawing.Point(62, 3)
        Me.lb_user.Name = "lb_user"
        Me.lb_user.Size = New System.Drawing.Size(0, 13)
        Me.lb_user.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.lb_user, "Naam van deze speler. Groen is speler, oranje is joker (is geen kandidaat speler)" &
        "")
        '
        'pb_functie
        '
        Me.pb_functie.Image = CType(resources.GetObject("pb_functie.Image"), System.Drawing.Image)
        Me.pb_functie.Location = New System.Drawing.Point(19, 1)
        Me.pb_functie.Name = "pb_functie"
        Me.pb_functie.Size = New System.Drawing.Size(16, 16)
        Me.pb_functie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_functie.TabIndex = 15
        Me.pb_functie.TabStop = False
        Me.pb_functie.Tag = "false"
        Me.ToolTip1.SetToolTip(Me.pb_functie, "Speler of Moderator?")
        '
        'pb_userstatus
        '
        Me.pb_userstatus.Image = My.Resources.Resources.delete_64
        Me.pb_userstatus.Location = New System.Drawing.Point(0, 1)
        Me.pb_userstatus.Name = "pb_userstatus"
        Me.pb_userstatus.Size = New System.Drawing.Size(16, 16)
        Me.pb_userstatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_userstatus.TabIndex = 14
        Me.pb_userstatus.TabStop = False
        Me.pb_userstatus.Tag = "false"
        Me.ToolTip1.SetToolTip(Me.pb_userstatus, "is deze persoon online?")
        '
        'cb_user_spelkandidaat
        '
        Me.cb_user_spelkandidaat.AutoSize = True
        Me.cb_user_spelkandidaat.Enabled = False
        Me.cb_user_spelkandidaat.Location = New System.Drawing.Point(146, 3)
        Me.cb_user_spelkandidaat.Name = "cb_user_spelkandidaat"
        Me.cb_user_spelkandidaat.Size = New System.Drawing.Size(15, 14)
        Me.cb_user_spelkandidaat.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.cb_user_spelkandidaat, "Deze gebruiker is spelkandidaat")
        Me.cb_user_spelkandidaat.UseVisualStyleBackColor = True
        '
        'lb_slagen_gewonnen
        '
        Me.lb_slagen_gewonnen.AutoSize = True
        Me.lb_slagen_gewonnen.Location = New System.Drawing.Point(299, 3)
        Me.lb_slagen_gewonnen.Name = "lb_slagen_gewonnen"
        Me.lb_slagen_gewonnen.Size = New System.Drawing.Size(13, 13)
        Me.lb_slagen_gewonnen.TabIndex = 66
        Me.lb_slagen_gewonnen.Text = "0"
        Me.ToolTip1.SetToolTip(Me.lb_slagen_gewonnen, "Slagen gewonnen in dit spel")
        '
        'cb_user_huidig_spel
        '
        Me.cb_user_huidig_spel.AutoSize = True
        Me.cb_user_huidig_spel.Enabled = False
        Me.cb_user_huidig_spel.Location = New System.Drawing.Point(166, 3)
        Me.cb_user_huidig_spel.Name = "cb_user_huidig_spel"
        Me.cb_user_huidig_spel.Size = New System.Drawing.Size(15, 14)
        Me.cb_user_huidig_spel.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.cb_user_huidig_spel, "Deze gebruiker speelt mee in huidig spel")
        Me.cb_user_huidig_spel.UseVisualStyleBackColor = True
        '
        'lb_speler_ID
        '
        Me.lb_speler_ID.AutoSize = True
        Me.lb_speler_ID.Location = New System.Drawing.Point(270, 3)
        Me.lb_speler_ID.Name = "lb_speler_ID"
        Me.lb_speler_ID.Size = New System.Drawing.Size(13, 13)
        Me.lb_speler_ID.TabIndex = 65
        Me.lb_speler_ID.Text = "0"
        Me.ToolTip1.SetToolTip(Me.lb_speler_ID, "Speler ID in DB")
        '
        'lb_user_speler_volgorde
        '
        Me.lb_user_speler_volgorde.AutoSize = True
        Me.lb_user_speler_volgorde.Location = New System.Drawing.Point(221, 3)
        Me.lb_user_speler_volgorde.Name = "lb_user_speler_volgorde"
        Me.lb_user_speler_volgorde.Size = New System.Drawing.Size(13, 13)
        Me.lb_user_speler_volgorde.TabIndex = 63
        Me.lb_user_speler_volgorde.Text = "0"
        Me.ToolTip1.SetToolTip(Me.lb_user_speler_volgorde, "Volgorde aan tafel")
        '
        'lb_user_volgorde_uitkomen
        '
        Me.lb_user_volgorde_uitkomen.AutoSize = True
        Me.lb_user_volgorde_uitkomen.Location = New System.Drawing.Point(242, 3)
        Me.lb_user_volgorde_uitkomen.Name = "lb_user_volgorde_uitkomen"
        Me.lb_user_volgorde_uitkomen.Size = New System.Drawing.Size(13, 13)
        Me.lb_user_volgorde_uitkomen.TabIndex = 64
        Me.lb_user_volgorde_uitkomen.Text = "0"
        Me.ToolTip1.SetToolTip(Me.lb_user_volgorde_uitkomen, "Volgorde van uitkomen")
        '
        'rb_moet_uitkomen
        '
        Me.rb_moet_uitkomen.AutoCheck = False
        Me.rb_moet_uitkomen.AutoSize = True
        Me.rb_moet_uitkomen.Location = New System.Drawing.Point(188, 3)
        Me.rb_moet_uitkomen.Name = "rb_moet_uitkomen"
        Me.rb_moet_uitkomen.Size = New System.Drawing.Size(14, 13)
        Me.rb_moet_uitkomen.TabIndex = 67
        Me.rb_moet_uitkomen.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_moet_uitkomen, "Deze speler moet uikomen")
        Me.rb_moet_uitkomen.UseVisualStyleBackColor = True
        '
        'lb_saldo
        '
        Me.lb_saldo.AutoSize = True
        Me.lb_saldo.Location = New System.Drawing.Point(450, 5)
        Me.lb_saldo.Name = "lb_saldo"
        Me.lb_saldo.Size = New System.Drawing.Size(13, 13)
        Me.lb_saldo.TabIndex = 68
        Me.lb_saldo.Text = "0"
        Me.ToolTip1.SetToolTip(Me.lb_saldo, "Totaal saldo van deze speler")
        Me.lb_saldo.Visible = False
        '
        'lb_kaarten_op_tafel
        '
        Me.lb_kaarten_op_tafel.AutoSize = True
        Me.lb_kaarten_op_tafel.Location = New System.Drawing.Point(355, 3)
        Me.lb_kaarten_op_tafel.Name = "lb_kaarten_op_tafel"
        Me.lb_kaarten_op_tafel.Size = New System.Drawing.Size(13, 13)
        Me.lb_kaarten_op_tafel.TabIndex = 69
        Me.lb_kaarten_op_tafel.Text = "0"
        Me.ToolTip1.SetToolTip(Me.lb_kaarten_op_tafel, "Speler lege kaarten op tafel (0 =  geen, 1 = huidige hand, 2=hand bij delen)")
        Me.lb_kaarten_op_tafel.Visible = False
        '
        'rb_pisser1_kaarten_gezien
        '
        Me.rb_pisser1_kaarten_gezien.AutoCheck = False
        Me.rb_pisser1_kaarten_gezien.AutoSize = True
        Me.rb_pisser1_kaarten_gezien.Location = New System.Drawing.Point(385, 3)
        Me.rb_pisser1_kaarten_gezien.Name = "rb_pisser1_kaarten_gezien"
        Me.rb_pisser1_kaarten_gezien.Size = New System.Drawing.Size(14, 13)
        Me.rb_pisser1_kaarten_gezien.TabIndex = 70
        Me.rb_pisser1_kaarten_gezien.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_pisser1_kaarten_gezien, "Pisser 1 heeft deze gebruiker zijn kaarten ingekeken")
        Me.rb_pisser1_kaarten_gezien.UseVisualStyleBackColor = True
        Me.rb_pisser1_kaarten_gezien.Visible = False
        '
        'rb_pisser2_kaarten_gezien
        '
        Me.rb_pisser2_kaarten_gezien.AutoCheck = False
        Me.rb_pisser2_kaarten_gezien.AutoSize = True
        Me.rb_pisser2_kaarten_gezien.Location = New System.Drawing.Point(417, 3)
        Me.rb_pisser2_kaarten_gezien.Name = "rb_pisser2_kaarten_gezien"
        Me.rb_pisser2_kaarten_gezien.Size = New System.Drawing.Size(14, 13)
        Me.rb_pisser2_kaarten_gezien.TabIndex = 71
        Me.rb_pisser2_kaarten_gezien.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_pisser2_kaarten_gezien, "Pisser 2 heeft deze gebruiker zijn kaarten ingekeken")
        Me.rb_pisser2_kaarten_gezien.UseVisualStyleBackColor = True
        Me.rb_pisser2_kaarten_gezien.Visible = False
        '
        'uo_playerstatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rb_pisser2_kaarten_gezien)
        Me.Controls.Add(Me.rb_pisser1_kaarten_gezien)
        Me.Controls.Add(Me.lb_kaarten_op_tafel)
        Me.Controls.Add(Me.lb_saldo)
        Me.Controls.Add(Me.rb_moet_uitkomen)
        Me.Controls.Add(Me.cb_user_spelkandidaat)
        Me.Controls.Add(Me.lb_slagen_gewonnen)
        Me.Controls.Add(Me.cb_user_huidig_spel)
        Me.Controls.Add(Me.lb_speler_ID)
        Me.Controls.Add(Me.lb_user_speler_volgorde)
        Me.Controls.Add(Me.lb_user_volgorde_uitkomen)
        Me.Controls.Add(Me.pb_functie)
        Me.Controls.Add(Me.pb_userstatus)
        Me.Controls.Add(Me.lb_user)
        Me.Name = "uo_playerstatus"
        Me.Size = New System.Drawing.Size(622, 18)
        CType(Me.pb_functie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_userstatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pb_functie As PictureBox
    Friend WithEvents pb_userstatus As PictureBox
    Friend WithEvents lb_user As Label
    Friend WithEvents cb_user_spelkandidaat As CheckBox
    Friend WithEvents lb_slagen_gewonnen As Label
    Friend WithEvents cb_user_huidig_spel As CheckBox
    Friend WithEvents lb_speler_ID As Label
    Friend WithEvents lb_user_speler_volgorde As Label
    Friend WithEvents lb_user_volgorde_uitkomen As Label
    Friend WithEvents rb_moet_uitkomen As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lb_saldo As Label
    Friend WithEvents lb_kaarten_op_tafel As Label
    Friend WithEvents rb_pisser1_kaarten_gezien As RadioButton
    Friend WithEvents rb_pisser2_kaarten_gezien As RadioButton
End Class
