Imports System.Reflection

Module Program
    ''' <summary>Opens the main window as the program's own start does (My.MyApplication.OnCreateMainForm).</summary>
    Function StartMainWindow() As DratInstaller.frmMain
        Dim app As New DratInstaller.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(DratInstaller.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), DratInstaller.frmMain)
    End Function
End Module
