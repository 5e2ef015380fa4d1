''' <summary>
''' Runs Form2 from loading a picture through conversion to export, and checks that converting with
''' nothing loaded only warns.
''' </summary>
Public Class Form2Tests
    Inherits FormTests(Of Form2)

    <Fact>
    Public Sub GetPictureConvertAndExportWriteACharacterAPixel()
        Dim picture = IO.Path.Combine(Folder, "picture.png")
        Using image As New Bitmap(3, 2)
            image.SetPixel(0, 0, Color.Black)
            image.SetPixel(1, 0, Color.White)
            image.SetPixel(2, 0, Color.FromArgb(128, 128, 128))
            For x = 0 To 2
                image.SetPixel(x, 1, Color.Black)
            Next
            image.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Dim export = IO.Path.Combine(Folder, "art.txt")
        ' The copy goes two levels above the current folder.
        Dim started = Environment.CurrentDirectory
        ' Making the current folder Folder\bin\Debug puts PICTURES inside the test folder; the
        ' Finally restores it so later tests are unaffected.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "bin", "Debug")).FullName
        Try
            Click(Form, "GetPictureButton", 0, picture)
        Finally
            Environment.CurrentDirectory = started
        End Try
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "PICTURES", "generic.jpg")))
        Assert.Empty(Click(Form, "ConvertButton", 0))
        Click(Form, "ExportTextButton", 0, export)

        Dim text = Form.Controls("ExportTextBox").Text
        ' Black sums to 0 and gives code 64, '@'; white gives 765*100/768, about 99.6, so the last
        ' band's space; grey reaches exactly 50, missing the under-50 band, so '='.
        Assert.Equal("@ =" & vbNewLine & "@@@" & vbNewLine, text)
        Assert.True(Form.Controls("ExportTextButton").Enabled)
        Assert.Equal(text, IO.File.ReadAllText(export))
    End Sub

    <Fact>
    Public Sub ConvertWithNoPictureSaysSoAndLeavesExportDisabled()
        Assert.Equal({"No picture loaded"}, Click(Form, "ConvertButton", 1))
        Assert.False(Form.Controls("ExportTextButton").Enabled)
    End Sub
End Class
