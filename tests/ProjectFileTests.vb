''' <summary>
''' Saves a project with a value in every section, reopens it in a second window and compares the
''' project XML with the licence left out. It then checks that New gives the same XML as a freshly
''' made window. Both the save and the reload are compared through ProjectXml, so any setting that
''' fails to round-trip shows up as a difference in the compared strings.
''' </summary>
Public Class ProjectFileTests
    <Fact>
    Public Sub SavedProjectOpensWithEverySettingAndNewGivesStartValues()
        Dim file = IO.Path.GetTempFileName()
        Dim project = IO.Path.GetTempFileName()
        Dim saved As String
        Using f = StartMainWindow()
            f.Show()
            f.txtName.Text = "Drat"
            f.txtVersion3.Text = "7"
            f.cmbPlatform.SelectedIndex = 1
            f.txtFinBody.Text = "Bye <APPNAME>"
            f.chkUninstall.Checked = True
            f.chkLicence.Checked = True
            f.rtf.Text = "Licence text"
            f.trvFolders.SelectedNode = f.AddFolder("bin")
            f.AddFolder("data")
            f.AddFiles({file})
            ' Typing through the editing control exercises the cell's edit path rather than
            ' setting its value.
            f.dgvFiles.CurrentCell = f.dgvFiles.Rows(0).Cells(3)
            f.dgvFiles.BeginEdit(False)
            f.dgvFiles.EditingControl.Text = "Drat, Drat Too"
            f.dgvFiles.Rows(0).Cells(4).Value = True
            f.btnAddAssoc.PerformClick()
            f.dgvAssoc.Rows(0).Cells(1).Value = "Drat file"
            f.dgvAssoc.Rows(0).Cells(2).Value = ".drat"
            ' The same temp file is overwritten with an icon, so it also serves as the association
            ' icon.
            Using s = IO.File.Create(file)
                f.Icon.Save(s)
            End Using
            f.SetAssociationIcon(f.dgvAssoc.Rows(0), file)
            f.txtOutput.Text = "/tmp/out.exe"
            f.SaveProject(project)
            saved = WithoutLicence(f.ProjectXml())
        End Using
        ' The file is deleted before reopening, yet its path still comes back in the row Tag.
        IO.File.Delete(file)
        Using f = StartMainWindow()
            f.Show()
            f.OpenProject(project)
            Assert.Equal(saved, WithoutLicence(f.ProjectXml()))
            Assert.Equal("Drat", f.txtName.Text)
            Assert.Equal("7", f.txtVersion3.Text)
            Assert.Equal("64-bit", f.cmbPlatform.Text)
            Assert.Equal("bin\data", f.trvFolders.Nodes(0).Nodes(0).FullPath)
            Assert.Equal({file, "bin", "Drat, Drat Too", True}, {f.dgvFiles.Rows(0).Tag, f.dgvFiles.Rows(0).Cells(2).Value, f.dgvFiles.Rows(0).Cells(3).Value, f.dgvFiles.Rows(0).Cells(4).Value})
            Assert.Equal(".drat", f.dgvAssoc.Rows(0).Cells(2).Value)
            Assert.Equal("Licence text", f.rtf.Text.TrimEnd())
            Assert.True(f.pnlLicence.Enabled)
            Assert.True(f.btnCompile.Enabled)

            f.tsmNew.PerformClick()
            ' A window built directly, without the startup path, supplies the start values that
            ' New must match.
            Using start As New DratInstaller.frmMain()
                start.Show()
                Assert.Equal(WithoutLicence(start.ProjectXml()), WithoutLicence(f.ProjectXml()))
            End Using
            Assert.Equal("32-bit", f.cmbPlatform.Text)
            Assert.Equal(0, f.trvFolders.Nodes.Count + f.dgvFiles.Rows.Count + f.dgvAssoc.Rows.Count)
            Assert.False(f.pnlLicence.Enabled)
        End Using
        IO.File.Delete(project)
    End Sub

    ''' <summary>Mono's RichTextBox adds an empty paragraph each time it loads RTF, so the licence is compared by its text.</summary>
    Private Function WithoutLicence(ByVal x As XElement) As String
        ' Removes the Licence element from the passed element itself, not from a copy.
        x.<Licence>.Remove()
        Return x.ToString()
    End Function
End Class
