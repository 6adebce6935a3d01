''' <summary>
''' Drives the ship tab (index 5) of MainForm against a save that Ships builds: one class record at
''' Carrier0, one at Submarine1, plus a build-speed word and a switch byte elsewhere. Most tests
''' pick a class with a radio button and the combo box, check what the text boxes show, and enter
''' numbers through the queued number dialog. Button0 then writes the edits and Button1 drops them,
''' and each test reads SaveData back byte by byte to see which bytes changed.
''' </summary>
Public Class ShipTests
    Private Const Carrier0 As Integer = 18047
    ''' <summary>
    ''' Points at 23648, a record whose first word packs three small fields at bits 2, 9 and 13,
    ''' which appear as TextBox11, TextBox10 and TextBox14.
    ''' </summary>
    Private Const Submarine1 As Integer = 23627 + 21

    Private Shared Function Ships() As SaveFile
        Dim save As New SaveFile()
        save.U8(Carrier0 + 2, 10)
        save.U8(Carrier0 + 3, 11)
        save.U8(Carrier0 + 4, 12)
        ' &H31 Or 12 gives &H3D; bits 2 and 3 carry the 3 that TextBox10 shows, and the other bits
        ' must survive a write.
        save.U8(Carrier0 + 5, &H31 Or (3 << 2))
        save.U8(Carrier0 + 6, 5)
        ' The byte 50 is shown doubled as 100 in TextBox14; bit 7 of +6 is clear here, so nothing
        ' is added.
        save.U8(Carrier0 + 7, 50)
        save.U16(Carrier0 + &HE, 300)
        save.U32(Carrier0 + &H10, 70000)
        save.U16(Carrier0 + &H1C, 280)
        save.U16(Submarine1, (9 << 2) Or (5 << 9) Or (2 << 13))
        save.U32(Submarine1 + 6, 1234)
        save.U16(Submarine1 + &H12, 40)
        ' Build-speed word outside any class record, shown in TextBox19 as soon as the tab opens.
        save.U16(951876, 30)
        Return save
    End Function

    <Fact>
    Public Sub ClassesAreShownEditedAndWritten()
        Run(Sub(main)
                Open(main, Ships())
                main.TabControl1.SelectedIndex = 5
                main.艦艇性能変更RadioButton0.Checked = True
                main.艦艇性能変更ComboBox1.SelectedIndex = 0
                Assert.Equal("70000", main.艦艇性能変更TextBox0.Text)
                Assert.Equal("10", main.艦艇性能変更TextBox6.Text)
                Assert.Equal("3", main.艦艇性能変更TextBox10.Text)
                Assert.Equal("5", main.艦艇性能変更TextBox11.Text)
                Assert.Equal("280", main.艦艇性能変更TextBox12.Text)
                Assert.Equal("100", main.艦艇性能変更TextBox14.Text)
                Assert.Equal(Hex(Carrier0), main.艦艇性能変更TextBox17.Text)

                ' Answers are used in the order the dialogs open, so 500 goes to TextBox12 and 201
                ' to TextBox14.
                Answer(Number(500))
                MouseClick(main.艦艇性能変更TextBox12)
                Answer(Number(201))
                MouseClick(main.艦艇性能変更TextBox14)
                ' While an edit is pending the class combo box stays disabled; cancelling enables
                ' it again, as checked below.
                Assert.False(main.艦艇性能変更ComboBox1.Enabled)
                Click(main.艦艇性能変更Button0)
                Assert.Equal(500, U16(main, Carrier0 + &H1C))
                ' An odd count keeps its low bit in bit 7 of +6, beside the torpedo bits.
                Assert.Equal(&H85, main.SaveData(Carrier0 + 6))
                ' 201 = 2 × 100 + 1, so +7 holds 100 and the 1 becomes &H80 in +6, giving &H85
                ' with the 5 kept.
                Assert.Equal(100, main.SaveData(Carrier0 + 7))
                ' Fields that were not edited are written back unchanged, including the packed
                ' bits of +5 and the wider words at +&H10 and +&HE.
                Assert.Equal(&H3D, main.SaveData(Carrier0 + 5))
                Assert.Equal(70000L, U32(main, Carrier0 + &H10))
                Assert.Equal(300, U16(main, Carrier0 + &HE))

                main.艦艇性能変更RadioButton2.Checked = True
                main.艦艇性能変更ComboBox1.SelectedIndex = 1
                ' The submarine record maps fields differently: TextBox0 comes from the 32-bit
                ' value at +6 and TextBox12 from the word at +&H12.
                Assert.Equal("1234", main.艦艇性能変更TextBox0.Text)
                Assert.Equal("9", main.艦艇性能変更TextBox11.Text)
                Assert.Equal("5", main.艦艇性能変更TextBox10.Text)
                Assert.Equal("2", main.艦艇性能変更TextBox14.Text)

                ' キャンセル shows the saved values again and leaves SaveData as it was.
                Dim before = main.SaveData.Clone()
                Answer(Number(77))
                MouseClick(main.艦艇性能変更TextBox12)
                Assert.Equal("77", main.艦艇性能変更TextBox12.Text)
                Click(main.艦艇性能変更Button1)
                Assert.Equal("40", main.艦艇性能変更TextBox12.Text)
                Assert.Equal(before, main.SaveData)
                Assert.True(main.艦艇性能変更ComboBox1.Enabled)

                ' Coming back to the tab shows no class until one is chosen.
                main.TabControl1.SelectedIndex = 0
                main.TabControl1.SelectedIndex = 5
                Assert.Equal("", main.艦艇性能変更TextBox0.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BuildSpeedIsReadAndWritten()
        Run(Sub(main)
                Open(main, Ships())
                main.TabControl1.SelectedIndex = 5
                Assert.Equal("30", main.艦艇性能変更TextBox19.Text)
                Answer(Number(45))
                MouseClick(main.艦艇性能変更TextBox19)
                Click(main.艦艇性能変更Button0)
                Assert.Equal(45, U16(main, 951876))
                ' Writing the build speed changes only 951876; the carrier's +&H1C word keeps its
                ' 280.
                Assert.Equal(280, U16(main, Carrier0 + &H1C))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSameClassSwitchCanBeTurnedOffAfterItWasApplied()
        Run(Sub(main)
                Open(main, Ships())
                main.TabControl1.SelectedIndex = 5
                main.艦艇性能変更RadioButton0.Checked = True
                main.艦艇性能変更ComboBox1.SelectedIndex = 0
                main.艦艇性能変更CheckBox1.Checked = True
                Click(main.艦艇性能変更Button0)
                ' CheckBox1 is stored as a whole byte at 951852, and the second apply must write 0
                ' rather than leave the earlier 1.
                Assert.Equal(1, main.SaveData(951852))
                main.艦艇性能変更CheckBox1.Checked = False
                Click(main.艦艇性能変更Button0)
                Assert.Equal(0, main.SaveData(951852))
            End Sub)
    End Sub

    <Fact>
    Public Sub SubmarineFieldsAreLockedUntilTheirMenuItemIsOn()
        Run(Sub(main)
                Open(main, Ships())
                main.TabControl1.SelectedIndex = 5
                main.艦艇性能変更RadioButton2.Checked = True
                main.艦艇性能変更ComboBox1.SelectedIndex = 1
                ' No answer is queued, so no dialog may open here; the timer in Ui would close one
                ' and fail the test.
                MouseClick(main.艦艇性能変更TextBox10)
                Assert.Equal("潜水艦の対潜設定はできません", main.艦艇性能変更TextBox16.Text)
                ' After the menu item is clicked, the same mouse click on TextBox10 opens the
                ' number dialog.
                Click(main.対潜設定offToolStripMenuItem)
                Answer(Number(7))
                MouseClick(main.艦艇性能変更TextBox10)
                Click(main.艦艇性能変更Button0)
                ' Only the field at bit 9 goes from 5 to 7; the 9 at bit 2 and the 2 at bit 13 are
                ' kept.
                Assert.Equal((9 << 2) Or (7 << 9) Or (2 << 13), U16(main, Submarine1))
            End Sub)
    End Sub
End Class
