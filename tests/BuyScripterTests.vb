Imports System.IO
Imports Xunit

Public Class BuyScripterTests
    Inherits FormTest

    Private ReadOnly Form As BuyScripter = My.Forms.BuyScripter

    Public Sub New()
        ' Shown through FormTest's Show so that any message box the form opens while loading is
        ' answered and cannot block the constructor.
        Show(Form)
    End Sub

    ''' <summary>
    ''' Sets the four weapon combo boxes by item text; "- None -" is the item that leaves a slot
    ''' empty.
    ''' </summary>
    Private Sub Choose(ByVal pistol1 As String, ByVal pistol2 As String, ByVal primary1 As String, ByVal primary2 As String)
        Form.cbopw1.SelectedItem = pistol1
        Form.cbopw2.SelectedItem = pistol2
        Form.cbosw1.SelectedItem = primary1
        Form.cbosw2.SelectedItem = primary2
    End Sub

    <Fact>
    Public Sub GenerateShowsBindPriceAndSayText()
        ' One pistol and one primary, with the second box of each slot left at "- None -".
        Choose("Glock", "- None -", "AK47", "- None -")
        Form.ckbpammo.Checked = True
        Form.ckbsmoke.Checked = True
        Form.cboarmor.SelectedItem = "Kalver & Helmet"
        Form.cbokey.SelectedItem = "downarrow"
        Form.rbauto.Checked = True
        Click(Form.cmdgenerate)
        ' Buy commands follow a fixed order: weapons, then ammunition, then grenades, then armour,
        ' each ended by "; ". The empty slots add nothing.
        Assert.Equal("bind ""downarrow"" ""buy glock; buy ak47; buy primammo; buy smokegrenade; buy vesthelm; """, Form.txtline.Text)
        ' The ammunition box adds no dollars to the sum, only this note, as the next test
        ' confirms.
        Assert.Equal("$4200 And extra money for extra ammunition!", Form.txtprice.Text)
        ' The say text lists each chosen weapon, grenade and armour between " - " separators, and
        ' the ammunition does not appear in it.
        Assert.Equal("- Glock - AK47 - Smoke - Kalver & Helmet - ", Form.txtsay.Text)
    End Sub

    <Fact>
    Public Sub PriceSumsEveryChoiceAndAmmoOnlyAddsTheNote()
        Choose("USP", "Dual Elites", "P90", "TMP")
        ' Every grenade, night vision and defuse box is ticked, so each one adds its price to the
        ' sum checked below.
        For Each box In {Form.ckbflash1, Form.ckbflash2, Form.ckbhe, Form.ckbnightvision, Form.ckbdefuse}
            box.Checked = True
        Next
        Form.cboarmor.SelectedItem = "Kalver"
        Click(Form.cmdgenerate)
        ' With no ammunition box ticked, the price keeps its trailing space and has no note.
        Assert.Equal("$7700 ", Form.txtprice.Text)
        Assert.Contains("buy usp; buy elite; buy p90; buy tmp; ", Form.txtline.Text)
        ' Ticking the second ammunition box and generating again leaves the sum unchanged and
        ' appends the same note as the first box does.
        Form.ckbsammo.Checked = True
        Click(Form.cmdgenerate)
        Assert.Equal("$7700 And extra money for extra ammunition!", Form.txtprice.Text)
    End Sub

    <Fact>
    Public Sub SayTextPairsTwoChoicesOrTakesTheTypedOrNoText()
        ' When both boxes of a slot are filled, the two names are joined by " / " inside one " - "
        ' field.
        Choose("Glock", "Five-Seven", "M4A1", "AK47")
        Form.rbauto.Checked = True
        Click(Form.cmdgenerate)
        Assert.Equal("- Glock / Five-Seven - M4A1 / AK47 - ", Form.txtsay.Text)
        ' With rbzelf the say text is the typed txtgekocht text, taken exactly as written.
        Form.rbzelf.Checked = True
        Form.txtgekocht.Text = "eco round"
        Click(Form.cmdgenerate)
        Assert.Equal("eco round", Form.txtsay.Text)
        ' With rbniet the say text is empty.
        Form.rbniet.Checked = True
        Click(Form.cmdgenerate)
        Assert.Equal("", Form.txtsay.Text)
    End Sub

    <Fact>
    Public Sub GenerateAndWriteAddsTheBindWithSayTeamOnlyWhenASayTextIsChosen()
        Choose("Glock", "- None -", "- None -", "- None -")
        Form.cbokey.SelectedItem = "k"
        Form.rbauto.Checked = True
        ' Generate and write answers with a single "Succes!" box.
        Assert.Equal({"Succes!"}, Click(Form.cmdgeneratewrite))
        Form.rbniet.Checked = True
        Click(Form.cmdgeneratewrite)
        ' Each write appends a bind line and keeps the earlier content. The first bind carries
        ' "say_team" followed by the say text, while the rbniet bind stops after the buy commands.
        Assert.Equal({"exec old.cfg", "bind ""k"" ""buy glock; say_team - Glock - """, "bind ""k"" ""buy glock; """}, Lines("cstrike/cfg/autoexec.cfg"))
    End Sub

    <Fact>
    Public Sub GenerateAndWriteWithoutAutoexecSaysSoAndWritesANewOne()
        ' With no autoexec.cfg the read fails, but a new file is still written. It starts with an
        ' empty line and holds a bind with an empty command, because no weapon is chosen.
        File.Delete(Path.Combine(Game, "cstrike/cfg/autoexec.cfg"))
        Form.cbokey.SelectedItem = "k"
        Click(Form.cmdgeneratewrite)
        Assert.StartsWith("Unable to read autoexec.cfg", Form.txthelp.Text)
        Assert.Equal({"", "bind ""k"" """""}, Lines("cstrike/cfg/autoexec.cfg"))
    End Sub

    <Fact>
    Public Sub GenerateAndWriteWithoutGameFolderShowsTheErrorAndWritesNothing()
        ' A folder that does not exist makes the write stop at "Read Error", and nothing, not even
        ' the folder, is created.
        My.Settings.cstrikefolder = Path.Combine(Game, "missing")
        Assert.Equal({"Read Error"}, Click(Form.cmdgeneratewrite))
        Assert.False(Directory.Exists(My.Settings.cstrikefolder))
    End Sub

    <Fact>
    Public Sub ChoosingAWeaponInEachBoxShowsItsTeamHint()
        ' Every weapon box writes its team hint to txthelp on a selection change, and picking "-
        ' None -" clears the hint.
        Form.cbopw1.SelectedItem = "Dual Elites"
        Assert.Equal("Only for T", Form.txthelp.Text)
        Form.cbopw2.SelectedItem = "Five-Seven"
        Assert.Equal("Only for CT", Form.txthelp.Text)
        Form.cbosw1.SelectedItem = "M3"
        Assert.Equal("For both teams", Form.txthelp.Text)
        Form.cbosw2.SelectedItem = "Galil"
        Assert.Equal("Only for T", Form.txthelp.Text)
        Form.cbosw2.SelectedItem = "- None -"
        Assert.Equal("", Form.txthelp.Text)
    End Sub
End Class
