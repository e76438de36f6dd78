<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks the main window's start state, its stacked section layout and scrolling, and how folders,
''' files and file types are added and removed. The assembly-wide setting above runs all tests one
''' at a time, because several of them change the process PATH and share temp files.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub StartOpensMainWindowWithSections()
        Using f = StartMainWindow()
            ' The window is maximised before Show, as set when it is created.
            Assert.Equal(FormWindowState.Maximized, f.WindowState)
            f.Show()
            Assert.Equal(New String() {"General", "Design", "Licence Agreement", "Compile"}, {f.rad0.Text, f.rad1.Text, f.rad2.Text, f.rad3.Text})
            Assert.True(f.rad0.Checked)
            Assert.True(f.pnl0.Visible)
            Assert.False(f.pnl1.Visible)
            Assert.Equal("32-bit", f.cmbPlatform.Text)
            ' The image list starts with exactly the folder image and the blank file-type icon, in
            ' that order.
            Assert.Equal(2, f.iml.Images.Count)
            Assert.Equal("folder1.png", f.iml.Images.Keys(0))
            Assert.Equal("Blank1.ico", f.iml.Images.Keys(1))
        End Using
    End Sub

    <Fact>
    Public Sub SectionButtonOpensItsPanelUnderItAndScrolls()
        Using f = StartMainWindow()
            f.Show()
            f.rad2.PerformClick()
            Assert.True(f.pnl2.Visible)
            Assert.False(f.pnl0.Visible Or f.pnl1.Visible Or f.pnl3.Visible)
            ' The open panel sits directly under its button and pushes the later buttons down, and
            ' pnlSettings ends at the last button.
            Assert.Equal(f.rad2.Bottom, f.pnl2.Top)
            Assert.Equal(f.pnl2.Bottom, f.rad3.Top)
            Assert.Equal(f.rad3.Bottom, f.pnlSettings.Height)

            f.rad0.PerformClick()
            Assert.Equal(f.pnl0.Bottom, f.rad1.Top)
            f.ClientSize = New Size(f.ClientSize.Width, 400)
            Assert.True(f.vscrll.Enabled)
            ' Scrolling by 100 moves pnlSettings up by 100 from its resting Top, which is the menu
            ' strip height.
            f.vscrll.Value = 100
            Assert.Equal(f.mns.Height - 100, f.pnlSettings.Top)
            ' Once the client area fits the panel plus the menu with 10 to spare, the scroll bar
            ' is disabled and the panel returns to its resting place.
            f.ClientSize = New Size(f.ClientSize.Width, f.pnlSettings.Height + f.mns.Height + 10)
            Assert.False(f.vscrll.Enabled)
            Assert.Equal(f.mns.Height, f.pnlSettings.Top)
        End Using
    End Sub

    <Fact>
    Public Sub FoldersAreAddedUnderTheSelectedFolderAndRemoved()
        Using f = StartMainWindow()
            f.Show()
            ' An empty name adds no node and returns Nothing.
            Assert.Null(f.AddFolder(""))
            Assert.Equal(0, f.trvFolders.Nodes.Count)
            Dim bin = f.AddFolder("bin")
            f.trvFolders.SelectedNode = bin
            Dim data = f.AddFolder("data")
            Assert.Same(bin, data.Parent)
            Assert.Equal("bin\data", data.FullPath)
            f.trvFolders.SelectedNode = data
            ' Removing the selected node takes it out of its parent.
            f.btnRemoveFolder.PerformClick()
            Assert.Equal(0, bin.Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FilesTakeTheSelectedFolderAndRemoveNeedsASelection()
        Dim file = IO.Path.GetTempFileName()
        Using f = StartMainWindow()
            f.Show()
            ' With no folder selected, the file lands in the root, shown as an empty folder cell.
            f.AddFiles({file})
            f.trvFolders.SelectedNode = f.AddFolder("bin")
            f.AddFiles({file})
            Assert.Equal(2, f.dgvFiles.Rows.Count)
            Dim row = f.dgvFiles.Rows(1)
            ' The cells hold icon, name, folder, shortcuts and a flag, while the row Tag keeps the
            ' full source path.
            Assert.Equal({IO.Path.GetFileName(file), "bin", "", False}, {row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value, row.Cells(4).Value})
            Assert.Equal("", f.dgvFiles.Rows(0).Cells(2).Value)
            Assert.Equal(file, row.Tag)
            Assert.NotNull(row.Cells(0).Value)

            f.dgvFiles.ClearSelection()
            ' Remove is enabled only while a row is selected.
            Assert.False(f.btnRemoveFile.Enabled)
            row.Selected = True
            Assert.True(f.btnRemoveFile.Enabled)
            f.btnRemoveFile.PerformClick()
            Assert.Equal(1, f.dgvFiles.Rows.Count)
            Assert.Equal("", f.dgvFiles.Rows(0).Cells(2).Value)
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub FileTypesAreAddedWithBlankIconAndTakeAnIcon()
        Using f = StartMainWindow()
            f.Show()
            f.btnAddAssoc.PerformClick()
            f.btnAddAssoc.PerformClick()
            Dim row = f.dgvAssoc.Rows(0)
            Assert.Equal(f.iml.ImageSize, CType(row.Cells(0).Value, Image).Size)
            Dim icon = IO.Path.GetTempFileName()
            Using s = IO.File.Create(icon)
                f.Icon.Save(s)
            End Using
            f.SetAssociationIcon(row, icon)
            Assert.Equal(icon, row.Tag)
            Assert.Equal(f.Icon.Width, CType(row.Cells(0).Value, Image).Width)
            row.Selected = True
            ' Removing the first association leaves the blank one, which has no icon path in its
            ' Tag.
            f.btnRemoveAssoc.PerformClick()
            Assert.Equal(1, f.dgvAssoc.Rows.Count)
            Assert.Null(f.dgvAssoc.Rows(0).Tag)
            IO.File.Delete(icon)
        End Using
    End Sub
End Class
