Imports System.IO
Public Class Console_Fix
    Private Function ReadTextFile(ByVal sFileName As String) As String

        Try

            Dim sContents As String

            ' FileShare.Read lets other readers open the file while this read runs.
            Dim fsInput As FileStream = New FileStream(sFileName, _
               FileMode.Open, FileAccess.Read, FileShare.Read)

            Dim srInput As StreamReader = New StreamReader(fsInput)

            sContents = srInput.ReadToEnd

            srInput.Close()

            fsInput.Close()

            Return sContents
        Catch
            txt1.Text = "Unable to read autoexec.cfg"
        End Try

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Nothing picked, a typed key or a blank line of the list gives no key name to bind.
        If box1.SelectedItem = "" Then
            MsgBox("Select a key from the list first!", MsgBoxStyle.Exclamation, "Select Key")
            Exit Sub
        End If

        Dim console As String

        console = ReadTextFile(My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg")
        ' A missing autoexec.cfg reads as Nothing and a new one is written; one that exists but
        ' can't be read is left as it is.
        If console Is Nothing AndAlso File.Exists(My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg") Then
            MsgBox(txt1.Text, MsgBoxStyle.Exclamation, "Read Error")
            Exit Sub
        End If

        ' txt1 holds exactly what gets written to disk: a header, the old content, then the bind
        ' line.
        txt1.Text = "// Console Fixed by Solnenix's Cs Tweaker" & vbNewLine & console & vbNewLine & "Bind " & My.Settings.vbquote & box1.SelectedItem & My.Settings.vbquote & " " & My.Settings.vbquote & "toggleconsole" & My.Settings.vbquote
        txthelp.Text = "You have to restart Counter-Strike Source, after restarting this function will work."
        Try
            Dim appendedFile As String = My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg"
            ' False overwrites the file, so its old content survives only through the copy built
            ' into txt1 above.
            Dim streamWriter As StreamWriter = New StreamWriter(appendedFile, False)
            streamWriter.Write(txt1.Text)
            streamWriter.Close()
            MsgBox("Console fixed! You need to restart Counter-Strike Source.", MsgBoxStyle.Information, "Succes!")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Read Error")
        End Try
    End Sub
End Class
