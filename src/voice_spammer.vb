''' <summary>
''' Sets up in-game playback of a chosen WAV file by writing files under the game folder held in
''' My.Settings.cstrikefolder. Choosing a file copies it to voice_input.wav in that folder and may
''' preview it first. The bind button writes music.cfg, which binds the entered key to ToggleSound.
''' Activation appends "exec music.cfg" to autoexec.cfg. An empty miceerst setting marks activation
''' as not done, so on load the user is warned and the activate button is shown; a successful
''' activation sets the setting and hides the button.
''' </summary>
Public Class voice_spammer
    ''' <summary>
    ''' When the file can't be opened or read, the return value is never assigned, so the function
    ''' returns Nothing and cmdactivate_Click tests for that.
    ''' </summary>
    Private Function ReadTextFile(ByVal sFileName As String) As String
        Try
            Dim strReturn As String
            Dim objStream As New System.IO.FileStream(sFileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
            Dim objReader As New System.IO.StreamReader(objStream)
            strReturn = objReader.ReadToEnd()
            objReader.Close()
            objStream.Close()
            ReadTextFile = strReturn
        Catch
            ' Make sure we alert the user to the error.
            txtnul.Text = "Unable to read autoexec.cfg, a new autoexec.cfg was made and the script was copied to the new autoexec.cfg!"
        End Try
    End Function
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancelling the dialog leaves the path box and the copied file unchanged.
        If open1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        txtpath.Text = open1.FileName
        ' The preview plays when the setting is "Yes" or empty, so an unset preference counts as
        ' on.
        If My.Settings.preview = "Yes" Then
            My.Computer.Audio.Play(txtpath.Text)
        End If
        If My.Settings.preview = "" Then
            My.Computer.Audio.Play(txtpath.Text)
        End If
        ' Overwrites any earlier voice_input.wav, so only the latest chosen file is kept.
        IO.File.Copy(txtpath.Text, My.Settings.cstrikefolder & "\voice_input.wav", True)
    End Sub
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Text holds the key whether it is picked from the list or typed.
        Dim tekst = cbokey.Text
        ' With the key "k", the first line binds k to ToggleSound, with vbquote around each
        ' argument, and the echo line reads "Press k to play the .wav file".
        txtcodeg.Text = "bind " & My.Settings.vbquote & tekst & My.Settings.vbquote & " " & My.Settings.vbquote & "ToggleSound" & My.Settings.vbquote & vbNewLine & "echo " & My.Settings.vbquote & "Press " & tekst & " to play the .wav file" & My.Settings.vbquote
        ' The fixed text from txtcodeboven comes before the generated bind lines.
        txtcode.Text = txtcodeboven.Text & vbNewLine & txtcodeg.Text
        Try
            Dim filename As String
            filename = My.Settings.cstrikefolder & "/cstrike/cfg/music.cfg"
            Dim SW As System.IO.StreamWriter
            ' Opening with append set to False rewrites music.cfg, so it holds only the most
            ' recent bind.
            SW = New System.IO.StreamWriter(filename, False)


            SW.Write(txtcode.Text)

            SW.Close()

            MsgBox("You can now play the .wav file in game!", MsgBoxStyle.Information, "Succes!")
        Catch vError As Exception
            MsgBox(vError.Message, MsgBoxStyle.Exclamation, "Read Error")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        musicinfo.Show()
    End Sub
    Private Sub voice_spammer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.miceerst = "" Then MsgBox("This is the first time you use this function! You have to click on the activation button, otherwise this function will not work! You only need to activate once!.", MsgBoxStyle.Exclamation, "Activate!")
        If My.Settings.miceerst = "" Then cmdactivate.Visible = True
    End Sub
    Private Sub cmdactivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdactivate.Click
        ' A missing autoexec.cfg reads as Nothing, which concatenates as empty text, so a new one
        ' holds only the exec line; one that exists but can't be read is left as it is.
        Dim configtekst = ReadTextFile(My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg")
        ' Nothing plus an existing file means a read failure rather than a missing file.
        If configtekst Is Nothing AndAlso IO.File.Exists(My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg") Then
            MsgBox("Unable to read autoexec.cfg", MsgBoxStyle.Exclamation, "Read Error")
            Exit Sub
        End If
        ' Existing autoexec text is kept, and the exec line is added after a newline.
        txtconfig.Text = configtekst & vbNewLine & "exec music.cfg"
        Try
            Dim filename As String
            filename = My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg"
            Dim SW As System.IO.StreamWriter
            SW = New System.IO.StreamWriter(filename, False)
            SW.Write(txtconfig.Text)
            SW.Close()

        Catch vError As Exception
            MsgBox(vError.Message, MsgBoxStyle.Exclamation, "Read Error")
            Exit Sub
        End Try
        ' The flag is stored only after the write, so a failed activation is offered again.
        My.Settings.miceerst = "....."
        cmdactivate.Visible = False
    End Sub
End Class
