''' <summary>The install wizard: Welcome, Licence (when shown), Application folder, Additional tasks, Start Menu folder, Installing, Complete.</summary>
Public Class frmSetup
    Private ReadOnly project As XElement
    Private ReadOnly setup As Byte()
    Private ReadOnly pages As New List(Of Panel)
    Private page As Integer

    Friend Sub New(ByVal project As XElement, ByVal setup As Byte())
        InitializeComponent()
        Me.project = project
        Me.setup = setup
        Text = Expand(project, "<APPNAME> Setup")
        If project.<SetupIcon>.@Data IsNot Nothing Then Icon = New Icon(New MemoryStream(Convert.FromBase64String(project.<SetupIcon>.@Data)))
        picSide.Image = EmbeddedImage("SideImage")
        picApp.Image = EmbeddedImage("AppImage")
        ' Page order follows the wizard; page always indexes this list.
        pages.AddRange({pnlWelcome, pnlLicence, pnlFolder, pnlTasks, pnlStart, pnlInstall, pnlComplete})
        ' Without a licence the panel leaves the list, so later pages move up one index.
        If Not CBool(project.@ShowLicence) Then
            pages.Remove(pnlLicence)
            pnlLicence.Visible = False
        End If
        For Each pnl In pages
            For Each label As Control In pnl.Controls
                ' A label whose Tag names a project element shows that element's text, expanded.
                If label.Tag IsNot Nothing Then label.Text = Expand(project, project.Element(CStr(label.Tag)).Value)
            Next
        Next
        rtfLicence.Rtf = project.<Licence>.Value
        ' Anything other than 64-bit installs under the 32-bit Program Files folder.
        Dim programFiles = If(project.<Platform>.Value = "64-bit", Environment.SpecialFolder.ProgramFiles, Environment.SpecialFolder.ProgramFilesX86)
        txtFolder.Text = Path.Combine(Environment.GetFolderPath(programFiles), LocalPath(project.<ProgramFiles>.Value))
        txtStartMenu.Text = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu), LocalPath(project.<StartMenu>.Value))
        For Each task In Tasks(project)
            ' Every task starts ticked.
            clbTasks.Items.Add(task, True)
        Next
        ShowPage(0)
    End Sub

    ''' <summary>An image embedded in the project, or Nothing for &lt;DEFAULT&gt;, the setup's own plain look.</summary>
    Private Function EmbeddedImage(ByVal element As String) As Image
        Dim data = project.Element(element).@Data
        ' No Data, as for <DEFAULT>, means no image.
        If data Is Nothing Then Return Nothing
        Return Image.FromStream(New MemoryStream(Convert.FromBase64String(data)))
    End Function

    Private Sub ShowPage(ByVal index As Integer)
        page = index
        Dim current = pages(index)
        For Each pnl In pages
            pnl.Visible = pnl Is current
        Next
        ' Welcome and Complete show the side image; the others show a header whose title and
        ' subtitle come from the panel's Tag plus Title and Sub, so a panel tagged Folder reads
        ' FolderTitle and FolderSub.
        Dim outer = current Is pnlWelcome OrElse current Is pnlComplete
        picSide.Visible = outer
        pnlHeader.Visible = Not outer
        If Not outer Then
            lblTitle.Text = Expand(project, project.Element(CStr(current.Tag) & "Title").Value)
            lblSub.Text = Expand(project, project.Element(CStr(current.Tag) & "Sub").Value)
        End If
        btnBack.Enabled = index > 0 AndAlso current IsNot pnlInstall AndAlso current IsNot pnlComplete
        ' Next stays off while installing, and on the licence page until accept is checked.
        btnNext.Enabled = current IsNot pnlInstall AndAlso (current IsNot pnlLicence OrElse radAccept.Checked)
        btnNext.Text = If(current Is pnlComplete, "Finish", "Next >")
        btnCancel.Enabled = current IsNot pnlComplete
        ' Installing runs synchronously from here, then moves on to Complete itself.
        If current Is pnlInstall Then RunInstall()
    End Sub

    Private Sub RunInstall()
        ' Install reports once for folders, once per file, then once each for the uninstaller,
        ' file types and uninstall entry, so Maximum is files + 4: three files give 7 steps.
        progInstall.Maximum = project.<Files>.<File>.Count() + 4
        ' The ticked task texts go over as shown, for Install to match.
        Install(project, setup, txtFolder.Text, txtStartMenu.Text, clbTasks.CheckedItems.Cast(Of String)().ToList(),
                Sub(status)
                    lblStatus.Text = status
                    progInstall.Increment(1)
                    ' DoEvents repaints status and bar while the install blocks the UI thread.
                    Application.DoEvents()
                End Sub)
        ShowPage(page + 1)
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click
        If pages(page) Is pnlComplete Then
            Close()
        Else
            ShowPage(page + 1)
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBack.Click
        ShowPage(page - 1)
    End Sub

    Private Sub radAccept_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radAccept.CheckedChanged
        ' Unchecking accept disables Next again.
        btnNext.Enabled = radAccept.Checked
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowse.Click
        ' Browsing starts from the folder already entered.
        fbd.SelectedPath = txtFolder.Text
        If fbd.ShowDialog(Me) = DialogResult.OK Then txtFolder.Text = fbd.SelectedPath
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
