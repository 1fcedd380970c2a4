Imports System.Windows.Forms
Imports Xunit

Public Class MainMenuTests
    Inherits FormTest

    <Fact>
    Public Sub ButtonsOpenEachFunctionAndOptions()
        Show(My.Forms.Main_Menu)
        ' Every button on the menu is clicked, and the forms are checked only after all the
        ' clicks.
        For Each b In My.Forms.Main_Menu.Controls.OfType(Of Button)()
            Click(b)
        Next
        For Each t In {GetType(Console_Fix), GetType(BuyScripter), GetType(voice_spammer), GetType(hudtweaker), GetType(Options)}
            Assert.Contains(t, OpenForms())
        Next
    End Sub

    <Theory>
    <InlineData("Console Fix", GetType(Console_Fix))>
    <InlineData("Buy Script Generator", GetType(BuyScripter))>
    <InlineData("Mic Music", GetType(voice_spammer))>
    <InlineData("Hud Tweaker", GetType(hudtweaker))>
    <InlineData("Quick Radio", Nothing)>
    Public Sub LoadOpensTheStartUpFunction(ByVal name As String, ByVal form As Type)
        ' The start-up name is read in Load. "Quick Radio" has no case in OpenFunction, so only
        ' the menu opens.
        My.Settings.function2 = name
        Show(My.Forms.Main_Menu)
        Dim expected As New List(Of Type) From {GetType(Main_Menu)}
        If form IsNot Nothing Then expected.Add(form)
        ' Equal on the list checks count as well as types, so no other form may be open.
        Assert.Equal(expected, OpenForms())
    End Sub
End Class
