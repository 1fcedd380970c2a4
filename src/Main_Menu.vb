Public Class Main_Menu
    ''' <summary>
    ''' Opens a function by the name that its button and Options' start-up list give it. Names
    ''' with no form, such as "None", open nothing.
    ''' </summary>
    Private Sub OpenFunction(ByVal name As String)
        Select Case name
            Case "Console Fix" : Console_Fix.Show()
            Case "Buy Script Generator" : BuyScripter.Show()
            Case "Mic Music" : voice_spammer.Show()
            Case "Hud Tweaker" : hudtweaker.Show()
            Case "Options" : Options.Show()
        End Select
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click
        OpenFunction(sender.Text)
    End Sub

    Private Sub Main_Menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OpenFunction(My.Settings.function2)
    End Sub
End Class
