''' <summary>
''' Exercises the weather tab (index 1), whose labels show a name for each of 40 16-bit cells
''' starting at Grid. A test queues a Choose answer and clicks a label to open the picker. It then
''' presses OK, which writes levels and switch bytes into SaveData, or キャンセル, which restores the
''' labels, switches and data.
''' </summary>
Public Class WeatherTests
    Private Const Grid As Integer = 951952
    Private Shared ReadOnly Names As String() = {"晴天", "雨", "豪雨", "スコール", "霧", "雪", "吹雪", "台風", "しけ"}

    ''' <summary>Cell k (label digits XY, k = Y * 8 + X) holds a value in the band of name k Mod 9.</summary>
    Private Shared Function Weather() As SaveFile
        Dim save As New SaveFile()
        For k = 0 To 39
            ' For example, cell 74 is k = 39, and 39 Mod 9 = 3 gives 27, which reads back as スコール.
            save.U16(Grid + 2 * k, 8 * (k Mod 9) + 3)
        Next
        Return save
    End Function

    <Fact>
    Public Sub CellsAndSwitchesAreEditedAndSaved()
        Run(Sub(main)
                Open(main, Weather())
                main.TabControl1.SelectedIndex = 1
                Assert.Equal("晴天", main.天候選択00_Label.Text)
                Assert.Equal("雨", main.天候選択10_Label.Text)
                Assert.Equal(Names(39 Mod 9), main.天候選択74_Label.Text)
                Assert.False(main.天候作動スイッチCheckBox.Checked)

                ' Cell 10 is X = 1, Y = 0, so k = 1 at Grid + 2; cell 74 is k = 39 at Grid + 78.
                Answer(Choose("しけ"))
                Click(main.天候選択10_Label)
                Answer(Choose("霧"))
                Click(main.天候選択74_Label)
                ' A changed label stays red until OK writes it, and is white again afterwards.
                Assert.Equal(Color.Red, main.天候選択74_Label.BackColor)
                main.天候作動スイッチCheckBox.Checked = True
                Click(main.天候選択ＯＫButton)

                ' The level written is the name's row of 天候レベル at the cell's row Y.
                Assert.Equal(8 * 8 + 0, U16(main, Grid + 2))
                Assert.Equal(4 * 8 + 4, U16(main, Grid + 78))
                ' Cell 00 was not picked, so its 3 is left as it was.
                Assert.Equal(3, U16(main, Grid))
                ' The checked operate switch is stored as 1 at 951840, while the unchecked display
                ' switch leaves 0 at 951904.
                Assert.Equal(1, main.SaveData(951840))
                Assert.Equal(0, main.SaveData(951904))
                Assert.Equal("しけ", main.天候選択10_Label.Text)
                Assert.Equal("霧", main.天候選択74_Label.Text)
                Assert.Equal(Color.White, main.天候選択74_Label.BackColor)

                ' キャンセル drops a pending change.
                Dim before = main.SaveData.Clone()
                Answer(Choose("雪"))
                Click(main.天候選択32_Label)
                main.天候表示スイッチCheckBox.Checked = True
                Click(main.天候選択キャンセルButton)
                Assert.Equal(before, main.SaveData)
                ' Cell 32 is k = 19, so it shows Names(1) again.
                Assert.Equal(Names(19 Mod 9), main.天候選択32_Label.Text)
                Assert.False(main.天候表示スイッチCheckBox.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheDialogRefusesAnUnchangedName()
        Run(Sub(main)
                Open(main, Weather())
                main.TabControl1.SelectedIndex = 1
                ' Ok is queued second because the refusal message box opens from inside the picker
                ' once its OK is pressed.
                Answer(Choose("晴天"), Ok)
                Click(main.天候選択00_Label)
                Assert.Equal({"以前と変わらない"}, Messages)
                Assert.Equal(Color.White, main.天候選択00_Label.BackColor)
                ' A refused pick leaves the label white and the change flag at 0, so nothing is
                ' pending to write.
                Assert.Equal(0, main.天候選択表示数値変更フラッグ)
            End Sub)
    End Sub
End Class
