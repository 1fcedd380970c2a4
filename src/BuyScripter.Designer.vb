<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuyScripter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuyScripter))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbopw2 = New System.Windows.Forms.ComboBox
        Me.cbopw1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbosw1 = New System.Windows.Forms.ComboBox
        Me.cbosw2 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ckbsammo = New System.Windows.Forms.CheckBox
        Me.ckbpammo = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ckbdefuse = New System.Windows.Forms.CheckBox
        Me.ckbnightvision = New System.Windows.Forms.CheckBox
        Me.ckbsmoke = New System.Windows.Forms.CheckBox
        Me.ckbhe = New System.Windows.Forms.CheckBox
        Me.ckbflash2 = New System.Windows.Forms.CheckBox
        Me.ckbflash1 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cboarmor = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cbokey = New System.Windows.Forms.ComboBox
        Me.cmdgenerate = New System.Windows.Forms.Button
        Me.txtline = New System.Windows.Forms.TextBox
        Me.cmdgeneratewrite = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txthelp = New System.Windows.Forms.TextBox
        Me.txtprice = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtconfig = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtsayniet = New System.Windows.Forms.TextBox
        Me.rbzelf = New System.Windows.Forms.RadioButton
        Me.rbauto = New System.Windows.Forms.RadioButton
        Me.rbniet = New System.Windows.Forms.RadioButton
        Me.txtgekocht = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtsay = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbopw2)
        Me.GroupBox1.Controls.Add(Me.cbopw1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 79)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Secondary weapon:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Choice 2:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Choice 1:"
        '
        'cbopw2
        '
        Me.cbopw2.FormattingEnabled = True
        Me.cbopw2.Items.AddRange(New Object() {"- None -", "Dual Elites", "Five-Seven"})
        Me.cbopw2.Location = New System.Drawing.Point(93, 50)
        Me.cbopw2.Name = "cbopw2"
        Me.cbopw2.Size = New System.Drawing.Size(121, 21)
        Me.cbopw2.TabIndex = 7
        Me.cbopw2.Text = "- None -"
        '
        'cbopw1
        '
        Me.cbopw1.FormattingEnabled = True
        Me.cbopw1.Items.AddRange(New Object() {"- None -", "Glock", "USP", "P228", "Desert Eagle", "Dual Elites", "Five-Seven"})
        Me.cbopw1.Location = New System.Drawing.Point(93, 23)
        Me.cbopw1.Name = "cbopw1"
        Me.cbopw1.Size = New System.Drawing.Size(121, 21)
        Me.cbopw1.TabIndex = 6
        Me.cbopw1.Text = "- None -"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cbosw1)
        Me.GroupBox2.Controls.Add(Me.cbosw2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 80)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Primary weapon:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Choice 2:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Choice 1:"
        '
        'cbosw1
        '
        Me.cbosw1.FormattingEnabled = True
        Me.cbosw1.Items.AddRange(New Object() {"- None -", "M3", "XM1014", "- None -", "MAC-10", "TMP", "MP5", "UMP45", "P90", "- None -", "Galil", "FAMAS", "AK47", "M4A1", "Sig552", "Aug", "G3", "Sig550", "Scout", "AWP", "- None -", "M249"})
        Me.cbosw1.Location = New System.Drawing.Point(93, 23)
        Me.cbosw1.Name = "cbosw1"
        Me.cbosw1.Size = New System.Drawing.Size(121, 21)
        Me.cbosw1.TabIndex = 6
        Me.cbosw1.Text = "- None -"
        '
        'cbosw2
        '
        Me.cbosw2.FormattingEnabled = True
        Me.cbosw2.Items.AddRange(New Object() {"- None -", "MAC-10", "TMP", "- None -", "Galil", "FAMAS", "AK47", "M4A1", "Sig552", "Aug", "G3", "Sig550"})
        Me.cbosw2.Location = New System.Drawing.Point(93, 50)
        Me.cbosw2.Name = "cbosw2"
        Me.cbosw2.Size = New System.Drawing.Size(121, 21)
        Me.cbosw2.TabIndex = 5
        Me.cbosw2.Text = "- None -"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ckbsammo)
        Me.GroupBox3.Controls.Add(Me.ckbpammo)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 183)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 79)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ammunition"
        '
        'ckbsammo
        '
        Me.ckbsammo.AutoSize = True
        Me.ckbsammo.Location = New System.Drawing.Point(9, 50)
        Me.ckbsammo.Name = "ckbsammo"
        Me.ckbsammo.Size = New System.Drawing.Size(108, 17)
        Me.ckbsammo.TabIndex = 15
        Me.ckbsammo.Text = "Secondary ammo"
        Me.ckbsammo.UseVisualStyleBackColor = True
        '
        'ckbpammo
        '
        Me.ckbpammo.AutoSize = True
        Me.ckbpammo.Location = New System.Drawing.Point(9, 27)
        Me.ckbpammo.Name = "ckbpammo"
        Me.ckbpammo.Size = New System.Drawing.Size(91, 17)
        Me.ckbpammo.TabIndex = 14
        Me.ckbpammo.Text = "Primary ammo"
        Me.ckbpammo.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ckbdefuse)
        Me.GroupBox4.Controls.Add(Me.ckbnightvision)
        Me.GroupBox4.Controls.Add(Me.ckbsmoke)
        Me.GroupBox4.Controls.Add(Me.ckbhe)
        Me.GroupBox4.Controls.Add(Me.ckbflash2)
        Me.GroupBox4.Controls.Add(Me.ckbflash1)
        Me.GroupBox4.Location = New System.Drawing.Point(248, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(230, 165)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Items:"
        '
        'ckbdefuse
        '
        Me.ckbdefuse.AutoSize = True
        Me.ckbdefuse.Location = New System.Drawing.Point(12, 138)
        Me.ckbdefuse.Name = "ckbdefuse"
        Me.ckbdefuse.Size = New System.Drawing.Size(76, 17)
        Me.ckbdefuse.TabIndex = 19
        Me.ckbdefuse.Text = "Defusal kit"
        Me.ckbdefuse.UseVisualStyleBackColor = True
        '
        'ckbnightvision
        '
        Me.ckbnightvision.AutoSize = True
        Me.ckbnightvision.Location = New System.Drawing.Point(12, 115)
        Me.ckbnightvision.Name = "ckbnightvision"
        Me.ckbnightvision.Size = New System.Drawing.Size(78, 17)
        Me.ckbnightvision.TabIndex = 18
        Me.ckbnightvision.Text = "Nightvision"
        Me.ckbnightvision.UseVisualStyleBackColor = True
        '
        'ckbsmoke
        '
        Me.ckbsmoke.AutoSize = True
        Me.ckbsmoke.Location = New System.Drawing.Point(12, 92)
        Me.ckbsmoke.Name = "ckbsmoke"
        Me.ckbsmoke.Size = New System.Drawing.Size(103, 17)
        Me.ckbsmoke.TabIndex = 17
        Me.ckbsmoke.Text = "Smoke Grenade"
        Me.ckbsmoke.UseVisualStyleBackColor = True
        '
        'ckbhe
        '
        Me.ckbhe.AutoSize = True
        Me.ckbhe.Location = New System.Drawing.Point(12, 69)
        Me.ckbhe.Name = "ckbhe"
        Me.ckbhe.Size = New System.Drawing.Size(85, 17)
        Me.ckbhe.TabIndex = 16
        Me.ckbhe.Text = "HE Grenade"
        Me.ckbhe.UseVisualStyleBackColor = True
        '
        'ckbflash2
        '
        Me.ckbflash2.AutoSize = True
        Me.ckbflash2.Location = New System.Drawing.Point(12, 46)
        Me.ckbflash2.Name = "ckbflash2"
        Me.ckbflash2.Size = New System.Drawing.Size(84, 17)
        Me.ckbflash2.TabIndex = 15
        Me.ckbflash2.Text = "Flashbang 2"
        Me.ckbflash2.UseVisualStyleBackColor = True
        '
        'ckbflash1
        '
        Me.ckbflash1.AutoSize = True
        Me.ckbflash1.Location = New System.Drawing.Point(12, 23)
        Me.ckbflash1.Name = "ckbflash1"
        Me.ckbflash1.Size = New System.Drawing.Size(84, 17)
        Me.ckbflash1.TabIndex = 14
        Me.ckbflash1.Text = "Flashbang 1"
        Me.ckbflash1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cboarmor)
        Me.GroupBox5.Location = New System.Drawing.Point(248, 183)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 51)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Armor:"
        '
        'cboarmor
        '
        Me.cboarmor.FormattingEnabled = True
        Me.cboarmor.Items.AddRange(New Object() {"- None -", "Kalver", "Kalver & Helmet"})
        Me.cboarmor.Location = New System.Drawing.Point(6, 20)
        Me.cboarmor.Name = "cboarmor"
        Me.cboarmor.Size = New System.Drawing.Size(121, 21)
        Me.cboarmor.TabIndex = 6
        Me.cboarmor.Text = "- None -"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cbokey)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 268)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(230, 51)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Key press:"
        '
        'cbokey
        '
        Me.cbokey.FormattingEnabled = True
        Me.cbokey.Items.AddRange(New Object() {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", "", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", "", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "", "'", "-", "=", "]", "[", "\", "", "'", "/", ",", "backspace", "tab", "shift", "enter", "escape", "pause", "ctrl", "alt", "space", "uparrow", "downarrow", "rightarrow", "leftarrow", "ins", "home", "pgup", "pgdn", "del", "end", "kp_uparrow", "kp_pgup", "kp_leftarrow", "kp_5", "kp_end", "kp_downarrow", "kp_pgdn", "kp_enter", "kp_ins", "kp_del", "kp_slash", "kp_minus", "kp_plus", "mouse1", "mouse2", "mouse3", "mouse4", "mouse5", "mwheelup", "mwheeldown", "capslock"})
        Me.cbokey.Location = New System.Drawing.Point(6, 20)
        Me.cbokey.Name = "cbokey"
        Me.cbokey.Size = New System.Drawing.Size(121, 21)
        Me.cbokey.TabIndex = 6
        Me.cbokey.Text = "a"
        '
        'cmdgenerate
        '
        Me.cmdgenerate.Location = New System.Drawing.Point(273, 381)
        Me.cmdgenerate.Name = "cmdgenerate"
        Me.cmdgenerate.Size = New System.Drawing.Size(75, 23)
        Me.cmdgenerate.TabIndex = 17
        Me.cmdgenerate.Text = "Generate"
        Me.cmdgenerate.UseVisualStyleBackColor = True
        '
        'txtline
        '
        Me.txtline.Location = New System.Drawing.Point(12, 427)
        Me.txtline.Name = "txtline"
        Me.txtline.Size = New System.Drawing.Size(472, 20)
        Me.txtline.TabIndex = 18
        '
        'cmdgeneratewrite
        '
        Me.cmdgeneratewrite.Location = New System.Drawing.Point(354, 381)
        Me.cmdgeneratewrite.Name = "cmdgeneratewrite"
        Me.cmdgeneratewrite.Size = New System.Drawing.Size(124, 23)
        Me.cmdgeneratewrite.TabIndex = 19
        Me.cmdgeneratewrite.Text = "Generate and Write "
        Me.cmdgeneratewrite.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 411)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Generated code:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txthelp)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 325)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(230, 79)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Quick info:"
        '
        'txthelp
        '
        Me.txthelp.Location = New System.Drawing.Point(6, 19)
        Me.txthelp.Multiline = True
        Me.txthelp.Name = "txthelp"
        Me.txthelp.Size = New System.Drawing.Size(218, 54)
        Me.txthelp.TabIndex = 0
        Me.txthelp.Text = "Make sure choice 1 and choice 2 or for the opposite teams, or else you buy both g" & _
            "uns and waste a lot of money!"
        '
        'txtprice
        '
        Me.txtprice.Location = New System.Drawing.Point(12, 466)
        Me.txtprice.Name = "txtprice"
        Me.txtprice.Size = New System.Drawing.Size(472, 20)
        Me.txtprice.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 450)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Price:"
        '
        'txtconfig
        '
        Me.txtconfig.Location = New System.Drawing.Point(12, 539)
        Me.txtconfig.Multiline = True
        Me.txtconfig.Name = "txtconfig"
        Me.txtconfig.Size = New System.Drawing.Size(472, 63)
        Me.txtconfig.TabIndex = 23
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtsayniet)
        Me.GroupBox8.Controls.Add(Me.rbzelf)
        Me.GroupBox8.Controls.Add(Me.rbauto)
        Me.GroupBox8.Controls.Add(Me.rbniet)
        Me.GroupBox8.Controls.Add(Me.txtgekocht)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Location = New System.Drawing.Point(248, 240)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(230, 135)
        Me.GroupBox8.TabIndex = 24
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Say what you bought:"
        '
        'txtsayniet
        '
        Me.txtsayniet.Location = New System.Drawing.Point(235, 39)
        Me.txtsayniet.Name = "txtsayniet"
        Me.txtsayniet.Size = New System.Drawing.Size(199, 20)
        Me.txtsayniet.TabIndex = 8
        '
        'rbzelf
        '
        Me.rbzelf.AutoSize = True
        Me.rbzelf.Location = New System.Drawing.Point(6, 65)
        Me.rbzelf.Name = "rbzelf"
        Me.rbzelf.Size = New System.Drawing.Size(96, 17)
        Me.rbzelf.TabIndex = 7
        Me.rbzelf.Text = "Typ in yourself:"
        Me.rbzelf.UseVisualStyleBackColor = True
        '
        'rbauto
        '
        Me.rbauto.AutoSize = True
        Me.rbauto.Location = New System.Drawing.Point(6, 42)
        Me.rbauto.Name = "rbauto"
        Me.rbauto.Size = New System.Drawing.Size(89, 17)
        Me.rbauto.TabIndex = 6
        Me.rbauto.Text = "Autogenerate"
        Me.rbauto.UseVisualStyleBackColor = True
        '
        'rbniet
        '
        Me.rbniet.AutoSize = True
        Me.rbniet.Checked = True
        Me.rbniet.Location = New System.Drawing.Point(6, 19)
        Me.rbniet.Name = "rbniet"
        Me.rbniet.Size = New System.Drawing.Size(151, 17)
        Me.rbniet.TabIndex = 5
        Me.rbniet.TabStop = True
        Me.rbniet.Text = "Don't say what you bought"
        Me.rbniet.UseVisualStyleBackColor = True
        '
        'txtgekocht
        '
        Me.txtgekocht.Location = New System.Drawing.Point(25, 88)
        Me.txtgekocht.Name = "txtgekocht"
        Me.txtgekocht.Size = New System.Drawing.Size(199, 20)
        Me.txtgekocht.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(199, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Only your team will see what you bought!"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 489)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Say:"
        '
        'txtsay
        '
        Me.txtsay.Location = New System.Drawing.Point(12, 505)
        Me.txtsay.Name = "txtsay"
        Me.txtsay.Size = New System.Drawing.Size(472, 20)
        Me.txtsay.TabIndex = 25
        '
        'BuyScripter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 533)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtsay)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.txtconfig)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtprice)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdgeneratewrite)
        Me.Controls.Add(Me.txtline)
        Me.Controls.Add(Me.cmdgenerate)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "BuyScripter"
        Me.Text = "Buy Script Generator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbopw2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbopw1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbosw1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbosw2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbsammo As System.Windows.Forms.CheckBox
    Friend WithEvents ckbpammo As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbdefuse As System.Windows.Forms.CheckBox
    Friend WithEvents ckbnightvision As System.Windows.Forms.CheckBox
    Friend WithEvents ckbsmoke As System.Windows.Forms.CheckBox
    Friend WithEvents ckbhe As System.Windows.Forms.CheckBox
    Friend WithEvents ckbflash2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbflash1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cboarmor As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cbokey As System.Windows.Forms.ComboBox
    Friend WithEvents cmdgenerate As System.Windows.Forms.Button
    Friend WithEvents txtline As System.Windows.Forms.TextBox
    Friend WithEvents cmdgeneratewrite As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtprice As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtconfig As System.Windows.Forms.TextBox
    Friend WithEvents txthelp As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtgekocht As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbniet As System.Windows.Forms.RadioButton
    Friend WithEvents rbzelf As System.Windows.Forms.RadioButton
    Friend WithEvents rbauto As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtsay As System.Windows.Forms.TextBox
    Friend WithEvents txtsayniet As System.Windows.Forms.TextBox
End Class
