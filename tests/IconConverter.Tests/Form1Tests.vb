''' <summary>
''' Checks Form1's import, convert and exit buttons by clicking them through Dialogs.Click, then
''' reading back the files written, the control states and the message box texts; each test starts
''' from a fresh shown form and an empty folder.
''' </summary>
Public Class Form1Tests
    Inherits FormTests(Of Form1)

    ''' <summary>
    ''' Folder is already set when this runs, since the base class fields are initialised first, and
    ''' it must be set before any button is clicked.
    ''' </summary>
    Public Sub New()
        ' MyPictures is read from here under Mono, so the icons folder lands in the test's folder.
        Environment.SetEnvironmentVariable("XDG_PICTURES_DIR", Folder)
    End Sub

    <Fact>
    Public Sub ImportThenConvertSavesTheIconAndSetsTheFormIcon()
        Dim picture = IO.Path.Combine(Folder, "picture.png")
        ' A blank 40 by 30 picture, whose size is checked again on the picture box, the saved icon
        ' and the form icon.
        Using image As New Bitmap(40, 30)
            image.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Dim icons = IO.Path.Combine(Folder, "GALDELIX Icons")

        Assert.Empty(Click(Form, "Button1", 0, picture))
        Assert.Equal(New Size(40, 30), CType(Form.Controls("PictureBox1"), PictureBox).Image.Size)

        Dim messages = Click(Form, "Button2", 1)

        Dim saved = Assert.Single(IO.Directory.GetFiles(icons))
        ' The saved name ends in an underscore, six digits and .ico.
        Assert.Matches("GALDELIX_\d{6}\.ico$", saved)
        Using icon As New Icon(saved)
            Assert.Equal(New Size(40, 30), icon.Size)
        End Using
        Assert.Equal(New Size(40, 30), Form.Icon.Size)
        Dim bar = CType(Form.Controls("ProgressBar1"), ProgressBar)
        Assert.Equal(bar.Maximum, bar.Value)
        Assert.Equal({"Icon converted to " & Folder & "\GALDELIX Icons\"}, messages)
    End Sub

    <Fact>
    Public Sub ConvertWithNoPictureSaysSoAndSavesNothing()
        Assert.Equal({"No picture loaded"}, Click(Form, "Button2", 1))
        Assert.False(IO.Directory.Exists(IO.Path.Combine(Folder, "GALDELIX Icons")))
        Assert.Equal(0, CType(Form.Controls("ProgressBar1"), ProgressBar).Value)
    End Sub

    <Fact>
    Public Sub ImportOfAFileThatIsNoPictureSaysErrorAndLeavesTheBox()
        Dim notes = IO.Path.Combine(Folder, "notes.txt")
        IO.File.WriteAllText(notes, "no picture")

        Assert.Equal({"Error?"}, Click(Form, "Button1", 1, notes))
        Assert.Null(CType(Form.Controls("PictureBox1"), PictureBox).Image)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Click(Form, "Button3", 0)

        Assert.True(Form.IsDisposed)
    End Sub
End Class
