Imports System.IO
Imports Xunit

Public Class MicMusicTests
    Inherits FormTest

    ''' <summary>
    ''' The constructor does not show the form, so each test can set the settings the form reads on
    ''' load first.
    ''' </summary>
    Private ReadOnly Form As voice_spammer = My.Forms.voice_spammer

    <Fact>
    Public Sub FirstUseAsksForActivationAndActivateAddsExecMusicCfgOnce()
        ' An empty miceerst makes loading ask for activation and show cmdactivate.
        My.Settings.miceerst = ""
        Assert.Equal({"Activate!"}, Show(Form))
        Assert.True(Form.cmdactivate.Visible)
        Click(Form.cmdactivate)
        Assert.False(Form.cmdactivate.Visible)
        ' Activation appends "exec music.cfg" once after the old content.
        Assert.Equal({"exec old.cfg", "exec music.cfg"}, Lines("cstrike/cfg/autoexec.cfg"))
        ' Disposing makes My.Forms build a new instance. That instance neither asks again nor
        ' shows the button, so the activation is remembered in the settings.
        Form.Dispose()
        Assert.Empty(Show(My.Forms.voice_spammer))
        Assert.False(My.Forms.voice_spammer.cmdactivate.Visible)
    End Sub

    <Fact>
    Public Sub ActivateKeepsAnAutoexecThatCannotBeRead()
        My.Settings.miceerst = ""
        Show(Form)
        ' While the file is held open, activation fails with "Read Error" and the file keeps its
        ' text.
        Using File.Open(Path.Combine(Game, "cstrike/cfg/autoexec.cfg"), FileMode.Open, FileAccess.Read, FileShare.Write)
            Assert.Equal({"Read Error"}, Click(Form.cmdactivate))
        End Using
        Assert.Equal("exec old.cfg", Text("cstrike/cfg/autoexec.cfg"))
    End Sub

    <Fact>
    Public Sub FilePlaysTheChosenWavAndCopiesItToVoiceInput()
        ' One second of a 440 Hz tone, 11025 Hz 16 bit mono, as the game reads voice_input.wav.
        Dim wav = Path.Combine(Game, "tone.wav")
        Using writer As New BinaryWriter(File.Create(wav))
            ' RIFF size is 36 header bytes plus 22050 data bytes.
            writer.Write("RIFF".ToCharArray()) : writer.Write(36 + 22050) : writer.Write("WAVEfmt ".ToCharArray())
            ' fmt chunk: 16 bytes, PCM format 1, one channel, 11025 Hz, and 22050 bytes per
            ' second, which is 11025 samples times 2 bytes.
            writer.Write(16) : writer.Write(CShort(1)) : writer.Write(CShort(1)) : writer.Write(11025) : writer.Write(22050)
            ' Block align 2 and 16 bits per sample, then a data chunk of 22050 bytes.
            writer.Write(CShort(2)) : writer.Write(CShort(16)) : writer.Write("data".ToCharArray()) : writer.Write(22050)
            For i = 0 To 11024
                ' The samples number 11025, one second, with a peak of 8000 out of the 32767 a 16
                ' bit sample allows.
                writer.Write(CShort(8000 * Math.Sin(2 * Math.PI * 440 * i / 11025)))
            Next
        End Using
        ' Turns the preview setting on for this test.
        My.Settings.preview = "Yes"
        Show(Form)
        Form.open1.FileName = wav
        ' The open dialog is confirmed with its "Open" button.
        Assert.Equal({"Open"}, Click(Form.Button1))
        Assert.Equal(wav, Form.txtpath.Text)
        ' The copy lands in the root of the game folder, not under cstrike, and must match byte
        ' for byte.
        Assert.Equal(File.ReadAllBytes(wav), File.ReadAllBytes(Path.Combine(Game, "voice_input.wav")))
    End Sub

    <Fact>
    Public Sub ApplyWritesHeaderThenKeyBindAndEcho()
        Show(Form)
        Form.cbokey.SelectedItem = "downarrow"
        Assert.Equal({"Succes!"}, Click(Form.Button3))
        Dim music = Lines("cstrike/cfg/music.cfg")
        ' music.cfg is the txtcodeboven lines followed by exactly two lines: the bind and the
        ' echo.
        Assert.Equal(Form.txtcodeboven.Lines, music.Take(music.Length - 2))
        Assert.Contains(music, Function(line) line.StartsWith("alias ToggleSound "))
        Assert.Equal({"bind ""downarrow"" ""ToggleSound""", "echo ""Press downarrow to play the .wav file"""}, music.Skip(music.Length - 2))
        ' A key typed into the box, not picked from its list, is used as well.
        Form.cbokey.Text = "kp_multiply"
        Click(Form.Button3)
        Assert.Equal("echo ""Press kp_multiply to play the .wav file""", Lines("cstrike/cfg/music.cfg").Last())
    End Sub

    <Fact>
    Public Sub ApplyWithoutGameFolderShowsTheErrorAndWritesNothing()
        My.Settings.cstrikefolder = Path.Combine(Game, "missing")
        Show(Form)
        ' A missing folder makes Apply stop at "Read Error" without creating it.
        Assert.Equal({"Read Error"}, Click(Form.Button3))
        Assert.False(Directory.Exists(My.Settings.cstrikefolder))
    End Sub

    <Fact>
    Public Sub MoreInformationOpensTheTextAndCloseClosesIt()
        Show(Form)
        ' Button2 opens the musicinfo form, and its Button1 closes it.
        Click(Form.Button2)
        Assert.Contains("Activate!", My.Forms.musicinfo.Label2.Text)
        Assert.Contains(GetType(musicinfo), OpenForms())
        Click(My.Forms.musicinfo.Button1)
        Assert.DoesNotContain(GetType(musicinfo), OpenForms())
    End Sub
End Class
