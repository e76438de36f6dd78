''' <summary>
''' Designs a small project through the main window, builds a setup executable from it, then drives
''' the setup wizard and the uninstaller to check the whole round trip. The wizard and uninstaller
''' work against folders under temp and per-user registry keys. DesignProject must run before Build:
''' it fills the window and returns the output path inside the per-instance temp folder, which
''' install and uninstall also use as their root. ReadPayload links the two sides by pulling the
''' project and the setup bytes back out of the built file, or returning Nothing when it carries
''' none.
''' </summary>
Public Class BuildAndSetupTests
    Private ReadOnly temp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>A project with a file in a sub-folder and one in a folder outside the tree, shortcuts, a file type and a blank one, a licence and the uninstall shortcut.</summary>
    Private Function DesignProject(ByVal f As DratInstaller.frmMain) As String
        Directory.CreateDirectory(temp)
        Dim app = Path.Combine(temp, "drat.exe")
        File.WriteAllText(app, "program")
        File.WriteAllText(Path.Combine(temp, "readme.txt"), "read me")
        f.Show()
        f.txtName.Text = "DratTest"
        f.txtCompany.Text = "Drat Co"
        f.chkLicence.Checked = True
        f.rtf.Text = "Terms"
        ' Selecting bin first makes AddFiles put both files under bin. Row 1 is then moved to
        ' docs, a folder with no tree node, and it still installs as appFolder\docs.
        f.trvFolders.SelectedNode = f.AddFolder("bin")
        f.AddFiles({app, Path.Combine(temp, "readme.txt")})
        ' The shortcut column is split on commas: "Drat, Drat Two" later shows as two Start Menu
        ' tasks, Drat and Drat Two.
        f.dgvFiles.Rows(0).Cells(3).Value = "Drat, Drat Two"
        f.dgvFiles.Rows(0).Cells(4).Value = True
        f.dgvFiles.Rows(1).Cells(2).Value = "docs"
        f.chkUninstall.Checked = True
        f.btnAddAssoc.PerformClick()
        ' The second association row stays blank, and the wizard's task list below offers only the
        ' filled one.
        f.btnAddAssoc.PerformClick()
        f.dgvAssoc.Rows(0).Cells(1).Value = "DratTest.Document"
        f.dgvAssoc.Rows(0).Cells(2).Value = ".drattest"
        Return Path.Combine(temp, "DratTest Setup.exe")
    End Function

    <Fact>
    Public Sub BuildWritesASetupThatInstallsAndUninstalls()
        Dim output As String
        ' Prepending the stubs folder to PATH makes any program Build starts by name resolve there
        ' first. EXPLORER_LOG names a fresh file that is expected to hold the temp folder
        ' afterwards.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")) & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("EXPLORER_LOG", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
        Using f = StartMainWindow()
            output = DesignProject(f)
            f.chkCompDone.Checked = True
            Assert.True(f.Build(output))
            Assert.Equal(f.prog.Maximum, f.prog.Value)
            ' Pins the number of non-empty log lines that a successful build writes for this
            ' project.
            Assert.Equal(14, f.txtLog.Lines.Count(Function(line) line <> ""))
        End Using
        ' Gives whatever Build launched time to write the log before it is read.
        Threading.Thread.Sleep(500)
        Assert.Equal(temp, File.ReadAllText(Environment.GetEnvironmentVariable("EXPLORER_LOG")).Trim())

        Dim setup As Byte() = Nothing
        ' setup receives the executable bytes, which must reappear unchanged as uninstall.exe.
        Dim project = Global.Setup.Program.ReadPayload(output, setup)
        Dim appFolder = Path.Combine(temp, "Program Files", "DratTest")
        Dim startMenu = Path.Combine(temp, "Start Menu")
        Using wizard As New Global.Setup.frmSetup(project, setup)
            wizard.Show()
            Assert.Equal("Welcome to the DratTest Setup Wizard", wizard.lblWelcomeTitle.Text)
            wizard.btnNext.PerformClick()
            Assert.True(wizard.pnlLicence.Visible)
            ' Next stays disabled on the licence page until the terms are accepted.
            Assert.False(wizard.btnNext.Enabled)
            wizard.radAccept.Checked = True
            wizard.btnNext.PerformClick()
            wizard.txtFolder.Text = appFolder
            wizard.btnNext.PerformClick()
            Assert.Equal({"Start Menu shortcut: Drat", "Start Menu shortcut: Drat Two", "Associate .drattest files (DratTest.Document)"}, wizard.clbTasks.CheckedItems.Cast(Of String)())
            ' Unchecking index 1 drops Drat Two, so only Drat.url is created below.
            wizard.clbTasks.SetItemChecked(1, False)
            wizard.btnNext.PerformClick()
            wizard.txtStartMenu.Text = startMenu
            wizard.btnNext.PerformClick()
            Assert.True(wizard.pnlComplete.Visible)
            Assert.Equal("Finish", wizard.btnNext.Text)
        End Using

        Dim installed = Path.Combine(appFolder, "bin", "drat.exe")
        Assert.Equal("program", File.ReadAllText(installed))
        Assert.Equal("read me", File.ReadAllText(Path.Combine(appFolder, "docs", "readme.txt")))
        Assert.Contains("URL=" & New Uri(installed).AbsoluteUri, File.ReadAllText(Path.Combine(startMenu, "Drat.url")))
        Assert.False(File.Exists(Path.Combine(startMenu, "Drat Two.url")))
        Assert.True(File.Exists(Path.Combine(startMenu, "Uninstall DratTest.url")))
        Assert.Equal(setup, File.ReadAllBytes(Path.Combine(appFolder, "uninstall.exe")))
        Assert.Equal("DratTest.Document", Registry.CurrentUser.OpenSubKey("Software\Classes\.drattest").GetValue(""))
        ' The command quotes the installed program and passes the opened file as "%1".
        Assert.Equal("""" & installed & """ ""%1""", Registry.CurrentUser.OpenSubKey("Software\Classes\DratTest.Document\shell\open\command").GetValue(""))
        Dim entry = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall\DratTest")
        ' No version was entered, so the entry shows 1.0.0.0.
        Assert.Equal({"DratTest", "1.0.0.0", "Drat Co"}, {entry.GetValue("DisplayName"), entry.GetValue("DisplayVersion"), entry.GetValue("Publisher")})

        ' Uninstalling is driven only by the log written into the install folder. Afterwards the
        ' Program Files parent under temp, the Start Menu folder and all three registry keys must
        ' be gone.
        Global.Setup.Installer.Uninstall(Path.Combine(appFolder, "uninstall.log"))
        Assert.False(Directory.Exists(Path.Combine(temp, "Program Files")))
        Assert.False(Directory.Exists(startMenu))
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Classes\.drattest"))
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Classes\DratTest.Document"))
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall\DratTest"))
        Directory.Delete(temp, True)
    End Sub

    <Fact>
    Public Sub WizardWithoutLicenceGoesFromWelcomeToTheFolderPage()
        Dim project As XElement
        Using f = StartMainWindow()
            project = f.ProjectXml()
        End Using
        ' A project from a fresh window has no licence, so Next skips the licence page. An empty
        ' byte array is enough because nothing is installed.
        Using wizard As New Global.Setup.frmSetup(project, {})
            wizard.Show()
            wizard.btnNext.PerformClick()
            Assert.True(wizard.pnlFolder.Visible)
            Assert.False(wizard.pnlLicence.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BuildRefusesAProjectWithoutFiles()
        Using f = StartMainWindow()
            f.Show()
            Dim output = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            ' With no files, Build returns False, logs the reason and writes no output.
            Assert.False(f.Build(output))
            Assert.Contains("no files", f.txtLog.Text)
            Assert.False(File.Exists(output))
        End Using
    End Sub

    <Fact>
    Public Sub SetupFileWithoutPayloadHoldsNoSetup()
        Dim setup As Byte() = Nothing
        ' The wizard's own assembly carries no appended payload, so ReadPayload returns Nothing.
        Assert.Null(Global.Setup.Program.ReadPayload(GetType(Global.Setup.frmSetup).Assembly.Location, setup))
    End Sub
End Class
