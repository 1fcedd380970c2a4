<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Console_Fix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Console_Fix))
        Me.box1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txthelp = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'box1
        '
        Me.box1.DropDownHeight = 165
        Me.box1.FormattingEnabled = True
        Me.box1.IntegralHeight = False
        Me.box1.Items.AddRange(New Object() {"F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "", "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", "", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", "", "'", "-", "=", "]", "[", "\", "", "'", "/", ",", "backspace", "tab", "shift", "enter", "escape", "pause", "ctrl", "alt", "space", "uparrow", "downarrow", "rightarrow", "leftarrow", "ins", "home", "pgup", "pgdn", "del", "end", "kp_uparrow", "kp_pgup", "kp_leftarrow", "kp_5", "kp_end", "kp_downarrow", "kp_pgdn", "kp_enter", "kp_ins", "kp_del", "kp_slash", "kp_minus", "kp_plus", "mouse1", "mouse2", "mouse3", "mouse4", "mouse5", "mwheelup", "mwheeldown", "capslock"})
        Me.box1.Location = New System.Drawing.Point(15, 28)
        Me.box1.Name = "box1"
        Me.box1.Size = New System.Drawing.Size(111, 21)
        Me.box1.TabIndex = 0
        Me.box1.Text = "Select Key"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "What key would be your new console key ?"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(132, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Fix"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(59, 129)
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(94, 21)
        Me.txt1.TabIndex = 4
        '
        'txthelp
        '
        Me.txthelp.Location = New System.Drawing.Point(88, 203)
        Me.txthelp.Multiline = True
        Me.txthelp.Name = "txthelp"
        Me.txthelp.Size = New System.Drawing.Size(94, 21)
        Me.txthelp.TabIndex = 5
        '
        'Console_Fix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 62)
        Me.Controls.Add(Me.txthelp)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.box1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Console_Fix"
        Me.Text = "Console Fix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents box1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txthelp As System.Windows.Forms.TextBox

End Class
