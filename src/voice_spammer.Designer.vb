<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class voice_spammer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(voice_spammer))
        Me.open1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtpath = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtconfig = New System.Windows.Forms.TextBox()
        Me.txtnul = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbokey = New System.Windows.Forms.ComboBox()
        Me.txtcodeboven = New System.Windows.Forms.TextBox()
        Me.txtcodeg = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmdactivate = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'open1
        '
        Me.open1.FileName = "OpenFileDialog1"
        Me.open1.Filter = "WAV File (*.wav)|*.wav"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.txtpath)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(421, 79)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select File:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(6, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'txtpath
        '
        Me.txtpath.Location = New System.Drawing.Point(6, 19)
        Me.txtpath.Name = "txtpath"
        Me.txtpath.Size = New System.Drawing.Size(407, 20)
        Me.txtpath.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(338, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "File"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtconfig
        '
        Me.txtconfig.Location = New System.Drawing.Point(18, 369)
        Me.txtconfig.Multiline = True
        Me.txtconfig.Name = "txtconfig"
        Me.txtconfig.Size = New System.Drawing.Size(415, 17)
        Me.txtconfig.TabIndex = 2
        '
        'txtnul
        '
        Me.txtnul.Location = New System.Drawing.Point(18, 392)
        Me.txtnul.Name = "txtnul"
        Me.txtnul.Size = New System.Drawing.Size(407, 20)
        Me.txtnul.TabIndex = 5
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(21, 373)
        Me.txtcode.Multiline = True
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(407, 57)
        Me.txtcode.TabIndex = 7
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.cbokey)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(421, 55)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Keypress:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 155)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Apply"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "When you press this key in game, the .wav file will play!"
        '
        'cbokey
        '
        Me.cbokey.FormattingEnabled = True
        Me.cbokey.Items.AddRange(New Object() {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", "", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", "", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "", "'", "-", "=", "]", "[", "\", "", "'", "/", ",", "backspace", "tab", "shift", "enter", "escape", "pause", "ctrl", "alt", "space", "uparrow", "downarrow", "rightarrow", "leftarrow", "ins", "home", "pgup", "pgdn", "del", "end", "kp_uparrow", "kp_pgup", "kp_leftarrow", "kp_5", "kp_end", "kp_downarrow", "kp_pgdn", "kp_enter", "kp_ins", "kp_del", "kp_slash", "kp_minus", "kp_plus", "mouse1", "mouse2", "mouse3", "mouse4", "mouse5", "mwheelup", "mwheeldown", "capslock"})
        Me.cbokey.Location = New System.Drawing.Point(297, 23)
        Me.cbokey.Name = "cbokey"
        Me.cbokey.Size = New System.Drawing.Size(116, 21)
        Me.cbokey.TabIndex = 9
        Me.cbokey.Text = "a"
        '
        'txtcodeboven
        '
        Me.txtcodeboven.Location = New System.Drawing.Point(18, 373)
        Me.txtcodeboven.Multiline = True
        Me.txtcodeboven.Name = "txtcodeboven"
        Me.txtcodeboven.Size = New System.Drawing.Size(407, 39)
        Me.txtcodeboven.TabIndex = 9
        Me.txtcodeboven.Text = resources.GetString("txtcodeboven.Text")
        '
        'txtcodeg
        '
        Me.txtcodeg.Location = New System.Drawing.Point(18, 392)
        Me.txtcodeg.Multiline = True
        Me.txtcodeg.Name = "txtcodeg"
        Me.txtcodeg.Size = New System.Drawing.Size(407, 88)
        Me.txtcodeg.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "More Information"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmdactivate
        '
        Me.cmdactivate.Location = New System.Drawing.Point(173, 158)
        Me.cmdactivate.Name = "cmdactivate"
        Me.cmdactivate.Size = New System.Drawing.Size(134, 23)
        Me.cmdactivate.TabIndex = 13
        Me.cmdactivate.Text = "Activate!"
        Me.cmdactivate.UseVisualStyleBackColor = True
        Me.cmdactivate.Visible = False
        '
        'voice_spammer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 188)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmdactivate)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtcodeg)
        Me.Controls.Add(Me.txtcodeboven)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.txtnul)
        Me.Controls.Add(Me.txtconfig)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "voice_spammer"
        Me.Text = "Mic Music"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents open1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtpath As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtconfig As System.Windows.Forms.TextBox
    Friend WithEvents txtnul As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbokey As System.Windows.Forms.ComboBox
    Friend WithEvents txtcodeboven As System.Windows.Forms.TextBox
    Friend WithEvents txtcodeg As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmdactivate As System.Windows.Forms.Button
End Class
