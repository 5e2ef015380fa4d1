<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureLabel = New System.Windows.Forms.Label()
        Me.PictureEditBox = New System.Windows.Forms.PictureBox()
        Me.SaveTextLabel = New System.Windows.Forms.Label()
        Me.SaveTextBox = New System.Windows.Forms.TextBox()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.ExportTextBox = New System.Windows.Forms.TextBox()
        Me.ExportTextButton = New System.Windows.Forms.Button()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.IconR = New System.Windows.Forms.RadioButton()
        Me.GetPictureButton = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureEditBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureLabel
        '
        Me.PictureLabel.AutoSize = True
        Me.PictureLabel.Location = New System.Drawing.Point(12, 77)
        Me.PictureLabel.Name = "PictureLabel"
        Me.PictureLabel.Size = New System.Drawing.Size(56, 13)
        Me.PictureLabel.TabIndex = 0
        Me.PictureLabel.Text = "IMG Path:"
        '
        'PictureEditBox
        '
        Me.PictureEditBox.Image = Global.Icon_Converter.My.Resources.Resources.CA_Doc
        Me.PictureEditBox.Location = New System.Drawing.Point(85, 77)
        Me.PictureEditBox.Name = "PictureEditBox"
        Me.PictureEditBox.Size = New System.Drawing.Size(100, 100)
        Me.PictureEditBox.TabIndex = 1
        Me.PictureEditBox.TabStop = False
        '
        'SaveTextLabel
        '
        Me.SaveTextLabel.AutoSize = True
        Me.SaveTextLabel.Location = New System.Drawing.Point(12, 207)
        Me.SaveTextLabel.Name = "SaveTextLabel"
        Me.SaveTextLabel.Size = New System.Drawing.Size(56, 13)
        Me.SaveTextLabel.TabIndex = 2
        Me.SaveTextLabel.Text = "Save Text:"
        '
        'SaveTextBox
        '
        Me.SaveTextBox.Location = New System.Drawing.Point(85, 207)
        Me.SaveTextBox.Name = "SaveTextBox"
        Me.SaveTextBox.Size = New System.Drawing.Size(55, 20)
        Me.SaveTextBox.TabIndex = 3
        '
        'ConvertButton
        '
        Me.ConvertButton.Location = New System.Drawing.Point(85, 240)
        Me.ConvertButton.Name = "ConvertButton"
        Me.ConvertButton.Size = New System.Drawing.Size(100, 23)
        Me.ConvertButton.TabIndex = 4
        Me.ConvertButton.Text = "CONVERT !!!"
        Me.ConvertButton.UseVisualStyleBackColor = True
        '
        'ExportTextBox
        '
        Me.ExportTextBox.Location = New System.Drawing.Point(21, 303)
        Me.ExportTextBox.Multiline = True
        Me.ExportTextBox.Name = "ExportTextBox"
        Me.ExportTextBox.Size = New System.Drawing.Size(491, 309)
        Me.ExportTextBox.TabIndex = 5
        '
        'ExportTextButton
        '
        Me.ExportTextButton.Enabled = False
        Me.ExportTextButton.Location = New System.Drawing.Point(419, 621)
        Me.ExportTextButton.Name = "ExportTextButton"
        Me.ExportTextButton.Size = New System.Drawing.Size(93, 23)
        Me.ExportTextButton.TabIndex = 6
        Me.ExportTextButton.Text = "Export Text"
        Me.ExportTextButton.UseVisualStyleBackColor = True
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(402, 183)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(110, 13)
        Me.VersionLabel.TabIndex = 7
        Me.VersionLabel.Text = "Icon Converter 1.0.0.0"
        '
        'IconR
        '
        Me.IconR.AutoSize = True
        Me.IconR.Location = New System.Drawing.Point(279, 183)
        Me.IconR.Name = "IconR"
        Me.IconR.Size = New System.Drawing.Size(85, 17)
        Me.IconR.TabIndex = 9
        Me.IconR.TabStop = True
        Me.IconR.Text = "Picture Icon"
        Me.IconR.UseVisualStyleBackColor = True
        '
        'GetPictureButton
        '
        Me.GetPictureButton.Location = New System.Drawing.Point(85, 183)
        Me.GetPictureButton.Name = "GetPictureButton"
        Me.GetPictureButton.Size = New System.Drawing.Size(100, 23)
        Me.GetPictureButton.TabIndex = 10
        Me.GetPictureButton.Text = "Get Picture"
        Me.GetPictureButton.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        '
        'OpenFileDialog1
        '
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(549, 658)
        Me.Controls.Add(Me.GetPictureButton)
        Me.Controls.Add(Me.IconR)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.ExportTextButton)
        Me.Controls.Add(Me.ExportTextBox)
        Me.Controls.Add(Me.ConvertButton)
        Me.Controls.Add(Me.SaveTextBox)
        Me.Controls.Add(Me.SaveTextLabel)
        Me.Controls.Add(Me.PictureEditBox)
        Me.Controls.Add(Me.PictureLabel)
        Me.Name = "Form2"
        CType(Me.PictureEditBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureLabel As System.Windows.Forms.Label
    Friend WithEvents PictureEditBox As System.Windows.Forms.PictureBox
    Friend WithEvents SaveTextLabel As System.Windows.Forms.Label
    Friend WithEvents SaveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents ExportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExportTextButton As System.Windows.Forms.Button
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents IconR As System.Windows.Forms.RadioButton
    Friend WithEvents GetPictureButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
