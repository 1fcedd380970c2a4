Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: a new game folder in My.Settings.cstrikefolder for each test, clicks that
''' answer the message boxes and dialogs they open, and the files read back. Every form still
''' open at the end of a test is disposed, so the next one gets new default instances, and the
''' folder is deleted.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Game As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        For Each folder In {"cstrike/cfg", "cstrike/resource", "cstrike/scripts"}
            Directory.CreateDirectory(Path.Combine(Game, folder))
        Next
        File.WriteAllText(Path.Combine(Game, "cstrike/cfg/autoexec.cfg"), "exec old.cfg")
        My.Settings.cstrikefolder = Game
        My.Settings.function2 = "None"
        My.Settings.miceerst = "....."
        My.Settings.preview = "No"
        My.Settings.backup = ""
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers each modal form it opens with its OK or Open button,
    ''' and returns the titles of those forms in order.
    ''' </summary>
    Protected Function Answer(ByVal action As Action) As List(Of String)
        Dim titles As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso answered.Add(f) Then
                                           titles.Add(f.Text)
                                           f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return titles
    End Function

    Protected Function Click(ByVal button As Button) As List(Of String)
        Return Answer(AddressOf button.PerformClick)
    End Function

    Protected Function Show(ByVal form As Form) As List(Of String)
        Return Answer(AddressOf form.Show)
    End Function

    Protected Function OpenForms() As List(Of Type)
        Return Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType()).ToList()
    End Function

    Protected Function Text(ByVal file As String) As String
        Return IO.File.ReadAllText(Path.Combine(Game, file))
    End Function

    Protected Function Lines(ByVal file As String) As String()
        Return Text(file).Split({vbCrLf, vbLf}, StringSplitOptions.None)
    End Function

    ''' <summary>
    ''' True when no closing brace, outside // comments, comes before its opening one and every
    ''' block is closed at the end.
    ''' </summary>
    Protected Shared Function Balanced(ByVal keyValues As IEnumerable(Of String)) As Boolean
        Dim depth = 0
        For Each line In keyValues
            Dim comment = line.IndexOf("//")
            For Each c In If(comment < 0, line, line.Substring(0, comment))
                If c = "{"c Then depth += 1
                If c = "}"c Then depth -= 1
                If depth < 0 Then Return False
            Next
        Next
        Return depth = 0
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Directory.Delete(Game, True)
    End Sub
End Class
