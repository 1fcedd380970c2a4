' Lets the user set the game folder, a function choice and a preview flag, all kept in
' My.Settings, and back up or restore autoexec.cfg under that folder's cstrike/cfg directory.
' Options_Load copies the settings into the controls, and the handlers write changes back. Button4
' copies autoexec.cfg to Copy_Original_autoexec.cfg and records backup as "1", which enables the
' restore button, Button3. Button3 copies the backup back over autoexec.cfg. Both read through
' ReadTextFile and stop when it returns Nothing.
Imports System.IO

Public Class Options

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.cstrikefolder = txtcstrike.Text
        Close()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtcstrike.Text = My.Settings.cstrikefolder
        cbofunction.SelectedItem = My.Settings.function2
        ' The restore button is enabled here only once a backup has been recorded.
        If My.Settings.backup = "1" Then
            Button3.Enabled = True
        End If
        ' Any value other than "Yes", including an unset one, leaves the box unchecked.
        If My.Settings.preview = "Yes" Then
            cbpreview.Checked = True
        Else
            cbpreview.Checked = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim originalbackup As String
        originalbackup = ReadTextFile(My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg")
        ' Nothing means the read failed and a message was already shown, so the existing backup is
        ' not overwritten.
        If originalbackup Is Nothing Then Exit Sub
        txt1.Text = originalbackup
        Try
            Dim sFilePath As String = My.Settings.cstrikefolder & "/cstrike/cfg/Copy_Original_autoexec.cfg"
            ' Append is False, so a second backup replaces the first one.
            Dim sw As New StreamWriter(sFilePath, False)
            sw.Write(txt1.Text)
            sw.Close()
            MsgBox("A back-up of your original autoexec.cfg is made!", MsgBoxStyle.OkOnly, "Back-Up")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Read Error")
            ' Leaving here keeps the backup flag unset when the copy could not be written.
            Exit Sub
        End Try
        My.Settings.backup = "1"
        If My.Settings.backup = "1" Then
            Button3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the file read-only and lets other readers share it. On any exception it shows a
    ''' message, and the result is never assigned, so callers get Nothing.
    ''' </summary>
    Private Function ReadTextFile(ByVal sFileName As String) As String
        Try
            Dim sInput As String
            Dim oFile As New IO.FileStream(sFileName, _
            IO.FileMode.Open, _
            IO.FileAccess.Read, _
            IO.FileShare.Read)
            Dim oRead As New IO.StreamReader(oFile)
            sInput = oRead.ReadToEnd
            oRead.Close()
            oFile.Close()

            ReadTextFile = sInput
        Catch
            MsgBox("Read Error: There was no config found, try again!", MsgBoxStyle.Exclamation, "Setting!")
        End Try

    End Function

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancelling the dialog leaves both the text box and the saved folder unchanged.
        If browse1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        txtcstrike.Text = browse1.SelectedPath
        ' The folder is saved at once, while Button2 saves whatever is in the text box when the
        ' form closes.
        My.Settings.cstrikefolder = txtcstrike.Text

        MsgBox("This setting is very important, please check again to see if you selected the right directory! If you selected the right directory, you can continue.", MsgBoxStyle.Information, "Counter-Strike Source Directory!")


    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim writebackup As String
        writebackup = ReadTextFile(My.Settings.cstrikefolder & "/cstrike/cfg/Copy_Original_autoexec.cfg")
        ' If there is no backup file, autoexec.cfg is left untouched.
        If writebackup Is Nothing Then Exit Sub
        txt11.Text = writebackup
        Try
            Dim sFilePath As String = My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg"
            ' This overwrites autoexec.cfg entirely with the backup's contents.
            Dim sw As New StreamWriter(sFilePath, False)
            sw.Write(txt11.Text)
            sw.Close()
            MsgBox("The back-up you made before is now back your autoexec.cfg!", MsgBoxStyle.Information, "Succes!")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Read Error")
        End Try
    End Sub

    Private Sub cbofunction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbofunction.SelectedIndexChanged
        My.Settings.function2 = cbofunction.SelectedItem
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        My.Settings.miceerst = ""
        MsgBox("You can start Mic Music now, and the activation button will appear!", MsgBoxStyle.Exclamation, "Activation")
    End Sub

    Private Sub cbpreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbpreview.CheckedChanged
        ' Stores "Yes" or "No", the values that Options_Load reads back.
        If cbpreview.Checked = True Then
            My.Settings.preview = "Yes"
        End If
        If cbpreview.Checked = False Then
            My.Settings.preview = "No"
        End If
    End Sub
End Class
