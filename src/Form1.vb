''' <summary>
''' Lets the user pick a picture, shows it, turns it into an icon and saves it as an .ico file in a
''' folder under My Pictures. Button1 loads the picture into PictureBox1, and Button2 converts it,
''' sets it as the form's icon, saves it and starts Timer1. The timer then fills the progress bar
''' and shows the success message. Other buttons open that folder, open web pages or close the form.
''' </summary>
Public Class Form1
    Private Function MakeIcon(ByVal Picture As Bitmap, ByVal IconSize As Size)
        ' The icon is made from a native icon handle that the bitmap creates, so it has the
        ' bitmap's own pixel dimensions.
        Return Icon.FromHandle(Picture.GetHicon)
    End Function ' < ------ Actual icon convert stuff
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' With no picture there is nothing to convert, so this returns before the timer starts or
        ' the folder is made.
        If PictureBox1.Image Is Nothing Then
            MsgBox("No picture loaded", MsgBoxStyle.Information, "Error!")
            Exit Sub
        End If
        ' The timer only drives the progress bar and message; the save below runs on the same UI
        ' thread, so it finishes before the first tick is handled.
        Timer1.Start()
        If Not IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyPictures & "\GALDELIX Icons\") = True Then
            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyPictures & "\GALDELIX Icons\")
        End If ' < ------ Creates folder if not already present
        PictureBox1.MaximumSize = New System.Drawing.Size(345, 227) ' < ------ Increases picture box size
        ' The form's icon is set first because Icon.Save below writes the form's Icon property, so
        ' this assignment decides what lands in the file.
        Me.Icon = MakeIcon(PictureBox1.Image, PictureBox1.Size)
        ' The name carries only the hour, minute and second, e.g. GALDELIX_143005.ico. OpenOrCreate
        ' writes over any file already made in that same second.
        Dim TGHico As New IO.FileStream(My.Computer.FileSystem.SpecialDirectories.MyPictures & "\GALDELIX Icons\GALDELIX" & "_" & Date.Now.ToString("HHmmss") & ".ico", IO.FileMode.OpenOrCreate) ' < ------ Creates Icon and saves @ specific   directory

        Icon.Save(TGHico)
        ' Closing flushes the stream and frees the file so it can be opened from the folder.
        TGHico.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try ' < ------ Error catching
            Dim im As OpenFileDialog = New OpenFileDialog
            im.Filter = "All Files|*.*|PNG Files|*.png|JPG Files|*.jpg"
            ' FilterIndex counts from one, so 2 preselects the PNG entry.
            im.FilterIndex = 2
            im.CheckFileExists = True
            im.ShowReadOnly = True
            If im.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A file that is not a readable image throws here and ends in the Catch message.
                Dim TGHimage As Bitmap = Bitmap.FromFile(im.FileName) ' < ------ Get image from filepath
                ' Disposing the old image frees its resources, including the lock FromFile keeps
                ' on its source file.
                If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
                PictureBox1.Image = TGHimage ' < ------ Sets PictureBox image
            End If
        Catch ex As Exception
            MsgBox("Error?", MsgBoxStyle.Information, "Error!")
        End Try
    End Sub ' < ------ Add Image Button |
    Private Sub GALDELIXLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GALDELIXLogo.Click
        System.Diagnostics.Process.Start("http://www.icontools.example")
    End Sub ' < ------ Go To GALDELIX Button |
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub ' < ------ Close Program Button |

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
    End Sub ' < ------ Version Label |
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Increment stops at Maximum, so with a maximum of 100 the message appears on the fifth
        ' tick.
        ProgressBar1.Increment(20)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Stop()
            MsgBox("Icon converted to " & My.Computer.FileSystem.SpecialDirectories.MyPictures & "\GALDELIX Icons\", MsgBoxStyle.Information, "Success!") ' < ------ Success Message
        End If
    End Sub ' < ------ Timer Function |
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Process.Start("explorer.exe", My.Computer.FileSystem.SpecialDirectories.MyPictures & "\GALDELIX Icons\")
    End Sub ' < ------ Open Icons folder button |
    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start("http://www.icontools.example/2013/08/icon-converter-v12-released.html")
    End Sub ' < ------ Instructions |
    Private Sub GALDELIXLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles GALDELIXLinkLabel.LinkClicked
        System.Diagnostics.Process.Start("http://www.icontools.example")
    End Sub ' < ------ Link to GALDELIX |
End Class
