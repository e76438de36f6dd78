Public Class MainWindowTests
    <Fact>
    Public Sub StartOpensMainWindowWithSections()
        Using f = StartMainWindow()
            Assert.Equal(FormWindowState.Maximized, f.WindowState)
            Assert.True(f.rad0.Checked)
            Assert.Equal(New String() {"General", "Design", "Licence Agreement", "Compile"}, {f.rad0.Text, f.rad1.Text, f.rad2.Text, f.rad3.Text})
            Assert.Equal(2, f.iml.Images.Count)
            Assert.Equal("folder1.png", f.iml.Images.Keys(0))
            Assert.Equal("Blank1.ico", f.iml.Images.Keys(1))
        End Using
    End Sub
End Class
