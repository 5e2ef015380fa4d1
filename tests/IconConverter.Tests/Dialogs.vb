' Drives the forms as a user would: under Mono a dialog or message box is an ordinary modal form
' of this thread, answered here from a timer while it waits.
Friend Module Dialogs

    ' Clicks the named button of the form, types each path in turn into the file dialogs that
    ' open and closes each message box, until as many message boxes as asked for have come or
    ' ten seconds have passed. Returns the texts of the message boxes.
    Function Click(ByVal form As Form, ByVal button As String, ByVal messages As Integer, ByVal ParamArray paths() As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim pending As New Queue(Of String)(paths)
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                        Dim fileName = dialog.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                        If fileName Is Nothing Then
                                            texts.Add(CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)))
                                            dialog.Close()
                                        ElseIf pending.Count > 0 Then
                                            fileName.Text = pending.Dequeue()
                                            dialog.AcceptButton.PerformClick()
                                        End If
                                    Next
                                End Sub
        answer.Start()
        Try
            CType(form.Controls(button), Button).PerformClick()
            Dim deadline = Date.Now.AddSeconds(10)
            Do While texts.Count < messages AndAlso Date.Now < deadline
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
        Finally
            answer.Dispose()
        End Try
        Return texts
    End Function

    ' A new empty folder under the temporary one.
    Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function
End Module

' Each test gets its own shown form and its own folder.
Public MustInherit Class FormTests(Of T As {Form, New})
    Implements IDisposable

    Protected ReadOnly Folder As String = NewFolder()
    Protected ReadOnly Form As New T

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class
