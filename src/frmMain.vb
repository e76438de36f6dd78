''' <summary>
''' Edits an installer project in four collapsible sections, saves and opens it as XML, and builds a
''' setup program from it. ProjectXml gathers every control's state into one element and LoadProject
''' puts such an element back, with TextSettings mapping element names to controls for both; New,
''' Open, Save and Build all pass through this pair. Build embeds, as base64, the bytes of every
''' file, image and icon the XML names, then writes Setup.exe from this program's directory followed
''' by the XML, its length and a mark. Source files are read only at build time; until then the
''' grids keep their paths in row Tags.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Must match Program.PayloadMark in the setup, which checks the last eight bytes for it.
    ''' </summary>
    Private Const PayloadMark As String = "DRATINST"
    ''' <summary>
    ''' Snapshot of the settings just after loading, restored by New.
    ''' </summary>
    Private startProject As XElement
    ''' <summary>
    ''' Empty means never saved, so Save falls through to Save As.
    ''' </summary>
    Private projectFile As String = ""

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        cmbPlatform.SelectedIndex = 0
        For Each family In FontFamily.Families
            cmbFont.Items.Add(family.Name)
        Next
        ' Fills both icon previews before any path is typed.
        txtIcon_TextChanged(Nothing, Nothing)
        startProject = ProjectXml()
        ArrangeSections()
    End Sub

#Region "Sections"
    ''' <summary>
    ''' Each click re-lays out every section from the buttons' Checked states.
    ''' </summary>
    Private Sub rad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles rad0.Click, rad1.Click, rad2.Click, rad3.Click
        ArrangeSections()
    End Sub

    ''' <summary>Opens the checked section's panel under its button, closes the others and moves the buttons below it.</summary>
    Private Sub ArrangeSections()
        ' Stacks each button, then its panel if checked, then the next button: with buttons 24
        ' high and an open 200-high pnl0, rad0 sits at 0, pnl0 at 24, rad1 at 224.
        Dim top = 0
        For i = 0 To 3
            ' Controls are found by name, so rad0 to rad3 and pnl0 to pnl3 must stay direct
            ' children of pnlSettings.
            Dim rad = pnlSettings.Controls("rad" & i)
            Dim pnl = pnlSettings.Controls("pnl" & i)
            rad.Top = top
            top = rad.Bottom
            pnl.Visible = CType(rad, RadioButton).Checked
            If pnl.Visible Then
                pnl.Top = top
                top = pnl.Bottom
            End If
        Next
        ' The stacked height is what the scroll bar measures in Resize.
        pnlSettings.Height = top
        frmMain_Resize(Nothing, Nothing)
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        ' Visible height is the client area below the menu strip, at least 1.
        Dim visible = Math.Max(1, ClientSize.Height - mns.Height)
        vscrll.LargeChange = visible
        ' A scroll bar's value reaches at most Maximum - LargeChange + 1, here height - visible: a
        ' 900-high panel in 600 visible scrolls to 300.
        vscrll.Maximum = Math.Max(0, pnlSettings.Height - 1)
        vscrll.Enabled = pnlSettings.Height > visible
        ' Clamping keeps the panel from scrolling past its end after the window grows or a section
        ' closes.
        vscrll.Value = Math.Max(0, Math.Min(vscrll.Value, pnlSettings.Height - visible))
        vscrll_ValueChanged(Nothing, Nothing)
    End Sub

    Private Sub vscrll_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscrll.ValueChanged
        ' Scrolling moves the panel up under the menu by the scroll value.
        pnlSettings.Top = mns.Height - vscrll.Value
    End Sub
#End Region

#Region "General"
    Private Sub btnAddFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddFolder.Click
        AddFolder(InputBox("Name of the new folder:", "New folder"))
    End Sub

    ''' <summary>Adds a folder under the selected folder, or at the top when none is selected; an empty name adds nothing.</summary>
    Friend Function AddFolder(ByVal name As String) As TreeNode
        ' InputBox returns an empty string on Cancel, which adds nothing.
        If name = "" Then Return Nothing
        Dim nodes = If(trvFolders.SelectedNode Is Nothing, trvFolders.Nodes, trvFolders.SelectedNode.Nodes)
        Dim node = nodes.Add(name)
        node.EnsureVisible()
        Return node
    End Function

    Private Sub btnRemoveFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveFolder.Click
        If trvFolders.SelectedNode IsNot Nothing Then trvFolders.SelectedNode.Remove()
    End Sub

    Private Sub btnAddFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddFile.Click
        ofd.Filter = "All files (*.*)|*.*"
        ofd.Multiselect = True
        If ofd.ShowDialog(Me) = DialogResult.OK Then AddFiles(ofd.FileNames)
    End Sub

    Private Sub dgvFiles_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles dgvFiles.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub dgvFiles_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles dgvFiles.DragDrop
        AddFiles(CType(e.Data.GetData(DataFormats.FileDrop), String()))
    End Sub

    ''' <summary>Adds a row for each file, to be installed into the selected folder (empty for the application folder).</summary>
    Friend Sub AddFiles(ByVal files As String())
        ' FullPath joins node texts with the tree's PathSeparator, backslash by default, the form
        ' Installer.LocalPath expects: Data holding Maps gives Data\Maps.
        Dim folder = If(trvFolders.SelectedNode Is Nothing, "", trvFolders.SelectedNode.FullPath)
        For Each file In files
            AddFile(file, folder, "", False)
        Next
    End Sub

    Private Sub AddFile(ByVal file As String, ByVal folder As String, ByVal shortcuts As String, ByVal mainExe As Boolean)
        ' Columns are 0 icon, 1 file name, 2 folder, 3 shortcuts, 4 main exe, the indexes
        ' ProjectXml reads; an icon is extracted only while the source exists, and the full source
        ' path lives in the Tag.
        Dim row = dgvFiles.Rows(dgvFiles.Rows.Add(If(IO.File.Exists(file), Icon.ExtractAssociatedIcon(file).ToBitmap(), Nothing), Path.GetFileName(file), folder, shortcuts, mainExe))
        row.Tag = file
    End Sub

    Private Sub dgvFiles_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvFiles.SelectionChanged
        btnRemoveFile.Enabled = dgvFiles.SelectedRows.Count > 0
    End Sub

    Private Sub btnRemoveFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveFile.Click
        For Each row As DataGridViewRow In dgvFiles.SelectedRows
            dgvFiles.Rows.Remove(row)
        Next
    End Sub

    Private Sub btnAddAssoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddAssoc.Click
        AddAssociation("", "", "")
    End Sub

    Private Sub AddAssociation(ByVal type As String, ByVal extension As String, ByVal icon As String)
        ' Columns are 0 image 1 of iml until an icon is chosen, 1 type, 2 extension, 3 the Browse
        ' text; ProjectXml reads 1 and 2.
        Dim row = dgvAssoc.Rows(dgvAssoc.Rows.Add(iml.Images(1), type, extension, "Browse..."))
        If icon <> "" Then SetAssociationIcon(row, icon)
    End Sub

    Private Sub btnRemoveAssoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveAssoc.Click
        For Each row As DataGridViewRow In dgvAssoc.SelectedRows
            dgvAssoc.Rows.Remove(row)
        Next
    End Sub

    Private Sub dgvAssoc_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvAssoc.CellContentClick
        ' Header clicks (row -1) and clicks outside Column6 are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> Column6.Index Then Return
        Dim file = PickFile("Icons (*.ico)|*.ico")
        If file <> "" Then SetAssociationIcon(dgvAssoc.Rows(e.RowIndex), file)
    End Sub

    ''' <summary>Shows the .ico file in the row's image cell, while it exists, and keeps its path.</summary>
    Friend Sub SetAssociationIcon(ByVal row As DataGridViewRow, ByVal file As String)
        If IO.File.Exists(file) Then row.Cells(0).Value = New Icon(file).ToBitmap()
        ' The path is kept even when the file is missing, so a loaded project keeps naming it.
        row.Tag = file
    End Sub
