''' <summary>Setup.exe's start: the install wizard with a payload, the uninstall with a log beside it.</summary>
Module Program
    ''' <summary>
    ''' Must equal the mark frmMain.Build writes as the setup's last eight bytes.
    ''' </summary>
    Friend Const PayloadMark As String = "DRATINST"

    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Dim exe = Application.ExecutablePath
        Dim setup As Byte() = Nothing
        Dim project = ReadPayload(exe, setup)
        Dim log = Path.Combine(Path.GetDirectoryName(exe), LogName)
        ' A payload means install; no payload but a log beside it means this is uninstall.exe.
        If project IsNot Nothing Then
            Application.Run(New frmSetup(project, setup))
        ElseIf File.Exists(log) Then
            ' The log's first line is Name, tab, project name, as Install writes it.
            Dim name = File.ReadAllLines(log)(0).Split(ControlChars.Tab)(1)
            If MessageBox.Show("Are you sure you want to completely remove " & name & " and all of its components?", name & " Uninstall", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Uninstall(log)
                MessageBox.Show(name & " was successfully removed from your computer.", name & " Uninstall")
            End If
        Else
            MessageBox.Show("This program holds no setup.", "Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>The project appended to a setup file, or Nothing; setup gets the bytes of the program before it.</summary>
    Friend Function ReadPayload(ByVal file As String, ByRef setup As Byte()) As XElement
        Dim bytes = IO.File.ReadAllBytes(file)
        Dim n = bytes.Length
        ' Layout: program, UTF-8 XML, 8-byte length, 8-byte mark; 16 bytes is the smallest
        ' trailer.
        If n < 16 OrElse System.Text.Encoding.ASCII.GetString(bytes, n - PayloadMark.Length, PayloadMark.Length) <> PayloadMark Then Return Nothing
        Dim length = CInt(BitConverter.ToInt64(bytes, n - 16))
        ' With 1000 bytes and length 200, setup gets 1000 - 16 - 200 = 784 bytes and the XML the
        ' next 200; the upper bound n - 16 - length - 1 gives exactly that many elements.
        setup = New Byte(n - 16 - length - 1) {}
        Array.Copy(bytes, setup, setup.Length)
        Return XElement.Parse(System.Text.Encoding.UTF8.GetString(bytes, setup.Length, length))
    End Function
End Module
