''' <summary>
''' Checks that the licence editor unlocks with the show-licence box, formats only the selected text
''' and keeps that formatting through an RTF save and load. It also checks that icon previews follow
''' their paths and that Compile waits for an output path.
''' </summary>
Public Class SectionTests
    <Fact>
    Public Sub LicenceEditorIsEnabledByShowLicenceAndFormatsTheSelection()
        Dim file = IO.Path.GetTempFileName()
        Using f = StartMainWindow()
            f.Show()
            Assert.False(f.pnlLicence.Enabled Or f.grpLicence.Enabled)
            f.chkLicence.Checked = True
            Assert.True(f.pnlLicence.Enabled And f.grpLicence.Enabled)
            Assert.Contains(FontFamily.GenericSerif.Name, f.cmbFont.Items.Cast(Of String))

            f.rtf.Text = "Terms apply"
            f.rtf.Select(0, 5)
            ' Size, font and style controls all act on the selection, here the first five
            ' characters, "Terms".
            f.cmbSize.Text = "14"
            f.cmbFont.SelectedItem = FontFamily.GenericSerif.Name
            f.chkBold.Checked = True
            f.chkUnderline.Checked = True
            Assert.Equal(FontStyle.Bold Or FontStyle.Underline, f.rtf.SelectionFont.Style)
            ' Each style box toggles its own flag, so clearing bold keeps underline.
            f.chkBold.Checked = False
            Assert.Equal(FontStyle.Underline, f.rtf.SelectionFont.Style)
            Assert.Equal(14, f.rtf.SelectionFont.SizeInPoints)
            Assert.Equal(FontFamily.GenericSerif.Name, f.rtf.SelectionFont.FontFamily.Name)
            f.rtf.SaveFile(file, RichTextBoxStreamType.RichText)
        End Using
        Using f = StartMainWindow()
            ' A second window reloads the saved RTF, and the underline on "Terms" survives.
            f.rtf.LoadFile(file, RichTextBoxStreamType.RichText)
            Assert.Equal("Terms apply", f.rtf.Text.TrimEnd())
            f.rtf.Select(0, 5)
            Assert.Equal(FontStyle.Underline, f.rtf.SelectionFont.Style)
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub IconsAreShownAndBuildNeedsAnOutputPath()
        Dim icon = IO.Path.GetTempFileName()
        Using f = StartMainWindow()
            f.Show()
            Assert.Equal(f.Icon.ToBitmap().Size, f.picIcon.Image.Size)
            Using s = IO.File.Create(icon)
                SystemIcons.Question.Save(s)
            End Using
            ' Naming an icon file updates only the uninstall preview and leaves the main icon
            ' preview as it was.
            f.txtUninstall.Text = icon
            Assert.Equal(SystemIcons.Question.Size, f.picUninstall.Image.Size)
            Assert.Equal(f.Icon.ToBitmap().Size, f.picIcon.Image.Size)

            Assert.False(f.btnCompile.Enabled)
            f.txtOutput.Text = "/tmp/Setup.exe"
            Assert.True(f.btnCompile.Enabled)
            ' Clearing the output path disables Compile again.
            f.txtOutput.Text = ""
            Assert.False(f.btnCompile.Enabled)
        End Using
        IO.File.Delete(icon)
    End Sub
End Class