#End Region

#Region "Design, licence and compile"
    Private Const ImageFilter As String = "Images (*.bmp;*.png;*.jpg;*.gif)|*.bmp;*.png;*.jpg;*.jpeg;*.gif"

    Private Function PickFile(ByVal filter As String) As String
        ofd.Filter = filter
        ofd.Multiselect = False
        ' Clearing FileName stops the previous pick being offered again.
        ofd.FileName = ""
        Return If(ofd.ShowDialog(Me) = DialogResult.OK, ofd.FileName, "")
    End Function

    Private Function PickSaveFile(ByVal filter As String) As String
        sfd.Filter = filter
        sfd.FileName = ""
        Return If(sfd.ShowDialog(Me) = DialogResult.OK, sfd.FileName, "")
    End Function

    Private Sub btnSide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSide.Click
        Dim file = PickFile(ImageFilter)
        If file <> "" Then txtSide.Text = file
    End Sub

    Private Sub btnApp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnApp.Click
        Dim file = PickFile(ImageFilter)
        If file <> "" Then txtApp.Text = file
    End Sub

    Private Sub chkLicence_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkLicence.CheckedChanged
        pnlLicence.Enabled = chkLicence.Checked
        grpLicence.Enabled = chkLicence.Checked
    End Sub

    ''' <summary>Applies the chosen family and size to the licence's selection.</summary>
    Private Sub cmbFont_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFont.SelectedIndexChanged, cmbSize.TextChanged
        Dim size As Single
        ' A size box that is empty, not a number or not positive changes nothing, since Font
        ' rejects a size of zero or less.
        If Not Single.TryParse(cmbSize.Text, size) OrElse size <= 0 Then Return
        ' SelectionFont is Nothing when the selection mixes fonts, so the box's own font stands
        ' in.
        Dim current = If(rtf.SelectionFont, rtf.Font)
        ' An empty family box keeps the current family.
        rtf.SelectionFont = New Font(If(cmbFont.Text = "", current.FontFamily.Name, cmbFont.Text), size, current.Style)
    End Sub

    ''' <summary>Switches the style bit 2^Tag of the selection on or off.</summary>
    Private Sub chkStyle_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkBold.CheckedChanged, chkItalic.CheckedChanged, chkUnderline.CheckedChanged
        Dim chk = CType(sender, CheckBox)
        ' Tag holds the bit's index: FontStyle Bold is 1, Italic 2, Underline 4, so Tag 1 gives 1
        ' << 1 = 2, Italic.
        Dim bit = CType(1 << CInt(chk.Tag), FontStyle)
        Dim current = If(rtf.SelectionFont, rtf.Font)
        ' Or sets the bit and And Not clears it: Bold and Italic, 3, cleared of Italic gives 3 And
        ' Not 2 = 1, Bold.
        rtf.SelectionFont = New Font(current, If(chk.Checked, current.Style Or bit, current.Style And Not bit))
    End Sub

    Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpen.Click
        Dim file = PickFile("Rich Text Format (*.rtf)|*.rtf")
        If file <> "" Then rtf.LoadFile(file, RichTextBoxStreamType.RichText)
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Dim file = PickSaveFile("Rich Text Format (*.rtf)|*.rtf")
        If file <> "" Then rtf.SaveFile(file, RichTextBoxStreamType.RichText)
    End Sub

    Private Sub btnSetIcon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetIcon.Click
        Dim file = PickFile("Icons (*.ico)|*.ico")
        If file <> "" Then txtIcon.Text = file
    End Sub

    Private Sub btnUninstall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUninstall.Click
        Dim file = PickFile("Icons (*.ico)|*.ico")
        If file <> "" Then txtUninstall.Text = file
    End Sub

    ''' <summary>Shows the setup and uninstall icons, the form's own icon while they read &lt;DEFAULT&gt;.</summary>
    Private Sub txtIcon_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIcon.TextChanged, txtUninstall.TextChanged
        picIcon.Image = IconImage(txtIcon.Text)
        picUninstall.Image = IconImage(txtUninstall.Text)
    End Sub

    Private Function IconImage(ByVal file As String) As Image
        ' Any text that is not an existing file, such as <DEFAULT> or a half-typed path, shows the
        ' form's icon.
        If Not IO.File.Exists(file) Then Return Me.Icon.ToBitmap()
        Return New Icon(file).ToBitmap()
    End Function

    Private Sub btnOutput_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOutput.Click
        Dim file = PickSaveFile("Setup program (*.exe)|*.exe")
        If file <> "" Then txtOutput.Text = file
    End Sub

    Private Sub txtOutput_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtOutput.TextChanged
        ' Build needs an output path.
        btnCompile.Enabled = txtOutput.Text <> ""
    End Sub
#End Region

#Region "Project file"
    ''' <summary>The settings that are plain text, by the name of their element in the project file.</summary>
    Private Function TextSettings() As Dictionary(Of String, Control)
        ' Keys are element names; the setup reads Name, Company, Platform, ProgramFiles, StartMenu
        ' and AppData by name and looks others up through its labels' and panels' Tags, while the
        ' four image and icon entries hold file paths that Build embeds.
        Return New Dictionary(Of String, Control) From {
            {"Company", txtCompany}, {"Name", txtName}, {"Platform", cmbPlatform},
            {"ProgramFiles", txtPF}, {"AppData", txtAD}, {"StartMenu", txtStart},
            {"WelcomeTitle", txtWelcomeTitle}, {"WelcomeBody", txtWelcomeBody},
            {"LicenceTitle", txtLicenceTitle}, {"LicenceSub", txtLicenceSub}, {"LicenceBody", txtLicenceBody},
            {"FolderTitle", txtAppTitle}, {"FolderSub", txtAppSub}, {"FolderBody", txtAppBody},
            {"TasksTitle", txtAddTitle}, {"TasksSub", txtAddSub}, {"TasksBody", txtAddBody},
            {"StartTitle", txtStartTitle}, {"StartSub", txtStartSub}, {"StartBody", txtStartBody},
            {"InstallTitle", txtInstall}, {"InstallSub", txtInstallSub},
            {"CompleteTitle", txtFinTitle}, {"CompleteBody", txtFinBody},
            {"SideImage", txtSide}, {"AppImage", txtApp},
            {"SetupIcon", txtIcon}, {"UninstallIcon", txtUninstall}, {"Output", txtOutput}}
    End Function

    ''' <summary>The project as XML: every setting of the four sections, a grid cell still being edited included. File, Save and Build write this.</summary>
    Friend Function ProjectXml() As XElement
        dgvFiles.EndEdit()
        dgvAssoc.EndEdit()
        Dim x = <DratInstaller Version=<%= String.Join(".", txtVersion1.Text, txtVersion2.Text, txtVersion3.Text, txtVersion4.Text) %>
                    IncludeUninstall=<%= chkUninstall.Checked %> ShowLicence=<%= chkLicence.Checked %> OpenFolder=<%= chkCompDone.Checked %>>
                    <Folders><%= FolderXml(trvFolders.Nodes) %></Folders>
                    <Files><%= From row As DataGridViewRow In dgvFiles.Rows
                               Select <File Path=<%= row.Tag %> Folder=<%= row.Cells(2).Value %> Shortcuts=<%= row.Cells(3).Value %> MainExe=<%= CBool(row.Cells(4).Value) %>/> %></Files>
                    <Associations><%= From row As DataGridViewRow In dgvAssoc.Rows
                                      Select <Association Type=<%= row.Cells(1).Value %> Extension=<%= row.Cells(2).Value %> Icon=<%= row.Tag %>/> %></Associations>
                    <Licence><%= rtf.Rtf %></Licence>
                </DratInstaller>
        ' The plain-text settings follow as child elements named by their keys.
        For Each setting In TextSettings()
            x.Add(New XElement(setting.Key, setting.Value.Text))
        Next
        Return x
    End Function

    ''' <summary>
    ''' Recursion nests Folder elements as the tree nests its nodes; the setup walks them at every
    ''' depth.
    ''' </summary>
    Private Function FolderXml(ByVal nodes As TreeNodeCollection) As IEnumerable(Of XElement)
        Return From node As TreeNode In nodes Select <Folder Name=<%= node.Text %>><%= FolderXml(node.Nodes) %></Folder>
    End Function

    ''' <summary>Puts every setting, the tree and the rows included, back as the project file holds them.</summary>
    Friend Sub LoadProject(ByVal x As XElement)
        For Each setting In TextSettings()
            ' Every element TextSettings names must be present in the file.
            setting.Value.Text = x.Element(setting.Key).Value
        Next
        ' The version must have at least four dot-separated parts.
        Dim version = x.@Version.Split("."c)
        txtVersion1.Text = version(0)
        txtVersion2.Text = version(1)
        txtVersion3.Text = version(2)
        txtVersion4.Text = version(3)
        chkUninstall.Checked = CBool(x.@IncludeUninstall)
        chkLicence.Checked = CBool(x.@ShowLicence)
        chkCompDone.Checked = CBool(x.@OpenFolder)
        trvFolders.Nodes.Clear()
        ' Only the first Folders element is read.
        LoadFolders(trvFolders.Nodes, x.<Folders>(0))
        dgvFiles.Rows.Clear()
        ' Rows go through AddFile and AddAssociation so icons are extracted again from the stored
        ' paths.
        For Each f In x.<Files>.<File>
            AddFile(f.@Path, f.@Folder, f.@Shortcuts, CBool(f.@MainExe))
        Next
        dgvAssoc.Rows.Clear()
        For Each a In x.<Associations>.<Association>
            AddAssociation(a.@Type, a.@Extension, a.@Icon)
        Next
        rtf.Rtf = x.<Licence>.Value
    End Sub

    Private Sub LoadFolders(ByVal nodes As TreeNodeCollection, ByVal x As XElement)
        For Each folder In x.<Folder>
            LoadFolders(nodes.Add(folder.@Name).Nodes, folder)
        Next
    End Sub

    Private Sub tsmNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmNew.Click
        ' New restores the snapshot taken at load rather than clearing controls.
        LoadProject(startProject)
        projectFile = ""
    End Sub

    Private Sub tsmOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmOpen.Click
        Dim file = PickFile("DratInstaller projects (*.drat)|*.drat")
        If file <> "" Then OpenProject(file)
    End Sub

    Friend Sub OpenProject(ByVal file As String)
        LoadProject(XElement.Load(file))
        ' The file is remembered only once loading succeeds.
        projectFile = file
    End Sub

    Private Sub tsmSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSave.Click
        If projectFile = "" Then
            tsmSaveAs_Click(sender, e)
        Else
            SaveProject(projectFile)
        End If
    End Sub

    Private Sub tsmSaveAs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSaveAs.Click
        Dim file = PickSaveFile("DratInstaller projects (*.drat)|*.drat")
        If file <> "" Then SaveProject(file)
    End Sub

    Friend Sub SaveProject(ByVal file As String)
        ProjectXml().Save(file)
        ' Later Saves go to this file without asking.
        projectFile = file
    End Sub

    Private Sub tsmExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmExit.Click
        Close()
    End Sub

    Private Sub tsmAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmAbout.Click
        MessageBox.Show(Me, Application.ProductName & " " & My.Application.Info.Version.ToString(), "About " & Application.ProductName)
    End Sub
