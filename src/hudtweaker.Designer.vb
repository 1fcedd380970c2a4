<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hudtweaker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hudtweaker))
        Me.colordialog1 = New System.Windows.Forms.ColorDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtcodeonder2 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtfontcode = New System.Windows.Forms.TextBox()
        Me.txtfontsize = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdApply = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtcodeboven = New System.Windows.Forms.TextBox()
        Me.txtcodeonder = New System.Windows.Forms.TextBox()
        Me.txtcodeaf = New System.Windows.Forms.TextBox()
        Me.txtcodemidden = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblfont = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtdhud = New System.Windows.Forms.TextBox()
        Me.txtsourcelogo = New System.Windows.Forms.TextBox()
        Me.txtcslogo = New System.Windows.Forms.TextBox()
        Me.txtchat = New System.Windows.Forms.TextBox()
        Me.txtt = New System.Windows.Forms.TextBox()
        Me.txtct = New System.Windows.Forms.TextBox()
        Me.txttimerflash = New System.Windows.Forms.TextBox()
        Me.txtdefuse = New System.Windows.Forms.TextBox()
        Me.txthostages = New System.Windows.Forms.TextBox()
        Me.txtc4flash = New System.Windows.Forms.TextBox()
        Me.txtc4 = New System.Windows.Forms.TextBox()
        Me.txtscenario = New System.Windows.Forms.TextBox()
        Me.txtdefusebar = New System.Windows.Forms.TextBox()
        Me.txtbuyzone = New System.Windows.Forms.TextBox()
        Me.txtmoneyminus = New System.Windows.Forms.TextBox()
        Me.txtmoneyplus = New System.Windows.Forms.TextBox()
        Me.txthealthflash = New System.Windows.Forms.TextBox()
        Me.txtminhealth = New System.Windows.Forms.TextBox()
        Me.txtnormalhealth = New System.Windows.Forms.TextBox()
        Me.txtmaxhealth = New System.Windows.Forms.TextBox()
        Me.txtmaincolor = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdsourcelogo = New System.Windows.Forms.Button()
        Me.cmdcslogo = New System.Windows.Forms.Button()
        Me.cmdchat = New System.Windows.Forms.Button()
        Me.cmdt = New System.Windows.Forms.Button()
        Me.cmdct = New System.Windows.Forms.Button()
        Me.cmdtimerflash = New System.Windows.Forms.Button()
        Me.cmddefuse = New System.Windows.Forms.Button()
        Me.cmdhostages = New System.Windows.Forms.Button()
        Me.cmdc4flash = New System.Windows.Forms.Button()
        Me.cmdc4 = New System.Windows.Forms.Button()
        Me.cmdscenario = New System.Windows.Forms.Button()
        Me.cmddefusebar = New System.Windows.Forms.Button()
        Me.cmdbuyzone = New System.Windows.Forms.Button()
        Me.cmdmoneyminus = New System.Windows.Forms.Button()
        Me.cmdmoneyplus = New System.Windows.Forms.Button()
        Me.cmdnormalhealth = New System.Windows.Forms.Button()
        Me.cmdhealthflash = New System.Windows.Forms.Button()
        Me.cmdminhealth = New System.Windows.Forms.Button()
        Me.cmdmaxhealth = New System.Windows.Forms.Button()
        Me.cmdmaincolor = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.txtdonder = New System.Windows.Forms.TextBox()
        Me.txtdboven = New System.Windows.Forms.TextBox()
        Me.txtpos = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.bar = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtbar2 = New System.Windows.Forms.TextBox()
        Me.bar2 = New System.Windows.Forms.TrackBar()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txtbar1 = New System.Windows.Forms.TextBox()
        Me.bar1 = New System.Windows.Forms.TrackBar()
        Me.fontdialog = New System.Windows.Forms.FontDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.bar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colordialog1
        '
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(573, 414)
        Me.TabControl1.TabIndex = 92
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtcodeonder2)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(565, 388)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Hud Tweaker"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtcodeonder2
        '
        Me.txtcodeonder2.Location = New System.Drawing.Point(837, 469)
        Me.txtcodeonder2.Multiline = True
        Me.txtcodeonder2.Name = "txtcodeonder2"
        Me.txtcodeonder2.Size = New System.Drawing.Size(215, 117)
        Me.txtcodeonder2.TabIndex = 124
        Me.txtcodeonder2.Text = resources.GetString("txtcodeonder2.Text")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.txtfontcode)
        Me.GroupBox7.Controls.Add(Me.txtfontsize)
        Me.GroupBox7.Controls.Add(Me.txt1)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Location = New System.Drawing.Point(231, 183)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(325, 72)
        Me.GroupBox7.TabIndex = 123
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Font:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 184
        Me.Label3.Text = "Font Size:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(101, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "Font Name:"
        '
        'txtfontcode
        '
        Me.txtfontcode.Location = New System.Drawing.Point(87, 74)
        Me.txtfontcode.Multiline = True
        Me.txtfontcode.Name = "txtfontcode"
        Me.txtfontcode.Size = New System.Drawing.Size(163, 54)
        Me.txtfontcode.TabIndex = 182
        '
        'txtfontsize
        '
        Me.txtfontsize.Location = New System.Drawing.Point(169, 43)
        Me.txtfontsize.Name = "txtfontsize"
        Me.txtfontsize.Size = New System.Drawing.Size(150, 20)
        Me.txtfontsize.TabIndex = 181
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(169, 19)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(150, 20)
        Me.txt1.TabIndex = 180
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 177
        Me.Button1.Text = "Font"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.cmdApply)
        Me.GroupBox6.Location = New System.Drawing.Point(231, 261)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(328, 63)
        Me.GroupBox6.TabIndex = 122
        Me.GroupBox6.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(104, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 23)
        Me.Button2.TabIndex = 124
        Me.Button2.Text = "Delete Custom Hud"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 123
        '
        'cmdApply
        '
        Me.cmdApply.Location = New System.Drawing.Point(229, 24)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(93, 23)
        Me.cmdApply.TabIndex = 122
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 330)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(553, 52)
        Me.GroupBox5.TabIndex = 120
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Information:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(389, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The in-game result is a slightly different then shown in the 'Quick Example' abov" & _
            "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtcodeboven)
        Me.GroupBox4.Controls.Add(Me.txtcodeonder)
        Me.GroupBox4.Controls.Add(Me.txtcodeaf)
        Me.GroupBox4.Controls.Add(Me.txtcodemidden)
        Me.GroupBox4.Location = New System.Drawing.Point(822, 71)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(326, 392)
        Me.GroupBox4.TabIndex = 117
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Code: (Niet zichtbaar)"
        '
        'txtcodeboven
        '
        Me.txtcodeboven.Location = New System.Drawing.Point(119, 112)
        Me.txtcodeboven.Multiline = True
        Me.txtcodeboven.Name = "txtcodeboven"
        Me.txtcodeboven.Size = New System.Drawing.Size(314, 117)
        Me.txtcodeboven.TabIndex = 0
        Me.txtcodeboven.Text = "Scheme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "//Name - currently overriden in code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "//{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "//" & Global.Microsoft.VisualBasic.ChrW(9) & """Name""" & Global.Microsoft.VisualBasic.ChrW(9) & """ClientScheme""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "//}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "//////////////////////// COLORS ///////////////////////////" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "Colors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "// base colors"
        '
        'txtcodeonder
        '
        Me.txtcodeonder.Location = New System.Drawing.Point(71, 278)
        Me.txtcodeonder.Multiline = True
        Me.txtcodeonder.Name = "txtcodeonder"
        Me.txtcodeonder.Size = New System.Drawing.Size(314, 244)
        Me.txtcodeonder.TabIndex = 2
        Me.txtcodeonder.Text = resources.GetString("txtcodeonder.Text")
        '
        'txtcodeaf
        '
        Me.txtcodeaf.Location = New System.Drawing.Point(173, -55)
        Me.txtcodeaf.Multiline = True
        Me.txtcodeaf.Name = "txtcodeaf"
        Me.txtcodeaf.Size = New System.Drawing.Size(290, 170)
        Me.txtcodeaf.TabIndex = 119
        '
        'txtcodemidden
        '
        Me.txtcodemidden.Location = New System.Drawing.Point(-22, 246)
        Me.txtcodemidden.Multiline = True
        Me.txtcodemidden.Name = "txtcodemidden"
        Me.txtcodemidden.Size = New System.Drawing.Size(215, 117)
        Me.txtcodemidden.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblfont)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(230, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(326, 170)
        Me.GroupBox3.TabIndex = 116
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Quick Example:"
        '
        'lblfont
        '
        Me.lblfont.AutoSize = True
        Me.lblfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfont.ForeColor = System.Drawing.Color.Gold
        Me.lblfont.Image = CType(resources.GetObject("lblfont.Image"), System.Drawing.Image)
        Me.lblfont.Location = New System.Drawing.Point(119, 73)
        Me.lblfont.Name = "lblfont"
        Me.lblfont.Size = New System.Drawing.Size(90, 37)
        Me.lblfont.TabIndex = 181
        Me.lblfont.Text = "- 500"
        Me.lblfont.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(314, 146)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtdhud)
        Me.GroupBox2.Controls.Add(Me.txtsourcelogo)
        Me.GroupBox2.Controls.Add(Me.txtcslogo)
        Me.GroupBox2.Controls.Add(Me.txtchat)
        Me.GroupBox2.Controls.Add(Me.txtt)
        Me.GroupBox2.Controls.Add(Me.txtct)
        Me.GroupBox2.Controls.Add(Me.txttimerflash)
        Me.GroupBox2.Controls.Add(Me.txtdefuse)
        Me.GroupBox2.Controls.Add(Me.txthostages)
        Me.GroupBox2.Controls.Add(Me.txtc4flash)
        Me.GroupBox2.Controls.Add(Me.txtc4)
        Me.GroupBox2.Controls.Add(Me.txtscenario)
        Me.GroupBox2.Controls.Add(Me.txtdefusebar)
        Me.GroupBox2.Controls.Add(Me.txtbuyzone)
        Me.GroupBox2.Controls.Add(Me.txtmoneyminus)
        Me.GroupBox2.Controls.Add(Me.txtmoneyplus)
        Me.GroupBox2.Controls.Add(Me.txthealthflash)
        Me.GroupBox2.Controls.Add(Me.txtminhealth)
        Me.GroupBox2.Controls.Add(Me.txtnormalhealth)
        Me.GroupBox2.Controls.Add(Me.txtmaxhealth)
        Me.GroupBox2.Controls.Add(Me.txtmaincolor)
        Me.GroupBox2.Location = New System.Drawing.Point(48, 408)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(433, 152)
        Me.GroupBox2.TabIndex = 115
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Code Colors:"
        '
        'txtdhud
        '
        Me.txtdhud.Location = New System.Drawing.Point(-31, 0)
        Me.txtdhud.Multiline = True
        Me.txtdhud.Name = "txtdhud"
        Me.txtdhud.Size = New System.Drawing.Size(503, 85)
        Me.txtdhud.TabIndex = 125
        Me.txtdhud.Text = resources.GetString("txtdhud.Text")
        '
        'txtsourcelogo
        '
        Me.txtsourcelogo.Location = New System.Drawing.Point(327, 122)
        Me.txtsourcelogo.Name = "txtsourcelogo"
        Me.txtsourcelogo.Size = New System.Drawing.Size(100, 20)
        Me.txtsourcelogo.TabIndex = 134
        '
        'txtcslogo
        '
        Me.txtcslogo.Location = New System.Drawing.Point(327, 97)
        Me.txtcslogo.Name = "txtcslogo"
        Me.txtcslogo.Size = New System.Drawing.Size(100, 20)
        Me.txtcslogo.TabIndex = 133
        '
        'txtchat
        '
        Me.txtchat.Location = New System.Drawing.Point(327, 71)
        Me.txtchat.Name = "txtchat"
        Me.txtchat.Size = New System.Drawing.Size(100, 20)
        Me.txtchat.TabIndex = 132
        '
        'txtt
        '
        Me.txtt.Location = New System.Drawing.Point(327, 45)
        Me.txtt.Name = "txtt"
        Me.txtt.Size = New System.Drawing.Size(100, 20)
        Me.txtt.TabIndex = 131
        '
        'txtct
        '
        Me.txtct.Location = New System.Drawing.Point(327, 19)
        Me.txtct.Name = "txtct"
        Me.txtct.Size = New System.Drawing.Size(100, 20)
        Me.txtct.TabIndex = 130
        '
        'txttimerflash
        '
        Me.txttimerflash.Location = New System.Drawing.Point(221, 122)
        Me.txttimerflash.Name = "txttimerflash"
        Me.txttimerflash.Size = New System.Drawing.Size(100, 20)
        Me.txttimerflash.TabIndex = 129
        '
        'txtdefuse
        '
        Me.txtdefuse.Location = New System.Drawing.Point(221, 97)
        Me.txtdefuse.Name = "txtdefuse"
        Me.txtdefuse.Size = New System.Drawing.Size(100, 20)
        Me.txtdefuse.TabIndex = 128
        '
        'txthostages
        '
        Me.txthostages.Location = New System.Drawing.Point(221, 71)
        Me.txthostages.Name = "txthostages"
        Me.txthostages.Size = New System.Drawing.Size(100, 20)
        Me.txthostages.TabIndex = 127
        '
        'txtc4flash
        '
        Me.txtc4flash.Location = New System.Drawing.Point(221, 45)
        Me.txtc4flash.Name = "txtc4flash"
        Me.txtc4flash.Size = New System.Drawing.Size(100, 20)
        Me.txtc4flash.TabIndex = 126
        '
        'txtc4
        '
        Me.txtc4.Location = New System.Drawing.Point(221, 19)
        Me.txtc4.Name = "txtc4"
        Me.txtc4.Size = New System.Drawing.Size(100, 20)
        Me.txtc4.TabIndex = 125
        '
        'txtscenario
        '
        Me.txtscenario.Location = New System.Drawing.Point(112, 122)
        Me.txtscenario.Name = "txtscenario"
        Me.txtscenario.Size = New System.Drawing.Size(100, 20)
        Me.txtscenario.TabIndex = 124
        '
        'txtdefusebar
        '
        Me.txtdefusebar.Location = New System.Drawing.Point(112, 97)
        Me.txtdefusebar.Name = "txtdefusebar"
        Me.txtdefusebar.Size = New System.Drawing.Size(100, 20)
        Me.txtdefusebar.TabIndex = 123
        '
        'txtbuyzone
        '
        Me.txtbuyzone.Location = New System.Drawing.Point(112, 71)
        Me.txtbuyzone.Name = "txtbuyzone"
        Me.txtbuyzone.Size = New System.Drawing.Size(100, 20)
        Me.txtbuyzone.TabIndex = 122
        '
        'txtmoneyminus
        '
        Me.txtmoneyminus.Location = New System.Drawing.Point(112, 45)
        Me.txtmoneyminus.Name = "txtmoneyminus"
        Me.txtmoneyminus.Size = New System.Drawing.Size(100, 20)
        Me.txtmoneyminus.TabIndex = 121
        '
        'txtmoneyplus
        '
        Me.txtmoneyplus.Location = New System.Drawing.Point(112, 19)
        Me.txtmoneyplus.Name = "txtmoneyplus"
        Me.txtmoneyplus.Size = New System.Drawing.Size(100, 20)
        Me.txtmoneyplus.TabIndex = 120
        '
        'txthealthflash
        '
        Me.txthealthflash.Location = New System.Drawing.Point(6, 122)
        Me.txthealthflash.Name = "txthealthflash"
        Me.txthealthflash.Size = New System.Drawing.Size(100, 20)
        Me.txthealthflash.TabIndex = 119
        '
        'txtminhealth
        '
        Me.txtminhealth.Location = New System.Drawing.Point(6, 97)
        Me.txtminhealth.Name = "txtminhealth"
        Me.txtminhealth.Size = New System.Drawing.Size(100, 20)
        Me.txtminhealth.TabIndex = 118
        '
        'txtnormalhealth
        '
        Me.txtnormalhealth.Location = New System.Drawing.Point(6, 71)
        Me.txtnormalhealth.Name = "txtnormalhealth"
        Me.txtnormalhealth.Size = New System.Drawing.Size(100, 20)
        Me.txtnormalhealth.TabIndex = 117
        '
        'txtmaxhealth
        '
        Me.txtmaxhealth.Location = New System.Drawing.Point(6, 45)
        Me.txtmaxhealth.Name = "txtmaxhealth"
        Me.txtmaxhealth.Size = New System.Drawing.Size(100, 20)
        Me.txtmaxhealth.TabIndex = 116
        '
        'txtmaincolor
        '
        Me.txtmaincolor.Location = New System.Drawing.Point(6, 19)
        Me.txtmaincolor.Name = "txtmaincolor"
        Me.txtmaincolor.Size = New System.Drawing.Size(100, 20)
        Me.txtmaincolor.TabIndex = 115
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdsourcelogo)
        Me.GroupBox1.Controls.Add(Me.cmdcslogo)
        Me.GroupBox1.Controls.Add(Me.cmdchat)
        Me.GroupBox1.Controls.Add(Me.cmdt)
        Me.GroupBox1.Controls.Add(Me.cmdct)
        Me.GroupBox1.Controls.Add(Me.cmdtimerflash)
        Me.GroupBox1.Controls.Add(Me.cmddefuse)
        Me.GroupBox1.Controls.Add(Me.cmdhostages)
        Me.GroupBox1.Controls.Add(Me.cmdc4flash)
        Me.GroupBox1.Controls.Add(Me.cmdc4)
        Me.GroupBox1.Controls.Add(Me.cmdscenario)
        Me.GroupBox1.Controls.Add(Me.cmddefusebar)
        Me.GroupBox1.Controls.Add(Me.cmdbuyzone)
        Me.GroupBox1.Controls.Add(Me.cmdmoneyminus)
        Me.GroupBox1.Controls.Add(Me.cmdmoneyplus)
        Me.GroupBox1.Controls.Add(Me.cmdnormalhealth)
        Me.GroupBox1.Controls.Add(Me.cmdhealthflash)
        Me.GroupBox1.Controls.Add(Me.cmdminhealth)
        Me.GroupBox1.Controls.Add(Me.cmdmaxhealth)
        Me.GroupBox1.Controls.Add(Me.cmdmaincolor)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 318)
        Me.GroupBox1.TabIndex = 92
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change Color:"
        '
        'cmdsourcelogo
        '
        Me.cmdsourcelogo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdsourcelogo.Location = New System.Drawing.Point(112, 279)
        Me.cmdsourcelogo.Name = "cmdsourcelogo"
        Me.cmdsourcelogo.Size = New System.Drawing.Size(100, 23)
        Me.cmdsourcelogo.TabIndex = 95
        Me.cmdsourcelogo.Text = "Source Logo"
        Me.cmdsourcelogo.UseVisualStyleBackColor = True
        '
        'cmdcslogo
        '
        Me.cmdcslogo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdcslogo.Location = New System.Drawing.Point(112, 251)
        Me.cmdcslogo.Name = "cmdcslogo"
        Me.cmdcslogo.Size = New System.Drawing.Size(100, 23)
        Me.cmdcslogo.TabIndex = 94
        Me.cmdcslogo.Text = "CS Logo"
        Me.cmdcslogo.UseVisualStyleBackColor = True
        '
        'cmdchat
        '
        Me.cmdchat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdchat.Location = New System.Drawing.Point(112, 222)
        Me.cmdchat.Name = "cmdchat"
        Me.cmdchat.Size = New System.Drawing.Size(100, 23)
        Me.cmdchat.TabIndex = 93
        Me.cmdchat.Text = "Chat"
        Me.cmdchat.UseVisualStyleBackColor = True
        '
        'cmdt
        '
        Me.cmdt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdt.Location = New System.Drawing.Point(112, 193)
        Me.cmdt.Name = "cmdt"
        Me.cmdt.Size = New System.Drawing.Size(100, 23)
        Me.cmdt.TabIndex = 92
        Me.cmdt.Text = "Terrorist"
        Me.cmdt.UseVisualStyleBackColor = True
        '
        'cmdct
        '
        Me.cmdct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdct.Location = New System.Drawing.Point(112, 164)
        Me.cmdct.Name = "cmdct"
        Me.cmdct.Size = New System.Drawing.Size(100, 23)
        Me.cmdct.TabIndex = 91
        Me.cmdct.Text = "Counter-Terrorist"
        Me.cmdct.UseVisualStyleBackColor = True
        '
        'cmdtimerflash
        '
        Me.cmdtimerflash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdtimerflash.Location = New System.Drawing.Point(112, 135)
        Me.cmdtimerflash.Name = "cmdtimerflash"
        Me.cmdtimerflash.Size = New System.Drawing.Size(100, 23)
        Me.cmdtimerflash.TabIndex = 90
        Me.cmdtimerflash.Text = "Timer Flash"
        Me.cmdtimerflash.UseVisualStyleBackColor = True
        '
        'cmddefuse
        '
        Me.cmddefuse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmddefuse.Location = New System.Drawing.Point(112, 106)
        Me.cmddefuse.Name = "cmddefuse"
        Me.cmddefuse.Size = New System.Drawing.Size(100, 23)
        Me.cmddefuse.TabIndex = 89
        Me.cmddefuse.Text = "Defuse"
        Me.cmddefuse.UseVisualStyleBackColor = True
        '
        'cmdhostages
        '
        Me.cmdhostages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdhostages.Location = New System.Drawing.Point(112, 77)
        Me.cmdhostages.Name = "cmdhostages"
        Me.cmdhostages.Size = New System.Drawing.Size(100, 23)
        Me.cmdhostages.TabIndex = 88
        Me.cmdhostages.Text = "Hostages"
        Me.cmdhostages.UseVisualStyleBackColor = True
        '
        'cmdc4flash
        '
        Me.cmdc4flash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdc4flash.Location = New System.Drawing.Point(112, 48)
        Me.cmdc4flash.Name = "cmdc4flash"
        Me.cmdc4flash.Size = New System.Drawing.Size(100, 23)
        Me.cmdc4flash.TabIndex = 87
        Me.cmdc4flash.Text = "C4 Flash"
        Me.cmdc4flash.UseVisualStyleBackColor = True
        '
        'cmdc4
        '
        Me.cmdc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdc4.Location = New System.Drawing.Point(112, 19)
        Me.cmdc4.Name = "cmdc4"
        Me.cmdc4.Size = New System.Drawing.Size(100, 23)
        Me.cmdc4.TabIndex = 86
        Me.cmdc4.Text = "C4"
        Me.cmdc4.UseVisualStyleBackColor = True
        '
        'cmdscenario
        '
        Me.cmdscenario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdscenario.Location = New System.Drawing.Point(6, 280)
        Me.cmdscenario.Name = "cmdscenario"
        Me.cmdscenario.Size = New System.Drawing.Size(100, 23)
        Me.cmdscenario.TabIndex = 85
        Me.cmdscenario.Text = "Scenario"
        Me.cmdscenario.UseVisualStyleBackColor = True
        '
        'cmddefusebar
        '
        Me.cmddefusebar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmddefusebar.Location = New System.Drawing.Point(6, 251)
        Me.cmddefusebar.Name = "cmddefusebar"
        Me.cmddefusebar.Size = New System.Drawing.Size(100, 23)
        Me.cmddefusebar.TabIndex = 84
        Me.cmddefusebar.Text = "Defuse Bar"
        Me.cmddefusebar.UseVisualStyleBackColor = True
        '
        'cmdbuyzone
        '
        Me.cmdbuyzone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdbuyzone.Location = New System.Drawing.Point(6, 222)
        Me.cmdbuyzone.Name = "cmdbuyzone"
        Me.cmdbuyzone.Size = New System.Drawing.Size(100, 23)
        Me.cmdbuyzone.TabIndex = 83
        Me.cmdbuyzone.Text = "Buy Zone"
        Me.cmdbuyzone.UseVisualStyleBackColor = True
        '
        'cmdmoneyminus
        '
        Me.cmdmoneyminus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdmoneyminus.Location = New System.Drawing.Point(6, 193)
        Me.cmdmoneyminus.Name = "cmdmoneyminus"
        Me.cmdmoneyminus.Size = New System.Drawing.Size(100, 23)
        Me.cmdmoneyminus.TabIndex = 82
        Me.cmdmoneyminus.Text = "Money Minus"
        Me.cmdmoneyminus.UseVisualStyleBackColor = True
        '
        'cmdmoneyplus
        '
        Me.cmdmoneyplus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdmoneyplus.Location = New System.Drawing.Point(6, 164)
        Me.cmdmoneyplus.Name = "cmdmoneyplus"
        Me.cmdmoneyplus.Size = New System.Drawing.Size(100, 23)
        Me.cmdmoneyplus.TabIndex = 81
        Me.cmdmoneyplus.Text = "Money Plus"
        Me.cmdmoneyplus.UseVisualStyleBackColor = True
        '
        'cmdnormalhealth
        '
        Me.cmdnormalhealth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdnormalhealth.Location = New System.Drawing.Point(6, 77)
        Me.cmdnormalhealth.Name = "cmdnormalhealth"
        Me.cmdnormalhealth.Size = New System.Drawing.Size(100, 23)
        Me.cmdnormalhealth.TabIndex = 80
        Me.cmdnormalhealth.Text = "Normal Health"
        Me.cmdnormalhealth.UseVisualStyleBackColor = True
        '
        'cmdhealthflash
        '
        Me.cmdhealthflash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdhealthflash.Location = New System.Drawing.Point(6, 135)
        Me.cmdhealthflash.Name = "cmdhealthflash"
        Me.cmdhealthflash.Size = New System.Drawing.Size(100, 23)
        Me.cmdhealthflash.TabIndex = 79
        Me.cmdhealthflash.Text = "Health Flash"
        Me.cmdhealthflash.UseVisualStyleBackColor = True
        '
        'cmdminhealth
        '
        Me.cmdminhealth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdminhealth.Location = New System.Drawing.Point(6, 106)
        Me.cmdminhealth.Name = "cmdminhealth"
        Me.cmdminhealth.Size = New System.Drawing.Size(100, 23)
        Me.cmdminhealth.TabIndex = 78
        Me.cmdminhealth.Text = "Min Health"
        Me.cmdminhealth.UseVisualStyleBackColor = True
        '
        'cmdmaxhealth
        '
        Me.cmdmaxhealth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdmaxhealth.Location = New System.Drawing.Point(6, 48)
        Me.cmdmaxhealth.Name = "cmdmaxhealth"
        Me.cmdmaxhealth.Size = New System.Drawing.Size(100, 23)
        Me.cmdmaxhealth.TabIndex = 77
        Me.cmdmaxhealth.Text = "Max Health"
        Me.cmdmaxhealth.UseVisualStyleBackColor = True
        '
        'cmdmaincolor
        '
        Me.cmdmaincolor.BackColor = System.Drawing.Color.Transparent
        Me.cmdmaincolor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdmaincolor.Location = New System.Drawing.Point(6, 19)
        Me.cmdmaincolor.Name = "cmdmaincolor"
        Me.cmdmaincolor.Size = New System.Drawing.Size(100, 23)
        Me.cmdmaincolor.TabIndex = 76
        Me.cmdmaincolor.Text = "Main Color"
        Me.cmdmaincolor.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(565, 388)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Defuse Bar"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 236)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(547, 52)
        Me.GroupBox10.TabIndex = 121
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Information:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(389, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "The in-game result is a slightly different then shown in the 'Quick Example' abov" & _
            "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtcode)
        Me.GroupBox12.Controls.Add(Me.txtdonder)
        Me.GroupBox12.Controls.Add(Me.txtdboven)
        Me.GroupBox12.Controls.Add(Me.txtpos)
        Me.GroupBox12.Controls.Add(Me.Button4)
        Me.GroupBox12.Controls.Add(Me.Button3)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 305)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(547, 65)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(6, 97)
        Me.txtcode.Multiline = True
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(253, 176)
        Me.txtcode.TabIndex = 5
        '
        'txtdonder
        '
        Me.txtdonder.Location = New System.Drawing.Point(6, 71)
        Me.txtdonder.Multiline = True
        Me.txtdonder.Name = "txtdonder"
        Me.txtdonder.Size = New System.Drawing.Size(100, 20)
        Me.txtdonder.TabIndex = 4
        Me.txtdonder.Text = resources.GetString("txtdonder.Text")
        '
        'txtdboven
        '
        Me.txtdboven.Location = New System.Drawing.Point(112, 71)
        Me.txtdboven.Multiline = True
        Me.txtdboven.Name = "txtdboven"
        Me.txtdboven.Size = New System.Drawing.Size(100, 20)
        Me.txtdboven.TabIndex = 3
        Me.txtdboven.Text = resources.GetString("txtdboven.Text")
        '
        'txtpos
        '
        Me.txtpos.Location = New System.Drawing.Point(78, 107)
        Me.txtpos.Name = "txtpos"
        Me.txtpos.Size = New System.Drawing.Size(100, 20)
        Me.txtpos.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(277, 23)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Apply"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(196, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Reset"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.bar)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 179)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(547, 51)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Quick Example:"
        '
        'bar
        '
        Me.bar.BackColor = System.Drawing.Color.Gold
        Me.bar.Location = New System.Drawing.Point(16, 19)
        Me.bar.Name = "bar"
        Me.bar.Size = New System.Drawing.Size(300, 8)
        Me.bar.TabIndex = 0
        Me.bar.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtbar2)
        Me.GroupBox9.Controls.Add(Me.bar2)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 83)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(547, 72)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Defuse Bar Height:"
        '
        'txtbar2
        '
        Me.txtbar2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbar2.Location = New System.Drawing.Point(508, 56)
        Me.txtbar2.Name = "txtbar2"
        Me.txtbar2.Size = New System.Drawing.Size(33, 13)
        Me.txtbar2.TabIndex = 2
        Me.txtbar2.Text = "8"
        '
        'bar2
        '
        Me.bar2.BackColor = System.Drawing.Color.White
        Me.bar2.Location = New System.Drawing.Point(6, 19)
        Me.bar2.Minimum = 1
        Me.bar2.Name = "bar2"
        Me.bar2.Size = New System.Drawing.Size(535, 45)
        Me.bar2.TabIndex = 0
        Me.bar2.Value = 8
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtbar1)
        Me.GroupBox8.Controls.Add(Me.bar1)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(547, 71)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Defuse Bar Lenght:"
        '
        'txtbar1
        '
        Me.txtbar1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbar1.Location = New System.Drawing.Point(508, 55)
        Me.txtbar1.Name = "txtbar1"
        Me.txtbar1.Size = New System.Drawing.Size(33, 13)
        Me.txtbar1.TabIndex = 4
        Me.txtbar1.Text = "300"
        '
        'bar1
        '
        Me.bar1.BackColor = System.Drawing.Color.White
        Me.bar1.Location = New System.Drawing.Point(6, 19)
        Me.bar1.Maximum = 500
        Me.bar1.Minimum = 10
        Me.bar1.Name = "bar1"
        Me.bar1.Size = New System.Drawing.Size(535, 45)
        Me.bar1.TabIndex = 0
        Me.bar1.TickFrequency = 10
        Me.bar1.Value = 300
        '
        'fontdialog
        '
        Me.fontdialog.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'hudtweaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 435)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "hudtweaker"
        Me.Text = "Hud Tweaker"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.bar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents colordialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdsourcelogo As System.Windows.Forms.Button
    Friend WithEvents cmdcslogo As System.Windows.Forms.Button
    Friend WithEvents cmdchat As System.Windows.Forms.Button
    Friend WithEvents cmdt As System.Windows.Forms.Button
    Friend WithEvents cmdct As System.Windows.Forms.Button
    Friend WithEvents cmdtimerflash As System.Windows.Forms.Button
    Friend WithEvents cmddefuse As System.Windows.Forms.Button
    Friend WithEvents cmdhostages As System.Windows.Forms.Button
    Friend WithEvents cmdc4flash As System.Windows.Forms.Button
    Friend WithEvents cmdc4 As System.Windows.Forms.Button
    Friend WithEvents cmdscenario As System.Windows.Forms.Button
    Friend WithEvents cmddefusebar As System.Windows.Forms.Button
    Friend WithEvents cmdbuyzone As System.Windows.Forms.Button
    Friend WithEvents cmdmoneyminus As System.Windows.Forms.Button
    Friend WithEvents cmdmoneyplus As System.Windows.Forms.Button
    Friend WithEvents cmdnormalhealth As System.Windows.Forms.Button
    Friend WithEvents cmdhealthflash As System.Windows.Forms.Button
    Friend WithEvents cmdminhealth As System.Windows.Forms.Button
    Friend WithEvents cmdmaxhealth As System.Windows.Forms.Button
    Friend WithEvents cmdmaincolor As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtmaincolor As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtsourcelogo As System.Windows.Forms.TextBox
    Friend WithEvents txtcslogo As System.Windows.Forms.TextBox
    Friend WithEvents txtchat As System.Windows.Forms.TextBox
    Friend WithEvents txtt As System.Windows.Forms.TextBox
    Friend WithEvents txtct As System.Windows.Forms.TextBox
    Friend WithEvents txttimerflash As System.Windows.Forms.TextBox
    Friend WithEvents txtdefuse As System.Windows.Forms.TextBox
    Friend WithEvents txthostages As System.Windows.Forms.TextBox
    Friend WithEvents txtc4flash As System.Windows.Forms.TextBox
    Friend WithEvents txtc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtscenario As System.Windows.Forms.TextBox
    Friend WithEvents txtdefusebar As System.Windows.Forms.TextBox
    Friend WithEvents txtbuyzone As System.Windows.Forms.TextBox
    Friend WithEvents txtmoneyminus As System.Windows.Forms.TextBox
    Friend WithEvents txtmoneyplus As System.Windows.Forms.TextBox
    Friend WithEvents txthealthflash As System.Windows.Forms.TextBox
    Friend WithEvents txtminhealth As System.Windows.Forms.TextBox
    Friend WithEvents txtnormalhealth As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxhealth As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtcodeboven As System.Windows.Forms.TextBox
    Friend WithEvents txtcodeonder As System.Windows.Forms.TextBox
    Friend WithEvents txtcodemidden As System.Windows.Forms.TextBox
    Friend WithEvents txtcodeaf As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents fontdialog As System.Windows.Forms.FontDialog
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents lblfont As System.Windows.Forms.Label
    Friend WithEvents txtcodeonder2 As System.Windows.Forms.TextBox
    Friend WithEvents txtfontsize As System.Windows.Forms.TextBox
    Friend WithEvents txtfontcode As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtdhud As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents bar1 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents bar2 As System.Windows.Forms.TrackBar
    Friend WithEvents txtbar2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents bar As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtpos As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents txtdonder As System.Windows.Forms.TextBox
    Friend WithEvents txtdboven As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtbar1 As System.Windows.Forms.TextBox
End Class
