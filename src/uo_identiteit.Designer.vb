<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uo_identiteit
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
        Me.lb_MariaDB_port = New System.Windows.Forms.Label()
        Me.lb_MariaDB_hostname = New System.Windows.Forms.Label()
        Me.bt_connect = New System.Windows.Forms.Button()
        Me.nud_poort = New System.Windows.Forms.NumericUpDown()
        Me.txt_hostname = New System.Windows.Forms.TextBox()
        Me.GRP_MySQL = New System.Windows.Forms.GroupBox()
        Me.gb_spel_gebruiker = New System.Windows.Forms.GroupBox()
        Me.lb_speler_naam = New System.Windows.Forms.Label()
        Me.cb_speler = New System.Windows.Forms.ComboBox()
        Me.lb_speler_groep = New System.Windows.Forms.Label()
        Me.cb_spel = New System.Windows.Forms.ComboBox()
        Me.lb_speler_password = New System.Windows.Forms.Label()
        Me.txt_paswoord = New System.Windows.Forms.TextBox()
        Me.Uo_heartbeat1 = New spellekesavond.uo_heartbeat()
        CType(Me.nud_poort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_MySQL.SuspendLayout()
        Me.gb_spel_gebruiker.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_MariaDB_port
        '
        Me.lb_MariaDB_port.AutoSize = True
        Me.lb_MariaDB_port.Location = New System.Drawing.Point(51, 46)
        Me.lb_MariaDB_port.Name = "lb_MariaDB_port"
        Me.lb_MariaDB_port.Size = New System.Drawing.Size(35, 13)
        Me.lb_MariaDB_port.TabIndex = 29
        Me.lb_MariaDB_port.Text = "Poort:"
        '
        'lb_MariaDB_hostname
        '
        Me.lb_MariaDB_hostname.AutoSize = True
        Me.lb_MariaDB_hostname.Location = New System.Drawing.Point(45, 22)
        Me.lb_MariaDB_hostname.Name = "lb_MariaDB_hostname"
        Me.lb_MariaDB_hostname.Size = New System.Drawing.Size(41, 13)
        Me.lb_MariaDB_hostname.TabIndex = 28
        Me.lb_MariaDB_hostname.Text = "Server:"
        '
        'bt_connect
        '
        Me.bt_connect.Location = New System.Drawing.Point(92, 64)
        Me.bt_connect.Name = "bt_connect"
        Me.bt_connect.Size = New System.Drawing.Size(102, 24)
        Me.bt_connect.TabIndex = 23
        Me.bt_connect.Text = "Verbinden"
        Me.bt_connect.UseVisualStyleBackColor = True
        '
        'nud_poort
        '
        Me.nud_poort.Location = New System.Drawing.Point(92, 42)
        Me.nud_poort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nud_poort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_poort.Name = "nud_poort"
        Me.nud_poort.Size = New System.Drawing.Size(68, 20)
        Me.nud_poort.TabIndex = 27
        Me.nud_poort.Value = New Decimal(New Integer() {3306, 0, 0, 0})
        '
        'txt_hostname
        '
        Me.txt_hostname.Location = New System.Drawing.Point(92, 19)
        Me.txt_hostname.Name = "txt_hostname"
        Me.txt_hostname.Size = New System.Drawing.Size(197, 20)
        Me.txt_hostname.TabIndex = 24
        Me.txt_hostname.Text = "cards-server.example"
        '
        'GRP_MySQL
        '
        Me.GRP_MySQL.Controls.Add(Me.txt_hostname)
        Me.GRP_MySQL.Controls.Add(Me.nud_poort)
        Me.GRP_MySQL.Controls.Add(Me.bt_connect)
        Me.GRP_MySQL.Controls.Add(Me.lb_MariaDB_port)
        Me.GRP_MySQL.Controls.Add(Me.lb_MariaDB_hostname)
        Me.GRP_MySQL.Location = New System.Drawing.Point(79, 9)
        Me.GRP_MySQL.Name = "GRP_MySQL"
        Me.GRP_MySQL.Size = New System.Drawing.Size(294, 94)
        Me.GRP_MySQL.TabIndex = 32
        Me.GRP_MySQL.TabStop = False
        Me.GRP_MySQL.Text = "MariaDB server connection"
        '
        'gb_spel_gebruiker
        '
        Me.gb_spel_gebruiker.Controls.Add(Me.txt_paswoord)
        Me.gb_spel_gebruiker.Controls.Add(Me.lb_speler_password)
        Me.gb_spel_gebruiker.Controls.Add(Me.lb_speler_naam)
        Me.gb_spel_gebruiker.Controls.Add(Me.cb_speler)
        Me.gb_spel_gebruiker.Controls.Add(Me.lb_speler_groep)
        Me.gb_spel_gebruiker.Controls.Add(Me.cb_spel)
        Me.gb_spel_gebruiker.Location = New System.Drawing.Point(79, 109)
        Me.gb_spel_gebruiker.Name = "gb_spel_gebruiker"
        Me.gb_spel_gebruiker.Size = New System.Drawing.Size(294, 96)
        Me.gb_spel_gebruiker.TabIndex = 33
        Me.gb_spel_gebruiker.TabStop = False
        Me.gb_spel_gebruiker.Text = "Selecteer spel/gebruikersnaam"
        Me.gb_spel_gebruiker.Visible = False
        '
        'lb_speler_naam
        '
        Me.lb_speler_naam.AutoSize = True
        Me.lb_speler_naam.Location = New System.Drawing.Point(17, 47)
        Me.lb_speler_naam.Name = "lb_speler_naam"
        Me.lb_speler_naam.Size = New System.Drawing.Size(69, 13)
        Me.lb_speler_naam.TabIndex = 31
        Me.lb_speler_naam.Text = "Speler naam:"
        Me.lb_speler_naam.Visible = False
        '
        'cb_speler
        '
        Me.cb_speler.FormattingEnabled = True
        Me.cb_speler.Location = New System.Drawing.Point(92, 43)
        Me.cb_speler.Name = "cb_speler"
        Me.cb_speler.Size = New System.Drawing.Size(197, 21)
        Me.cb_speler.TabIndex = 30
        Me.cb_speler.Visible = False
        '
        'lb_speler_groep
        '
        Me.lb_speler_groep.AutoSize = True
        Me.lb_speler_groep.Location = New System.Drawing.Point(16, 23)
        Me.lb_speler_groep.Name = "lb_speler_groep"
        Me.lb_speler_groep.Size = New System.Drawing.Size(70, 13)
        Me.lb_speler_groep.TabIndex = 29
        Me.lb_speler_groep.Text = "Speler groep:"
        '
        'cb_spel
        '
        Me.cb_spel.FormattingEnabled = True
        Me.cb_spel.Location = New System.Drawing.Point(92, 19)
        Me.cb_spel.Name = "cb_spel"
        Me.cb_spel.Size = New System.Drawing.Size(197, 21)
        Me.cb_spel.TabIndex = 0
        '
        'lb_speler_password
        '
        Me.lb_speler_password.AutoSize = True
        Me.lb_speler_password.Location = New System.Drawing.Point(29, 71)
        Me.lb_speler_password.Name = "lb_speler_password"
        Me.lb_speler_password.Size = New System.Drawing.Size(57, 13)
        Me.lb_speler_password.TabIndex = 32
        Me.lb_speler_password.Text = "Paswoord:"
        Me.lb_speler_password.Visible = False
        '
        'txt_paswoord
        '
        Me.txt_paswoord.Location = New System.Drawing.Point(92, 67)
        Me.txt_paswoord.Name = "txt_paswoord"
        Me.txt_paswoord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_paswoord.Size = New System.Drawing.Size(197, 20)
        Me.txt_paswoord.TabIndex = 33
        Me.txt_paswoord.Visible = False
        '
        'Uo_heartbeat1
        '
        Me.Uo_heartbeat1.Location = New System.Drawing.Point(0, 0)
        Me.Uo_heartbeat1.Margin = New System.Windows.Forms.Padding(0)
        Me.Uo_heartbeat1.Name = "Uo_heartbeat1"
        Me.Uo_heartbeat1.Size = New System.Drawing.Size(1162, 703)
        Me.Uo_heartbeat1.TabIndex = 35
        Me.Uo_heartbeat1.Visible = False
        '
        'uo_identiteit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gb_spel_gebruiker)
        Me.Controls.Add(Me.GRP_MySQL)
        Me.Controls.Add(Me.Uo_heartbeat1)
        Me.Name = "uo_identiteit"
        Me.Size = New System.Drawing.Size(946, 598)
        CType(Me.nud_poort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_MySQL.ResumeLayout(False)
        Me.GRP_MySQL.PerformLayout()
        Me.gb_spel_gebruiker.ResumeLayout(False)
        Me.gb_spel_gebruiker.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_MariaDB_port As Label
    Friend WithEvents lb_MariaDB_hostname As Label
    Friend WithEvents bt_connect As Button
    Friend WithEvents nud_poort As NumericUpDown
    Friend WithEvents txt_hostname As TextBox
    Friend WithEvents GRP_MySQL As GroupBox
    Friend WithEvents gb_spel_gebruiker As GroupBox
    Friend WithEvents lb_speler_naam As Label
    Friend WithEvents cb_speler As ComboBox
    Friend WithEvents lb_speler_groep As Label
    Friend WithEvents cb_spel As ComboBox
    Friend WithEvents Uo_heartbeat1 As uo_heartbeat
    Friend WithEvents txt_paswoord As TextBox
    Friend WithEvents lb_speler_password As Label
End Class