#End Region

#Region "Build"
    Private Sub btnCompile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCompile.Click
        Build(txtOutput.Text)
    End Sub

    ''' <summary>
    ''' Each log line also advances the bar by one; DoEvents lets it show while the build holds the
    ''' UI thread.
    ''' </summary>
    Private Sub Log(ByVal line As String)
        txtLog.AppendText(line & Environment.NewLine)
        prog.Increment(1)
        Application.DoEvents()
    End Sub

    ''' <summary>Embeds the bytes of a file that the project names into the element that names it.</summary>
    Private Sub Embed(ByVal element As XElement, ByVal file As String)
        ' Empty paths and <DEFAULT> embed nothing, which the setup then treats as having no image
        ' or icon.
        If file <> "" AndAlso file <> "<DEFAULT>" Then element.@Data = Convert.ToBase64String(IO.File.ReadAllBytes(file))
    End Sub

    ''' <summary>Writes Setup.exe, then the project's XML with every file embedded, then the trailer that finds it.</summary>
    Friend Function Build(ByVal output As String) As Boolean
        txtLog.Clear()
        prog.Value = 0
        If dgvFiles.Rows.Count = 0 Then
            Log("There are no files to install: add at least one file.")
            Return False
        End If
        Try
            Log("Checking the files: " & dgvFiles.Rows.Count)
            Log("Reading the project")
            Dim x = ProjectXml()
            Log("Embedding the application files")
            ' These copies get base64 in a Data attribute next to their source Path.
            For Each f In x.<Files>.<File>
                Embed(f, f.@Path)
            Next
            For Each image In {"SideImage", "AppImage", "SetupIcon", "UninstallIcon"}
                Log("Embedding " & image)
                ' These elements' text is the chosen path, set through TextSettings; Data is added
                ' beside it, and the setup reads only Data.
                Embed(x.Element(image), x.Element(image).Value)
            Next
            Log("Embedding the file type icons")
            For Each a In x.<Associations>.<Association>
                Embed(a, a.@Icon)
            Next
            Log("Reading Setup.exe")
            ' Setup.exe has to sit in this program's base directory.
            Dim setup = IO.File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup.exe"))
            Log("Encoding the payload")
            ' Unformatted, the XML is one line of UTF-8; its byte count, not its character count,
            ' goes into the trailer.
            Dim payload = System.Text.Encoding.UTF8.GetBytes(x.ToString(SaveOptions.DisableFormatting))
            Using stream = IO.File.Create(output)
                Log("Writing the setup program to " & output)
                stream.Write(setup, 0, setup.Length)
                Log("Writing the payload")
                stream.Write(payload, 0, payload.Length)
                Log("Writing the trailer")
                ' Trailer: the payload length as eight bytes, then the mark, which ReadPayload
                ' reads at n - 16 and in the last eight bytes.
                stream.Write(BitConverter.GetBytes(CLng(payload.Length)), 0, 8)
                stream.Write(System.Text.Encoding.ASCII.GetBytes(PayloadMark), 0, PayloadMark.Length)
            End Using
            Log("Done")
            ' Quotes keep a folder with spaces one argument to Explorer.
            If chkCompDone.Checked Then Process.Start("explorer.exe", """" & Path.GetDirectoryName(Path.GetFullPath(output)) & """")
            Return True
        Catch ex As Exception
            ' Any exception from reading, embedding or writing ends the build here with its
            ' message logged.
            Log("Build failed: " & ex.Message)
            Return False
        End Try
    End Function
#End Region
End Class
