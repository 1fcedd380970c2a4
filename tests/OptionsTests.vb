Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class OptionsTests
    Inherits FormTest

    <Fact>
    Public Sub GameFolderFromBrowseOrTypedIsSavedAndKeptAcrossRestart()
        Dim options = My.Forms.Options
        Show(options)
        ' Preset so that confirming the folder dialog with OK returns the test's game folder.
        options.browse1.SelectedPath = Game
        ' Cleared first, so the assertion below shows the browse set the folder.
        My.Settings.cstrikefolder = ""
        ' Button1 opens the folder dialog and then a box confirming the folder.
        Assert.Equal({"Browse For Folder", "Counter-Strike Source Directory!"}, Click(options.Button1))
        Assert.Equal(Game, My.Settings.cstrikefolder)

        options.txtcstrike.Text = Game & "/typed"
        ' Button2 takes the typed path and closes the form, which disposes it.
        Click(options.Button2)
        Assert.True(options.IsDisposed)
        ' The program saves the settings when it shuts down; a new start reads them back.
        GetType(WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(My.Application, Nothing)
        ' Cleared in memory so that only Reload, reading the saved settings, can bring the typed
        ' path back.
        My.Settings.cstrikefolder = ""
        My.Settings.Reload()
        Assert.Equal(Game & "/typed", My.Settings.cstrikefolder)
        ' vbquote holds a single quote character.
        Assert.Equal("""", My.Settings.vbquote)
    End Sub

    <Fact>
    Public Sub BackUpCopiesAutoexecAndEnablesWriteAlsoOnLaterOpenings()
        Show(My.Forms.Options)
        ' The write button starts disabled, since the constructor cleared the backup setting.
        Assert.False(My.Forms.Options.Button3.Enabled)
        Click(My.Forms.Options.Button4)
        ' Button4 copies autoexec.cfg to Copy_Original_autoexec.cfg in the same folder.
        Assert.Equal("exec old.cfg", Text("cstrike/cfg/Copy_Original_autoexec.cfg"))
        Assert.True(My.Forms.Options.Button3.Enabled)
        ' A new instance still enables the write button, so the back-up is remembered in the
        ' settings.
        My.Forms.Options.Dispose()
        Show(My.Forms.Options)
        Assert.True(My.Forms.Options.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub BackUpWithoutAutoexecShowsTheReadErrorAndKeepsTheEarlierBackUp()
        File.Delete(Path.Combine(Game, "cstrike/cfg/autoexec.cfg"))
        File.WriteAllText(Path.Combine(Game, "cstrike/cfg/Copy_Original_autoexec.cfg"), "exec backup.cfg")
        Show(My.Forms.Options)
        ' Without autoexec.cfg, Button4 shows "Setting!" and does not overwrite the earlier copy.
        Assert.Equal({"Setting!"}, Click(My.Forms.Options.Button4))
        Assert.Equal("exec backup.cfg", Text("cstrike/cfg/Copy_Original_autoexec.cfg"))
    End Sub

    <Fact>
    Public Sub WriteReplacesAutoexecWithTheBackUpAndKeepsItWithoutOne()
        My.Settings.backup = "1"
        Show(My.Forms.Options)
        ' With no back-up file, writing shows "Setting!" and keeps autoexec.cfg as it was.
        Assert.Equal({"Setting!"}, Click(My.Forms.Options.Button3))
        Assert.Equal("exec old.cfg", Text("cstrike/cfg/autoexec.cfg"))
        File.WriteAllText(Path.Combine(Game, "cstrike/cfg/Copy_Original_autoexec.cfg"), "exec backup.cfg")
        ' Once a back-up exists, writing replaces autoexec.cfg with its content.
        Click(My.Forms.Options.Button3)
        Assert.Equal("exec backup.cfg", Text("cstrike/cfg/autoexec.cfg"))
    End Sub

    <Fact>
    Public Sub StartUpFunctionIsStoredAndShownAgain()
        Show(My.Forms.Options)
        ' Choosing an item stores it in function2 at once, without any save button.
        My.Forms.Options.cbofunction.SelectedItem = "Mic Music"
        Assert.Equal("Mic Music", My.Settings.function2)
        My.Forms.Options.Dispose()
        Show(My.Forms.Options)
        Assert.Equal("Mic Music", My.Forms.Options.cbofunction.SelectedItem)
    End Sub

    <Fact>
    Public Sub PreviewCheckBoxStoresYesOrNo()
        My.Settings.preview = "Yes"
        Show(My.Forms.Options)
        Assert.True(My.Forms.Options.cbpreview.Checked)
        ' Each change of the box stores "Yes" or "No" straight away.
        My.Forms.Options.cbpreview.Checked = False
        Assert.Equal("No", My.Settings.preview)
        My.Forms.Options.cbpreview.Checked = True
        Assert.Equal("Yes", My.Settings.preview)
    End Sub

    <Fact>
    Public Sub ActivateMicMusicOffersMicMusicActivationAgain()
        Show(My.Forms.Options)
        ' Button5 clears miceerst, so the next Mic Music form asks for activation again.
        Click(My.Forms.Options.Button5)
        Assert.Equal("", My.Settings.miceerst)
        Assert.Equal({"Activate!"}, Show(My.Forms.voice_spammer))
        Assert.True(My.Forms.voice_spammer.cmdactivate.Visible)
    End Sub
End Class
