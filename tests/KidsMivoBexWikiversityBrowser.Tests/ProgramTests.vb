''' <summary>
''' Runs the program's own start, its Main, which returns when the program ends. A timer on the same
''' message loop hands the main window to the test once its first page has loaded, and closes every
''' window if the program has not ended within ten seconds.
''' </summary>
<TestFixture()> _
Public Class ProgramTests

    Private Function RunProgram(ByVal act As Action(Of Form1)) As Boolean
        Dim started As Date = Now
        Dim acted As Boolean = False
        Dim endedInTime As Boolean = True
        Using ticker As New Timer With {.Interval = 20}
            AddHandler ticker.Tick, _
                Sub()
                    Dim main As Form1 = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                    If Not acted AndAlso main IsNot Nothing AndAlso main.Controls("cboURL").Text = "http://www.onlinescripture.com/" Then
                        acted = True
                        act(main)
                    ElseIf Now > started.AddSeconds(10) Then
                        endedInTime = False
                        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                            open.Close()
                        Next
                    End If
                End Sub
            ticker.Start()
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        End Using
        Return acted AndAlso endedInTime
    End Function

    <Test()> _
    Public Sub StartOpensForm1OnTheStartPage()
        Dim title As String = Nothing
        Dim icon As Drawing.Icon = Nothing
        Assert.That(RunProgram(Sub(main)
                                   title = main.Text
                                   icon = main.Icon
                                   main.Close()
                               End Sub), "Form1 opened on the start page")
        Assert.That(title, [Is].EqualTo("Kids MivoBex Bible Browser"))
        Assert.That(icon, [Is].Not.Null)
    End Sub

    <Test()> _
    Public Sub FileExitEndsTheProgram()
        Assert.That(RunProgram(Sub(main) Form1Tests.MenuItem(main.MainMenuStrip.Items, "ExitToolStripMenuItem").PerformClick()), "ended by File > Exit")
    End Sub
End Class
