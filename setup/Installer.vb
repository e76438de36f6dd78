''' <summary>Installs a project's files, shortcuts and registry entries, and removes them again by the log it writes.</summary>
Module Installer
    ''' <summary>
    ''' Program.Main looks for this log beside the running executable; uninstall.exe is written into
    ''' the same folder, so it finds it.
    ''' </summary>
    Friend Const LogName As String = "uninstall.log"
    ''' <summary>
    ''' Every key is created under Registry.CurrentUser; the project name is appended to this.
    ''' </summary>
    Private Const UninstallKey As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\"

    ''' <summary>A page text with &lt;APPNAME&gt; and &lt;VERSION&gt; replaced.</summary>
    Friend Function Expand(ByVal project As XElement, ByVal text As String) As String
        Return text.Replace("<APPNAME>", project.<Name>.Value).Replace("<VERSION>", project.@Version)
    End Function

    ''' <summary>A folder path of the project (written with \) on this system.</summary>
    Friend Function LocalPath(ByVal folder As String) As String
        Return folder.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' A missing Shortcuts attribute gives no names; " Main, ,Help " gives Main and Help.
    ''' </summary>
    Friend Function Shortcuts(ByVal file As XElement) As IEnumerable(Of String)
        Return From name In If(file.@Shortcuts, "").Split(","c) Where name.Trim() <> "" Select name.Trim()
    End Function

    ''' <summary>
    ''' Install matches ticked checklist items against this same text, so both sides must build it
    ''' here.
    ''' </summary>
    Private Function ShortcutTask(ByVal name As String) As String
        Return "Start Menu shortcut: " & name
    End Function

    Private Function AssociationTask(ByVal association As XElement) As String
        Return "Associate " & association.@Extension & " files (" & association.@Type & ")"
    End Function

    ''' <summary>The additional tasks: a Start Menu shortcut each, a file association each that names its extension and type.</summary>
    Friend Function Tasks(ByVal project As XElement) As List(Of String)
        Dim list = (From file In project.<Files>.<File> From name In Shortcuts(file) Select ShortcutTask(name)).ToList()
        ' Associations lacking an extension or a type are never offered, so Install never finds
        ' them ticked and skips them.
        list.AddRange(From association In project.<Associations>.<Association> Where association.@Extension <> "" AndAlso association.@Type <> "" Select AssociationTask(association))
        Return list
    End Function

    ''' <summary>Writes an embedded file and logs it.</summary>
    Private Sub WriteFile(ByVal file As String, ByVal data As String, ByVal log As List(Of String))
        IO.File.WriteAllBytes(file, Convert.FromBase64String(data))
        log.Add("File" & ControlChars.Tab & file)
    End Sub

    ''' <summary>Creates a folder and the folders above it that are missing, logging each one created.</summary>
    Private Sub CreateFolder(ByVal folder As String, ByVal log As List(Of String))
        ' Recurses to the first existing ancestor and creates on the way back, so parents are
        ' logged before children: for C:\P\App with only C:\ present, C:\P is logged, then
        ' C:\P\App.
        If Directory.Exists(folder) Then Return
        CreateFolder(Path.GetDirectoryName(folder), log)
        Directory.CreateDirectory(folder)
        log.Add("Folder" & ControlChars.Tab & folder)
    End Sub

    Private Sub WriteShortcut(ByVal shortcut As String, ByVal target As String, ByVal log As List(Of String))
        IO.File.WriteAllText(shortcut, "[InternetShortcut]" & vbCrLf & "URL=" & New Uri(target).AbsoluteUri & vbCrLf)
        log.Add("File" & ControlChars.Tab & shortcut)
    End Sub

    Private Function CreateKey(ByVal key As String, ByVal log As List(Of String)) As RegistryKey
        ' Only this key is logged, before it is created; subkeys made under it go with it in
        ' Uninstall's DeleteSubKeyTree.
        log.Add("Key" & ControlChars.Tab & key)
        Return Registry.CurrentUser.CreateSubKey(key)
    End Function

    ''' <summary>Installs the project into appFolder with its shortcuts in startFolder, doing the ticked tasks only.</summary>
    Friend Sub Install(ByVal project As XElement, ByVal setup As Byte(), ByVal appFolder As String, ByVal startFolder As String, ByVal ticked As ICollection(Of String), ByVal progress As Action(Of String))
        Dim name = project.<Name>.Value
        ' Program.Main reads this first line back as the name for its prompts; Uninstall's Select
        ' Case passes over it.
        Dim log As New List(Of String) From {"Name" & ControlChars.Tab & name}
        ' Full paths go into the log, so uninstalling does not depend on the working directory.
        appFolder = Path.GetFullPath(appFolder)
        startFolder = Path.GetFullPath(startFolder)

        progress("Creating folders")
        CreateFolder(appFolder, log)
        ' Each path joins its Folder ancestors outermost first, so Data holding Maps gives
        ' appFolder\Data\Maps.
        For Each folder In project.<Folders>...<Folder>
            CreateFolder(Path.Combine(appFolder, String.Join(Path.DirectorySeparatorChar, From f In folder.AncestorsAndSelf("Folder").Reverse() Select folderName = f.@Name)), log)
        Next
        CreateFolder(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), LocalPath(project.<AppData>.Value)), log)

        Dim mainExe = ""
        ' Only the file name of the source Path is kept: Path D:\src\a.exe with Folder bin lands
        ' at appFolder\bin\a.exe.
        For Each file In project.<Files>.<File>
            Dim target = Path.Combine(appFolder, LocalPath(file.@Folder), Path.GetFileName(LocalPath(file.@Path)))
            progress("Copying " & target)
            CreateFolder(Path.GetDirectoryName(target), log)
            WriteFile(target, file.@Data, log)
            ' If several files are flagged, the last one wins.
            If CBool(file.@MainExe) Then mainExe = target
            For Each shortcut In Shortcuts(file)
                If ticked.Contains(ShortcutTask(shortcut)) Then
                    CreateFolder(startFolder, log)
                    WriteShortcut(Path.Combine(startFolder, shortcut & ".url"), target, log)
                End If
            Next
        Next

        progress("Writing the uninstaller")
        Dim uninstaller = Path.Combine(appFolder, "uninstall.exe")
        ' The setup bytes without payload become uninstall.exe, which later finds no payload but
        ' the log beside it.
        IO.File.WriteAllBytes(uninstaller, setup)
        log.Add("File" & ControlChars.Tab & uninstaller)
        If CBool(project.@IncludeUninstall) Then
            CreateFolder(startFolder, log)
            WriteShortcut(Path.Combine(startFolder, "Uninstall " & name & ".url"), uninstaller, log)
        End If

        progress("Registering file types")
        For Each association In project.<Associations>.<Association>
            If Not ticked.Contains(AssociationTask(association)) Then Continue For
            Dim icon = mainExe
            If association.@Data IsNot Nothing Then
                ' An association's own icon is named after its extension, e.g. .txt gives txt.ico;
                ' otherwise the main executable is the icon.
                icon = Path.Combine(appFolder, association.@Extension.TrimStart("."c) & ".ico")
                WriteFile(icon, association.@Data, log)
            End If
            Using extension = CreateKey("Software\Classes\" & association.@Extension, log)
                extension.SetValue("", association.@Type)
            End Using
            Using type = CreateKey("Software\Classes\" & association.@Type, log)
                type.SetValue("", association.@Type)
                type.CreateSubKey("DefaultIcon").SetValue("", icon)
                ' Gives e.g. "C:\App\a.exe" "%1", quoted for spaces.
                type.CreateSubKey("shell\open\command").SetValue("", """" & mainExe & """ ""%1""")
            End Using
        Next

        progress("Registering the uninstaller")
        Dim uninstallIcon = uninstaller
        If project.<UninstallIcon>.@Data IsNot Nothing Then
            uninstallIcon = Path.Combine(appFolder, "uninstall.ico")
            WriteFile(uninstallIcon, project.<UninstallIcon>.@Data, log)
        End If
        Using entry = CreateKey(UninstallKey & name, log)
            entry.SetValue("DisplayName", name)
            entry.SetValue("DisplayVersion", project.@Version)
            entry.SetValue("Publisher", project.<Company>.Value)
            entry.SetValue("DisplayIcon", uninstallIcon)
            entry.SetValue("UninstallString", """" & uninstaller & """")
        End Using
        Dim logFile = Path.Combine(appFolder, LogName)
        ' The log lists itself, so the uninstall removes it too.
        log.Add("File" & ControlChars.Tab & logFile)
        IO.File.WriteAllLines(logFile, log)
    End Sub

    ''' <summary>Removes, last first, every file, folder and registry key that the log lists.</summary>
    Friend Sub Uninstall(ByVal logFile As String)
        ' Lines are all read first; last-first order removes files before their folders and
        ' children before parents.
        For Each entry In IO.File.ReadAllLines(logFile).Reverse()
            Dim item = entry.Split(ControlChars.Tab)
            Select Case item(0)
                Case "File"
                    IO.File.Delete(item(1))
                Case "Folder"
                    ' Only empty folders go, so one still holding the user's files stays.
                    If Directory.Exists(item(1)) AndAlso Not Directory.EnumerateFileSystemEntries(item(1)).Any() Then Directory.Delete(item(1))
                Case "Key"
                    ' False: a key already gone is no error.
                    Registry.CurrentUser.DeleteSubKeyTree(item(1), False)
            End Select
        Next
    End Sub
End Module
