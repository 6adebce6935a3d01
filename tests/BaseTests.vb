''' <summary>
''' Drives MainForm through the base tab. SetBase writes values that differ by base into a SaveFile;
''' each test opens that file in the form, edits boxes through answers queued for the dialogs, and
''' checks both the shown text and the bytes in SaveData. Stocks are 1000*(i + 1) + s and skills
''' 100*(i + 1) + s, so showing or writing the wrong base fails an assertion. An edit locks
''' 根拠地ComboBox until 決定 or キャンセル, or until a file is opened again. Every offset comes from
''' SaveFile.Base, so after UseSlot grows the file the later bases must still be found where they
''' moved.
''' </summary>
Public Class BaseTests
    ''' <summary>
    ''' The order matches the ten four-byte stock fields from base offset 294, so Stocks(s) sits at
    ''' 294 + 4*s. AssertShown finds each box by the name Stocks(s) &amp; "TextBox".
    ''' </summary>
    Private Shared ReadOnly Stocks As String() = {"原油", "鉄鉱石", "石炭", "ボーキサイト", "食料", "鉄", "アルミ", "弾薬", "重油", "ガソリン"}

    ''' <summary>Base i gets owner Japan, the given factory and resource codes, stocks and skills that differ by base.</summary>
    Private Shared Sub SetBase(save As SaveFile, i As Integer, factory As Integer, resource As Integer)
        ' Base(i) is 27310 + 482*i. Offset 1 takes owner 2, 6 the factory code and 7 the resource
        ' code. Offset 38 takes the four-byte value 700 + i, which the resource production box
        ' shows ("700" for base 0).
        Dim b = SaveFile.Base(i)
        save.U8(b + 1, 2)
        save.U8(b + 6, factory)
        save.U8(b + 7, resource)
        save.U32(b + 38, 700 + i)
        For s = 0 To 9
            ' Stock s of base i is 1000*(i + 1) + s. For example, base 1 food (s = 4) is 2004, so
            ' every value tells its base and slot.
            save.U32(b + 294 + 4 * s, 1000 * (i + 1) + s)
        Next
        For s = 0 To 7
            ' Eight two-byte skills start at offset 334; for example, base 0 skill 7 is 107.
            save.U16(b + 334 + 2 * s, 100 * (i + 1) + s)
        Next
    End Sub

    Private Shared Sub AssertShown(main As MainForm, i As Integer)
        For s = 0 To 9
            Assert.Equal(CStr(1000 * (i + 1) + s), main.TabPage1.Controls(Stocks(s) & "TextBox").Text)
        Next
        ' The box order must match the skill offsets 334 + 2*s that SetBase writes.
        Dim skills As TextBox() = {main.戦闘機練度１TextBox, main.戦闘機練度２TextBox, main.戦闘機練度３TextBox, main.戦闘機練度４TextBox,
                                   main.BomberProficiency1TextBox, main.BomberProficiency2TextBox, main.爆撃機練度３TextBox, main.爆撃機練度４TextBox}
        For s = 0 To 7
            Assert.Equal(CStr(100 * (i + 1) + s), skills(s).Text)
        Next
    End Sub

    <Fact>
    Public Sub BasesAreShownEditedAndWritten()
        Dim save As New SaveFile()
        ' Base 0 gets factory 1 and resource 0 (原油); base 1 gets factory 3 (精油所) and resource 2
        ' (石炭). These are the codes the factory and resource dialogs produce.
        SetBase(save, 0, 1, 0)
        SetBase(save, 1, 3, 2)
        Run(Sub(main)
                Open(main, save)
                main.TabControl1.SelectedIndex = 0
                main.根拠地ComboBox.SelectedIndex = 0
                AssertShown(main, 0)
                Assert.Equal("原油", main.資源種類TextBox.Text)
                main.根拠地ComboBox.SelectedIndex = 1
                AssertShown(main, 1)
                Assert.Equal("石炭", main.資源種類TextBox.Text)
                Assert.Equal("精油所", main.工場種類TextBox.Text)

                ' Food is Stocks(4), so the 4321 typed here lands at 294 + 4*4 = 310, checked
                ' after 決定.
                Answer(Number(4321))
                MouseClick(main.食料TextBox)
                ' ボーキサイト is item 3 of the resource dialog and maps to code 3; 製鉄所 is factory item
                ' 2, code 2.
                Answer(Choose("ボーキサイト"))
                MouseClick(main.資源種類TextBox)
                Answer(Choose("製鉄所"))
                MouseClick(main.工場種類TextBox)
                ' An edit not yet confirmed keeps the base list locked, so no other base can be
                ' chosen over it.
                Assert.False(main.根拠地ComboBox.Enabled)
                Click(main.決定Button)

                Dim b = SaveFile.Base(1)
                Assert.Equal(4321, U32(main, b + 310))
                Assert.Equal(3, main.SaveData(b + 7))
                Assert.Equal(2, main.SaveData(b + 6))
                ' Base 0 keeps its first stock, 1000, so only the selected base was written.
                Assert.Equal(1000, U32(main, SaveFile.Base(0) + 294))
                Assert.True(main.根拠地ComboBox.Enabled)

                Dim before = main.SaveData.Clone()
                Answer(Number(5))
                MouseClick(main.原油TextBox)
                MouseClick(main.キャンセルButton)
                Assert.Equal(before, main.SaveData)
                ' Cancel restores the shown text as well: base 1 crude oil is 1000*2 + 0 = 2000.
                Assert.Equal("2000", main.原油TextBox.Text)
                Assert.True(main.根拠地ComboBox.Enabled)

                ' West coast map: the Japan filter lists the six home bases after the 34 map bases,
                ' whatever the owner of the last map base.
                Dim west As New SaveFile("米本土爆撃戦")
                west.U8(SaveFile.Base(33) + 1, 5)
                Open(main, west)
                main.支配国識別フィルターCheckBox.Checked = True
                main.支配国名ComboBox.SelectedIndex = 0
                ' Of the 34 map bases, base 33 has owner 5 and the rest keep owner byte 0. With
                ' the six home bases the list holds 39, with 長崎 last at index 38.
                Assert.Equal(39, main.根拠地ComboBox.Items.Count)
                Assert.Equal("長崎", main.根拠地ComboBox.Items(38))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEditStaysMarkedWhenThePointerLeavesLateAndAReloadUnlocksTheList()
        Dim save As New SaveFile()
        SetBase(save, 0, 0, 0)
        Run(Sub(main)
                Open(main, save)
                main.根拠地ComboBox.SelectedIndex = 0
                ' Mono's order: the box under the dialog gets its MouseLeave only after the edit.
                Fire(main.弾薬TextBox, "OnMouseEnter")
                Answer(Number(888))
                MouseClick(main.弾薬TextBox)
                Fire(main.重油TextBox, "OnMouseEnter")
                Fire(main.重油TextBox, "OnMouseLeave")
                Fire(main.弾薬TextBox, "OnMouseLeave")
                Click(main.決定Button)
                ' 弾薬 is Stocks(7), at 294 + 28 = 322; the 888 is written even though its
                ' MouseLeave came after another box's.
                Assert.Equal(888L, U32(main, SaveFile.Base(0) + 322))

                Answer(Number(9))
                MouseClick(main.石炭TextBox)
                Assert.False(main.根拠地ComboBox.Enabled)
                ' Opening a file while an edit is pending unlocks both the base list and the owner
                ' list.
                Open(main, save)
                Assert.True(main.根拠地ComboBox.Enabled)
                Assert.True(main.支配国名ComboBox.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResourceDialogTurnsProductionOnAndOff()
        Dim save As New SaveFile()
        ' Resource code 13 is なし, the last entry of the resource dialog's code table. It leaves
        ' the production box disabled.
        SetBase(save, 0, 0, 13)
        Run(Sub(main)
                Open(main, save)
                main.根拠地ComboBox.SelectedIndex = 0
                Assert.Equal("なし", main.資源種類TextBox.Text)
                Assert.False(main.資源生産TextBox.Enabled)

                Answer(Choose("鉄鉱石"))
                MouseClick(main.資源種類TextBox)
                Assert.True(main.資源生産TextBox.Enabled)
                ' Turning production on shows base 0's stored value at offset 38, which is 700 +
                ' 0.
                Assert.Equal("700", main.資源生産TextBox.Text)
                Click(main.決定Button)
                Assert.Equal(1, main.SaveData(SaveFile.Base(0) + 7))

                Answer(Choose("なし"))
                MouseClick(main.資源種類TextBox)
                Assert.False(main.資源生産TextBox.Enabled)
                Click(main.決定Button)
                ' Going back to なし writes code 13 and zeroes the production value at offset 38.
                Assert.Equal(13, main.SaveData(SaveFile.Base(0) + 7))
                Assert.Equal(0L, U32(main, SaveFile.Base(0) + 38))

                Answer(Press("ＯＫ_Button"), Ok)
                MouseClick(main.資源種類TextBox)
                ' OK with nothing chosen shows the dialog's 入力されていない once. No edit is made, so the
                ' base list stays enabled.
                Assert.Equal({"入力されていない"}, Messages)
                Assert.True(main.根拠地ComboBox.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ASearchSlotInUseMovesTheBasesAfterIt()
        Dim save As New SaveFile()
        SetBase(save, 0, 0, 0)
        SetBase(save, 1, 0, 1)
        save.UseSlot(0)
        Run(Sub(main)
                Open(main, save)
                ' UseSlot(0) inserted 16 bytes after base 0, and the form reports that growth.
                Assert.Equal(16, main.データ増加変動第1エリア)
                main.根拠地ComboBox.SelectedIndex = 1
                AssertShown(main, 1)
                ' Base 1 is found 16 bytes later than Base(1), still showing its stocks, skills
                ' and resource 1 (鉄鉱石).
                Assert.Equal("鉄鉱石", main.資源種類TextBox.Text)
            End Sub)
    End Sub
End Class
