' Lets the user pick HUD colours, a font and a bar size on a form, then writes them as key/value
' text into resource files under the folder stored in My.Settings.cstrikefolder. Each colour
' button runs the shared ColorDialog and stores the choice in its own text box as an "R G B A"
' string, and the Load handler fills those text boxes with starting values. Apply reads every
' colour text box and the font block built by the font button, joins them with fixed header and
' footer text boxes, and overwrites ClientScheme.res. The two scroll bars resize a preview control
' and keep their values in text boxes, which the bar button turns into lines for HudLayout.res.
' The text boxes are the only state the handlers share, so each file reflects whatever they hold
' when its write button is pressed.
Imports System.Drawing.Color
Imports System.IO

Imports System.Drawing.Drawing2D


Public Class hudtweaker
    ''' <summary>
    ''' Uses whatever colour the dialog holds once it closes, whether the user confirmed or
    ''' cancelled. The red, green and blue bytes become decimal text, and the fourth part is always
    ''' 225, whatever alpha the picked colour has. Picking pure red gives "255 0 0 225". This text
    ''' box feeds the HudColor line that cmdApply writes.
    ''' </summary>
    Private Sub cmdmaincolor_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmaincolor.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtmaincolor.Text = Combined
        ' The shared preview label takes the last colour picked by any colour button, not a colour
        ' tied to this field.
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudMaxHealthColor line.
    ''' </summary>
    Private Sub cmdmaxhealth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmaxhealth.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtmaxhealth.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudHealthNormal line.
    ''' </summary>
    Private Sub cmdnormalhealth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnormalhealth.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtnormalhealth.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudMinHealthColor line.
    ''' </summary>
    Private Sub cmdminhealth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdminhealth.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtminhealth.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudHealthFlash line.
    ''' </summary>
    Private Sub cmdhealthflash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdhealthflash.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txthealthflash.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudMoneyPlus line.
    ''' </summary>
    Private Sub cmdmoneyplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmoneyplus.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtmoneyplus.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudMoneyMinus line.
    ''' </summary>
    Private Sub cmdmoneyminus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmoneyminus.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtmoneyminus.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HudShopColor line.
    ''' </summary>
    Private Sub cmdbuyzone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbuyzone.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtbuyzone.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the ProgressBarColor line.
    ''' </summary>
    Private Sub cmddefusebar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddefusebar.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtdefusebar.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the ScenarioColor line.
    ''' </summary>
    Private Sub cmdscenario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdscenario.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtscenario.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the C4Color line.
    ''' </summary>
    Private Sub cmdc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdc4.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtc4.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the C4FlashColor line.
    ''' </summary>
    Private Sub cmdc4flash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdc4flash.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtc4flash.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the HostagesColor line.
    ''' </summary>
    Private Sub cmdhostages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdhostages.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txthostages.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the DefuseColor line.
    ''' </summary>
    Private Sub cmddefuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddefuse.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtdefuse.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the TimerFlash line.
    ''' </summary>
    Private Sub cmdtimerflash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdtimerflash.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txttimerflash.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the CTColor line.
    ''' </summary>
    Private Sub cmdct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdct.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtct.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the TerroColor line.
    ''' </summary>
    Private Sub cmdt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdt.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtt.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the ChatColor line.
    ''' </summary>
    Private Sub cmdchat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdchat.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtchat.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the CSLogoColor line.
    ''' </summary>
    Private Sub cmdcslogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcslogo.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        A = "225"
        Combined = R & " " & G & " " & B & " " & A
        txtcslogo.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Same steps as the main colour button; the result feeds the SourceLogoColor line.
    ''' </summary>
    Private Sub cmdsourcelogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsourcelogo.Click
        colordialog1.ShowDialog()
        Dim R, G, B, Combined, A As String
        R = colordialog1.Color.R.ToString()
        G = colordialog1.Color.G.ToString()
        B = colordialog1.Color.B.ToString()
        ' Only this field uses 80 as the fourth part, which matches the starting value set on
        ' load, so picking white gives "255 255 255 80".
        A = "80"
        Combined = R & " " & G & " " & B & " " & A
        txtsourcelogo.Text = Combined
        lblfont.ForeColor = colordialog1.Color
        lblfont.Visible = True
    End Sub
    ''' <summary>
    ''' Fills every colour text box when the form loads, so pressing Apply without picking anything
    ''' still writes a full set of values. Each value is four space-separated numbers in the same R
    ''' G B A order that the colour buttons produce.
    ''' </summary>
    Private Sub hudtweaker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//l/////////// SETBOX ////////////////////
        txtmaincolor.Text = "255 175 0 255"
        txtmaxhealth.Text = "255 175 0 255"
        txtnormalhealth.Text = "255 175 0 255"
        txthealthflash.Text = "255 0 0 255"
        txtminhealth.Text = "255 0 0 255"
        txtmoneyplus.Text = "0 255 0 255"
        txtmoneyminus.Text = "255 0 0 255"
        txtc4flash.Text = "255 0 0 255"
        txtbuyzone.Text = "0 255 0 255"
        txtdefuse.Text = "0 255 0 255"
        txtcslogo.Text = "255 255 255 255"
        txtdefusebar.Text = "255 175 0 255"
        txtscenario.Text = "255 175 0 255"
        txtt.Text = "255 64 64 255"
        txtct.Text = "153 204 255 255"
        txttimerflash.Text = "255 0 0 255"
        txthostages.Text = "0 255 0 255"
        txtchat.Text = "255 176 0 255"
        txtc4.Text = "0 255 0 255"
        txtsourcelogo.Text = "255 255 255 80"
        '///////////////////////////////////////////////////////////////////
    End Sub
    ''' <summary>
    ''' Builds one line per colour text box, twenty in all. Each line is the quoted key, five spaces
    ''' and the quoted text box value, with My.Settings.vbquote placed on both sides of each. For
    ''' example, the default main colour becomes the HudColor key followed by "255 175 0 255" in the
    ''' same quoting. The ChatColor line has no trailing break; the join below supplies the break
    ''' before the next block.
    ''' </summary>
    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        '///////////////GEDEEELTE ZODAT HET AAN DE USER GE-update-T wordt //////////
        Me.txtcodemidden.Text = "" & My.Settings.vbquote & "HudColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtmaincolor.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudMaxHealthColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtmaxhealth.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudMinHealthColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtminhealth.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudHealthFlash" & My.Settings.vbquote & "     " & My.Settings.vbquote & txthealthflash.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudHealthNormal" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtnormalhealth.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudMoneyPlus" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtmoneyplus.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudMoneyMinus" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtmoneyminus.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HudShopColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtbuyzone.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "ProgressBarColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtdefusebar.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "ScenarioColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtscenario.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "C4Color" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtc4.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "C4FlashColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtc4flash.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "HostagesColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txthostages.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "DefuseColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtdefuse.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "TimerFlash" & My.Settings.vbquote & "     " & My.Settings.vbquote & txttimerflash.Text & My.Settings.vbquote & vbCrLf & _
         "" & My.Settings.vbquote & "CTColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtct.Text & My.Settings.vbquote & vbCrLf & _
         "" & My.Settings.vbquote & "TerroColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtt.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "CSLogoColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtcslogo.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "SourceLogoColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtsourcelogo.Text & My.Settings.vbquote & vbCrLf & _
         "" & My.Settings.vbquote & "ChatColor" & My.Settings.vbquote & "     " & My.Settings.vbquote & txtchat.Text & My.Settings.vbquote


        ' Assembles the whole file in a fixed order, each part separated by a line break: header
        ' text, the colour block, middle text, the font block and closing text. The font block is
        ' whatever txtfontcode holds at this moment, so a chosen font appears only if the font
        ' button was used first.
        Me.txtcodeaf.Text = Me.txtcodeboven.Text & vbCrLf & Me.txtcodemidden.Text & vbCrLf & Me.txtcodeonder.Text & vbCrLf & Me.txtfontcode.Text & vbCrLf & Me.txtcodeonder2.Text

        ' A failure to create or write the file is reported in a message box, and the handler then
        ' ends without rethrowing.
        Try
            Dim bestand As String
            ' The target is resource\ClientScheme.res inside the cstrike subfolder of the folder
            ' saved in settings.
            bestand = My.Settings.cstrikefolder & "\cstrike\resource\ClientScheme.res"
            ' False means overwrite, so any existing file is replaced entirely by the assembled
            ' text instead of being appended to.
            Dim Writer1 As New StreamWriter(bestand, False)
            Writer1.Write(Me.txtcodeaf.Text)
            Writer1.Close()
            ' Reached only after Write and Close finish without throwing.
            MsgBox("Custom hud applied to counter-strike source!", MsgBoxStyle.Information, "Succes!")
        Catch Exception As System.Exception
            'No text is displayed, just show the excepiton message.
            MsgBox(Exception.Message, MsgBoxStyle.Exclamation, "Read Error")
        End Try
    End Sub
    ''' <summary>
    ''' Takes the font dialog's font whether or not the user confirmed it. The name and point size
    ''' go into text boxes, and txtfontcode gets two lines: the quoted key "name" followed directly
    ''' by the quoted font name, then "tall" followed by the quoted size, with no space between key
    ''' and value. A 12 point font gives a size text of "12"; fractional sizes such as 8.25 keep
    ''' their decimals.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fontdialog.ShowDialog()
        lblfont.Font = fontdialog.Font
        lblfont.Visible = True
        txt1.Text = fontdialog.Font.Name
        ' Font.Size is a Single that converts to text implicitly, so its decimal format follows
        ' the current culture.
        txtfontsize.Text = fontdialog.Font.Size
        txtfontcode.Text = "" & My.Settings.vbquote & "name" & My.Settings.vbquote & My.Settings.vbquote & txt1.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "tall" & My.Settings.vbquote & My.Settings.vbquote & txtfontsize.Text & My.Settings.vbquote


    End Sub
    ''' <summary>
    ''' Replaces the whole ClientScheme.res with the contents of txtdhud, passing through txtcodeaf
    ''' so that box shows what was written. Unlike Apply, this handler uses none of the colour or
    ''' font text boxes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.txtcodeaf.Text = Me.txtdhud.Text
        Try
            Dim bestand As String
            bestand = My.Settings.cstrikefolder & "\cstrike\resource\ClientScheme.res"
            Dim Writer1 As New StreamWriter(bestand, False)
            Writer1.Write(Me.txtcodeaf.Text)
            Writer1.Close()
            MsgBox("Deleted custom hud!", MsgBoxStyle.Information, "Delete")
        Catch Exception As System.Exception
            'No text is displayed, just show the excepiton message.
            MsgBox(Exception.Message, MsgBoxStyle.Exclamation, "Read Error")
        End Try


    End Sub
    ''' <summary>
    ''' The scroll value is stored as text first and the width is read back from that text, so
    ''' txtbar1 always holds the width that Button4 writes out.
    ''' </summary>
    Private Sub bar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bar1.Scroll
        txtbar1.Text = bar1.Value
        bar.Width = txtbar1.Text

    End Sub
    ''' <summary>
    ''' Same pattern for height: txtbar2 keeps the value that Button4 writes as the tall entry.
    ''' </summary>
    Private Sub bar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bar2.Scroll
        txtbar2.Text = bar2.Value
        bar.Height = txtbar2.Text

    End Sub
    ''' <summary>
    ''' Restores a width of 300 and a height of 8 on the scroll bars, their text boxes and the
    ''' preview control. The text boxes are set directly because assigning Value in code does not
    ''' raise Scroll.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        bar1.Value = 300
        bar2.Value = 8
        txtbar1.Text = "300"
        txtbar2.Text = "8"

        bar.Width = 300
        bar.Height = 8

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Centres the bar by offsetting it left by half its width. The text converts to a number
        ' for the division, so a width of "300" gives "c-150", and an odd width such as 301 gives
        ' a fractional offset.
        txtpos.Text = "c-" & txtbar1.Text / 2
        ' Places the bar settings between the fixed text in txtdboven and txtdonder. Each line is
        ' a quoted key, four spaces and a quoted value, and BorderThickness is always written as
        ' 1.
        txtcode.Text = "" & txtdboven.Text & vbCrLf & _
        "" & My.Settings.vbquote & "xpos" & My.Settings.vbquote & "    " & My.Settings.vbquote & txtpos.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "wide" & My.Settings.vbquote & "    " & My.Settings.vbquote & txtbar1.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "tall" & My.Settings.vbquote & "    " & My.Settings.vbquote & txtbar2.Text & My.Settings.vbquote & vbCrLf & _
        "" & My.Settings.vbquote & "BorderThickness" & My.Settings.vbquote & "    " & My.Settings.vbquote & "1" & My.Settings.vbquote & vbCrLf & _
        "" & txtdonder.Text
        ' Writes to scripts\HudLayout.res, not ClientScheme.res, and overwrites it. Errors are
        ' shown in a message box, as in the other write handlers.
        Try
            Dim bestand As String
            bestand = My.Settings.cstrikefolder & "\cstrike\scripts\HudLayout.res"
            Dim Writer1 As New StreamWriter(bestand, False)
            Writer1.Write(Me.txtcode.Text)
            Writer1.Close()
            MsgBox("Custom defuse bar applied to counter-strike source!", MsgBoxStyle.Information, "Succes!")
        Catch Exception As System.Exception
            'No text is displayed, just show the excepiton message.
            MsgBox(Exception.Message, MsgBoxStyle.Exclamation, "Read Error")
        End Try


    End Sub
End Class
