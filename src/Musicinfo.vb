''' <summary>
''' Closes itself when Button1 is clicked, the only event handled here.
''' </summary>
Public Class musicinfo

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
End Class
