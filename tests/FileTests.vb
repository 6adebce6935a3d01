Public Class FileTests
    <Fact>
    Public Sub OpenShowsTheScenario()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim path = New SaveFile().Write(folder)
        Run(Sub(main)
                Answer(FileName(path))
                Click(main.開くOToolStripMenuItem1)
                Assert.True(main.TabControl1.Enabled)
                Assert.Equal("グランドキャンペーン", main.シナリオ名Box.Text)
                Assert.Equal("SAVE01.DAT", main.ファイル名TextBox.Text)
            End Sub)
    End Sub
End Class
