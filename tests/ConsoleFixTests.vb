Imports Xunit

Public Class ConsoleFixTests
    Inherits FormTest

    <Fact>
    Public Sub FixWritesHeaderOldContentAndConsoleBind()
        Show(My.Forms.Console_Fix)
        My.Forms.Console_Fix.box1.SelectedItem = "downarrow"
        Assert.Equal({"Succes!"}, Click(My.Forms.Console_Fix.Button1))
        Dim autoexec = Lines("cstrike/cfg/autoexec.cfg")
        Assert.StartsWith("// ", autoexec(0))
        Assert.Equal({"exec old.cfg", "Bind ""downarrow"" ""toggleconsole"""}, autoexec.Skip(1))
    End Sub
End Class
