''' <summary>
''' Runs the program's entry point and checks that both forms open and that closing Form1 ends the
''' message loop.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramOpensBothFormsAndEndsWhenForm1Closes()
        Dim opened As New List(Of String)
        Dim stillRunning = False
        Dim close As New Timer With {.Interval = 500}
        AddHandler close.Tick, Sub()
                                   ' The first tick notes the open forms and closes Form1; a
                                   ' second tick comes only while the loop still runs, so it
                                   ' records that and ends the loop rather than hang.
                                   If opened.Count = 0 Then
                                       opened.AddRange(Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name).OrderBy(Function(n) n))
                                       Application.OpenForms.OfType(Of Form1).Single().Close()
                                   Else
                                       stillRunning = True
                                       Application.ExitThread()
                                   End If
                               End Sub
        close.Start()
        Try
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            close.Dispose()
        End Try

        Assert.Equal({"Form1", "Form2"}, opened)
        Assert.False(stillRunning)
    End Sub
End Class
