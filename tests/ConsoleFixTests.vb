Imports System.IO
Imports Xunit

Public Class ConsoleFixTests
    Inherits FormTest

    <Fact>
    Public Sub FixWritesHeaderOldContentAndConsoleBind()
        ' Uses the default instance directly, so the form that FormTest.Dispose closes is the same
        ' one these calls act on.
        Show(My.Forms.Console_Fix)
        My.Forms.Console_Fix.box1.SelectedItem = "downarrow"
        ' Button1 writes the file and confirms the write with one "Succes!" box.
        Assert.Equal({"Succes!"}, Click(My.Forms.Console_Fix.Button1))
        Dim autoexec = Lines("cstrike/cfg/autoexec.cfg")
        Assert.StartsWith("// ", autoexec(0))
        ' The first line is a header starting with "// "; only that prefix is checked. After it
        ' come the old content and the console bind.
        Assert.Equal({"exec old.cfg", "Bind ""downarrow"" ""toggleconsole"""}, autoexec.Skip(1))
    End Sub

    <Fact>
    Public Sub FixWritesNothingWithoutAKeyOrWhenAutoexecCannotBeReadAndANewOneWhenMissing()
        Show(My.Forms.Console_Fix)
        ' Without a chosen key the form stops at "Select Key" and leaves autoexec.cfg unchanged.
        Assert.Equal({"Select Key"}, Click(My.Forms.Console_Fix.Button1))
        Assert.Equal("exec old.cfg", Text("cstrike/cfg/autoexec.cfg"))
        My.Forms.Console_Fix.box1.SelectedItem = "F1"
        ' Another program reads autoexec.cfg and lets others write, but not read, it.
        Using File.Open(Path.Combine(Game, "cstrike/cfg/autoexec.cfg"), FileMode.Open, FileAccess.Read, FileShare.Write)
            ' While the file is held open in this way, the form's read fails, so it reports "Read
            ' Error" and writes nothing.
            Assert.Equal({"Read Error"}, Click(My.Forms.Console_Fix.Button1))
        End Using
        Assert.Equal("exec old.cfg", Text("cstrike/cfg/autoexec.cfg"))
        File.Delete(Path.Combine(Game, "cstrike/cfg/autoexec.cfg"))
        ' Once the file is deleted, a new autoexec.cfg is written that ends with the bind.
        Assert.Equal({"Succes!"}, Click(My.Forms.Console_Fix.Button1))
        Assert.Equal("Bind ""F1"" ""toggleconsole""", Lines("cstrike/cfg/autoexec.cfg").Last())
    End Sub
End Class
