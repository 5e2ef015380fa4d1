Imports System.IO


Public Class Form2

    Dim Picture_Is_Loaded As Boolean = False
    Dim Relative_Path As String = ""

    Private Sub ConvertButton_Click(sender As Object, e As EventArgs) Handles ConvertButton.Click

        'If pulic file is downloaded
        If Picture_Is_Loaded = True Then
            Dim Picture_Location As String
            Picture_Location = OpenFileDialog1.FileName

            Dim Row_Location As Integer
            Dim Character_Location As Integer
            Dim Character As Integer
            Dim ASCII_Art As String = ""
            Dim Bitmap_Image As Bitmap
            Dim Red_Channel As Integer
            Dim Green_Channel As Integer
            Dim Blue_Channel As Integer
            ' Ranges from 0 to about 99.6, because the channel sum peaks at 765, not 768. Mid-grey
            ' 128,128,128 gives 384*100/768 = 50, which lands in the under-60 band.
            Dim Black_and_White As Single

            'converts picture to a bitmap
            Bitmap_Image = Image.FromFile(Picture_Location)

            'Loop through all pixels of the picture. It first loops through the first row, then loops through the second row activating the first loop each time and so on and so forth
            For Row_Location = 0 To Bitmap_Image.Height - 1
                ' Rows are outer and columns inner, so the text comes out row by row. GetPixel
                ' takes the column first.
                For Character_Location = 0 To Bitmap_Image.Width - 1

                    'This takes the colour from the selected pixel and
                    Red_Channel = Bitmap_Image.GetPixel(Character_Location, Row_Location).R
                    Green_Channel = Bitmap_Image.GetPixel(Character_Location, Row_Location).G
                    Blue_Channel = Bitmap_Image.GetPixel(Character_Location, Row_Location).B

                    'Here the function calculates an estimate of what the pixel is supposed to look like. The highest white value is 768 and all variables change here into percentages of white.
                    Black_and_White = ((Red_Channel + Green_Channel + Blue_Channel) * 100) / 768

                    'This section takes percentage of white and equates it to a character. The smaller the percentage, the darker it looks like and the more it repsents a character like '@' or '#'. While the lightest pixels are represented
                    'by dots (.) During this process the function is simply adding the right letter top the interger.
                    If Black_and_White < 20 Then
                        ' Character is always 0 on entry, since it is reset after each pixel, so
                        ' adding here sets the code outright. The reset must stay after Chr or the
                        ' codes would pile up.
                        Character = Character + 64
                    ElseIf Black_and_White < 30 Then
                        Character = Character + 36
                    ElseIf Black_and_White < 40 Then
                        Character = Character + 35
                    ElseIf Black_and_White < 50 Then
                        Character = Character + 43
                    ElseIf Black_and_White < 60 Then
                        Character = Character + 61
                    ElseIf Black_and_White < 70 Then
                        Character = Character + 58
                    ElseIf Black_and_White < 80 Then
                        Character = Character + 45
                    ElseIf Black_and_White < 90 Then
                        Character = Character + 46
                    Else
                        Character = Character + 32

                    End If

                    ASCII_Art = ASCII_Art & Chr(Character)

                    'Resets the Character integer for the next loop
                    Character = 0


                Next
                'Adds a new line at the end of the row.
                ASCII_Art = ASCII_Art & vbNewLine
            Next
            Bitmap_Image.Dispose()

            ' This replaces whatever the box held before.
            ExportTextBox.Text = ASCII_Art

            'This makes the export text button active
            ExportTextButton.Enabled = True
        Else
            MsgBox("No picture loaded")

        End If


    End Sub

    Private Sub SaveTextLabel_Click(sender As Object, e As EventArgs)
        If IconR.Checked = True Then

        End If
    End Sub

    Private Sub ExportTextButton_Click(sender As Object, e As EventArgs) Handles ExportTextButton.Click

        ' Two levels above the current directory. For example, C:\App\bin\Debug gives C:\App.
        Relative_Path = System.IO.Directory.GetParent(Environment.CurrentDirectory).Parent.FullName

        If SaveFileDialog1.ShowDialog(SaveTextBox) = Windows.Forms.DialogResult.OK Then

            'Create a file
            Dim Export_Text_File As IO.StreamWriter
            ' CreateText replaces the contents of an existing file.
            Export_Text_File = IO.File.CreateText(SaveFileDialog1.FileName)

            'Adds the text into the file from the export textbox
            Export_Text_File.Write(ExportTextBox.Text)

            'Close the text file
            Export_Text_File.Close()
        End If

    End Sub

    Private Sub GetPictureButton_Click(sender As Object, e As EventArgs) Handles GetPictureButton.Click

        Relative_Path = System.IO.Directory.GetParent(Environment.CurrentDirectory).Parent.FullName

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            'If public file is to be downloaded

            'Loads picture image into the picture edit box
            Dim Earlier_Image As Image = PictureEditBox.Image
            PictureEditBox.Image = Bitmap.FromFile(OpenFileDialog1.FileName)
            Earlier_Image.Dispose()

            ' Overwrite is on, so each load replaces any earlier generic.jpg.
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Relative_Path & "\PICTURES\generic.jpg", True)

            ' This is reached only after both the load and the copy succeed. An exception in
            ' either leaves the flag unchanged.
            Picture_Is_Loaded = True
        End If

    End Sub
End Class
