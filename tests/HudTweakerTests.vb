Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class HudTweakerTests
    Inherits FormTest

    ''' <summary>
    ''' Path of the written scheme file, relative to the test's game folder.
    ''' </summary>
    Private Const Scheme As String = "cstrike/resource/ClientScheme.res"
    Private ReadOnly Form As hudtweaker = My.Forms.hudtweaker

    Public Sub New()
        ' Shown in the constructor so that every test starts from the loaded form and its default
        ' colours.
        Show(Form)
    End Sub

    ''' <summary>
    ''' Pick presets the colour dialog, and Answer confirms it with OK. The button and text box are
    ''' found by the names "cmd" and "txt" plus the element, searching nested containers; Single
    ''' fails the test unless exactly one control matches.
    ''' </summary>
    Private Function Pick(ByVal element As String, ByVal colour As Color) As String
        Form.colordialog1.Color = colour
        Click(CType(Form.Controls.Find("cmd" & element, True).Single(), Button))
        Return Form.Controls.Find("txt" & element, True).Single().Text
    End Function

    <Fact>
    Public Sub EachColourButtonStoresRgbaOfItsElementAndColoursThePreview()
        Dim elements = {"maincolor", "maxhealth", "normalhealth", "minhealth", "healthflash", "moneyplus", "moneyminus", "buyzone", "defusebar", "scenario",
                        "c4", "c4flash", "hostages", "defuse", "timerflash", "ct", "t", "chat", "cslogo", "sourcelogo"}
        For i = 0 To elements.Length - 1
            ' Each element gets a colour of its own; for example, i = 3 gives RGB 3, 103, 203.
            Dim colour = Color.FromArgb(i, 100 + i, 200 + i)
            ' The alpha written after the RGB values is fixed per element, and "sourcelogo" is the
            ' only element with a different one.
            Dim alpha = If(elements(i) = "sourcelogo", "80", "225")
            Assert.Equal(String.Format("{0} {1} {2} {3}", i, 100 + i, 200 + i, alpha), Pick(elements(i), colour))
            ' Each pick also colours the preview label.
            Assert.Equal(colour.ToArgb(), Form.lblfont.ForeColor.ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub FontStoresNameAndSizeLinesAndShowsIt()
        ' The font dialog starts with this font, so confirming it with OK returns it unchanged.
        Form.fontdialog.Font = New Font(FontFamily.GenericSansSerif, 20)
        Click(Form.Button1)
        Dim name = FontFamily.GenericSansSerif.Name
        ' Name and size lines have no space between the key and the value.
        Assert.Equal({"""name""""" & name & """", """tall""""20"""}, Form.txtfontcode.Lines)
        Assert.Equal(name, Form.lblfont.Font.Name)
    End Sub

    <Fact>
    Public Sub ApplyWritesBalancedSchemeWithColoursAndFontInsideTheFontBlock()
        Pick("ct", Color.FromArgb(1, 2, 3))
        Form.fontdialog.Font = New Font(FontFamily.GenericSansSerif, 20)
        Click(Form.Button1)
        Assert.Equal({"Succes!"}, Click(Form.cmdApply))
        Dim written = Lines(Scheme).ToList()
        Assert.True(Balanced(written))
        ' The scheme begins with the txtcodeboven lines.
        Assert.Equal(Form.txtcodeboven.Lines, written.Take(Form.txtcodeboven.Lines.Length))
        ' Picked colours are written with five spaces between key and value.
        Assert.Contains("""CTColor""     ""1 2 3 225""", written)
        ' HudColor keeps its loaded value because maincolor was not picked.
        Assert.Contains("""HudColor""     ""255 175 0 255""", written)
        Dim font = written.IndexOf("""tall""""20""")
        ' The font lines must come after the "Fonts" line, and everything after them is
        ' txtcodeonder2.
        Assert.True(font > written.FindIndex(Function(l) l.Trim() = "Fonts"))
        Assert.Equal(Form.txtcodeonder2.Lines, written.Skip(font + 1))
    End Sub

    <Fact>
    Public Sub ApplyWithoutGameFolderShowsTheErrorAndWritesNothing()
        My.Settings.cstrikefolder = Path.Combine(Game, "missing")
        ' Both apply buttons, the scheme one and the defuse bar one on TabPage2, report "Read
        ' Error" for a missing folder and create nothing.
        Assert.Equal({"Read Error"}, Click(Form.cmdApply))
        Form.TabControl1.SelectedTab = Form.TabPage2
        Assert.Equal({"Read Error"}, Click(Form.Button4))
        Assert.False(Directory.Exists(My.Settings.cstrikefolder))
    End Sub

    <Fact>
    Public Sub DeleteWritesTheDefaultSchemeOfTheLoadColoursAndAFont()
        ' Applying first writes the scheme with the colours as loaded; blank lines are dropped
        ' before comparing.
        Click(Form.cmdApply)
        Dim applied = Lines(Scheme).Where(Function(l) l <> "").ToList()
        Assert.Equal({"Delete"}, Click(Form.Button2))
        Dim deleted = Lines(Scheme)
        Assert.True(Balanced(deleted))
        Assert.Contains(deleted, Function(l) l.StartsWith("""name"""))
        ' After Delete, the scheme matches the applied one except for blank lines and the name and
        ' tall font lines, and it still holds a name line.
        Assert.Equal(applied, deleted.Where(Function(l) l <> "" AndAlso Not l.StartsWith("""name""") AndAlso Not l.StartsWith("""tall""")))
    End Sub

    <Fact>
    Public Sub DefuseBarSlidersSizeThePreviewResetRestoresAndApplyWritesHudLayout()
        Form.TabControl1.SelectedTab = Form.TabPage2
        ' OnScroll is protected, and setting Value alone does not raise Scroll, so the test
        ' invokes it by reflection to run the form's scroll handlers.
        Dim scroll = GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance)
        Form.bar1.Value = 401
        scroll.Invoke(Form.bar1, {EventArgs.Empty})
        Form.bar2.Value = 5
        scroll.Invoke(Form.bar2, {EventArgs.Empty})
        ' bar1 sets the preview's width and bar2 its height.
        Assert.Equal(New Size(401, 5), Form.bar.Size)
        Assert.Equal({"Succes!"}, Click(Form.Button4))
        Dim layout = Lines("cstrike/scripts/HudLayout.res")
        Assert.True(Balanced(layout))
        ' xpos centres the bar: half of the width 401 gives "c-200.5".
        Assert.Equal(Form.txtdboven.Lines.Concat({"""xpos""    ""c-200.5""", """wide""    ""401""", """tall""    ""5""", """BorderThickness""    ""1"""}).Concat(Form.txtdonder.Lines), layout)
        ' Button3 restores the 300 by 8 size in both the preview and the text boxes.
        Click(Form.Button3)
        Assert.Equal(New Size(300, 8), Form.bar.Size)
        Assert.Equal({"300", "8"}, {Form.txtbar1.Text, Form.txtbar2.Text})
    End Sub
End Class
