''' <summary>
''' Opens, saves and saves-as through the menu items, with each file dialog answered in advance. A
''' loaded file is checked through the byte-count, scenario-name and file-name boxes. A saved file
''' is checked by reading byte 100 or 200 back from disk. Files that are too small, grown by a
''' non-multiple of 16, wrongly named or of an unknown scenario are each refused with their own
''' fixed message.
''' </summary>
Public Class FileTests
    <Fact>
    Public Sub OpenEnablesTheTabsAndSaveWritesTheBytesBack()
        Dim path = New SaveFile().Write(NewFolder())
        Dim grown = New SaveFile()
        ' An upper bound of Size + 47 gives Size + 48 bytes, a growth of 48, which is three
        ' 16-byte steps.
        ReDim Preserve grown.Data(SaveFile.Size + 47)
        Run(Sub(main)
                Assert.False(main.TabControl1.Enabled)
                Open(main, grown)
                ' The length is shown with its growth over Size in brackets.
                Assert.Equal((SaveFile.Size + 48) & "(+48)", main.根拠地整備データバイト数TextBox.Text)
                Answer(FileName(path))
                Click(main.開くOToolStripMenuItem1)
                Assert.True(main.TabControl1.Enabled)
                ' Opening the plain file through the menu replaces the grown data, so the growth
                ' now reads +0.
                Assert.Equal(SaveFile.Size & "(+0)", main.根拠地整備データバイト数TextBox.Text)
                Assert.Equal("グランドキャンペーン", main.シナリオ名Box.Text)
                Assert.Equal("SAVE01.DAT", main.ファイル名TextBox.Text)
                Assert.Equal("セーブファイル名 ： SAVE01.DAT", main.ToolStripTextBox3.Text)
                main.SaveData(100) = 7
                Click(main.上書き保存SToolStripMenuItem1)
                ' Overwrite-save writes SaveData back to the path the file was opened from.
                Assert.Equal(7, IO.File.ReadAllBytes(path)(100))
            End Sub)
    End Sub

    <Theory>
    <InlineData("cancel", "まずファイルを開いてね♪♪")>
    <InlineData("small", "ファイルサイズが小さいのでこのプログラムでは扱えない")>
    <InlineData("grown", "データの増加サイズが16バイトの倍数ではないのでこのプログラムでは扱えない")>
    <InlineData("name", "ゲームのセーブデータとは違うようです")>
    <InlineData("scenario", "ゲームのシナリオ名が確認できません")>
    Public Sub OpenRefusesWhatItCannotRead(kind As String, message As String)
        Dim folder = NewFolder()
        Dim bad = New SaveFile(If(kind = "scenario", "架空作戦", "グランドキャンペーン"))
        ' An upper bound of Size - 17 leaves Size - 16 bytes.
        If kind = "small" Then ReDim Preserve bad.Data(SaveFile.Size - 17)
        ' Size + 8 bytes: a growth of 8 is not a multiple of 16.
        If kind = "grown" Then ReDim Preserve bad.Data(SaveFile.Size + 7)
        Dim path = bad.Write(folder, If(kind = "name", "DATA01.DAT", "SAVE02.DAT"))
        Dim first = New SaveFile().Write(NewFolder())
        Run(Sub(main)
                ' A valid file is loaded first, so each refusal is checked against state that was
                ' already there.
                Answer(FileName(first))
                Click(main.開くOToolStripMenuItem1)
                ' FileName(Nothing) cancels the open dialog; Ok closes the message box that
                ' follows.
                Answer(FileName(If(kind = "cancel", Nothing, path)), Ok)
                Click(main.開くOToolStripMenuItem1)
                Assert.Equal({message}, Messages)
                ' Only a cancelled dialog disables the tabs; the other refusals leave them as they were.
                Assert.Equal(kind <> "cancel", main.TabControl1.Enabled)
                ' No refusal replaces the name of the file opened first.
                Assert.Equal("SAVE01.DAT", main.ファイル名TextBox.Text)
                ' The open file can still be saved, unless a failed scenario check replaced its data.
                If kind = "scenario" Then Answer(Ok)
                main.SaveData(100) = 7
                Click(main.上書き保存SToolStripMenuItem1)
                ' Byte 100 of the first file reads 7 after saving in every case but the scenario
                ' one.
                Assert.Equal(kind <> "scenario", IO.File.ReadAllBytes(first)(100) = 7)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsWritesADatFileAndRefusesOtherNames()
        Dim folder = NewFolder()
        Run(Sub(main)
                Answer(Ok, FileName(IO.Path.Combine(folder, "SAVE06.DAT")), Ok)
                Click(main.上書き保存SToolStripMenuItem1)
                Click(main.名前を付けて保存AToolStripMenuItem1)
                ' While no file is open, both save commands refuse with the same message, and no
                ' file is created.
                Assert.Equal({"ファイルを開いていないので、セーブできるデータがありません", "ファイルを開いていないので、セーブできるデータがありません"}, Messages)
                Assert.False(IO.File.Exists(IO.Path.Combine(folder, "SAVE06.DAT")))
                Open(main, New SaveFile())
                main.SaveData(200) = 9
                Answer(FileName(IO.Path.Combine(folder, "SAVE07.DAT")))
                Click(main.名前を付けて保存AToolStripMenuItem1)
                Assert.Equal(9, IO.File.ReadAllBytes(IO.Path.Combine(folder, "SAVE07.DAT"))(200))
                Answer(FileName(IO.Path.Combine(folder, "SAVE08.TXT")), Ok)
                Click(main.名前を付けて保存AToolStripMenuItem1)
                ' A name not ending in .DAT gets its own message, and nothing is written.
                Assert.Equal("拡張子がＤＡＴではない", Messages.Last())
                Assert.False(IO.File.Exists(IO.Path.Combine(folder, "SAVE08.TXT")))
            End Sub)
    End Sub
End Class
