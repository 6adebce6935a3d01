''' <summary>
''' Checks the science tab and the aircraft performance tab of MainForm against bytes set by Science
''' and SetAircraft. Each test opens the SaveFile, types values through queued numeric answers,
''' commits with the tab's OK button and reads SaveData back. It then shows that cancel restores
''' both the bytes and the text. Science holds seven two-byte Japanese levels, seven American ones
''' and seven point bytes. The remaining points are the total at 951868 minus the sum of those
''' points, and the total may not drop below that sum.
''' </summary>
Public Class ScienceAircraftTests
    Private Const Levels As Integer = 917134
    Private Const Total As Integer = 951868

    Private Shared Function Science() As SaveFile
        Dim save As New SaveFile()
        For t = 0 To 6
            ' Japan level t is 10 + t and US level t is 20 + t, so every shown difference starts
            ' at -10.
            save.U16(Levels + 2 * t, 10 + t)
            save.U16(Levels + 14 + 2 * t, 20 + t)
        Next
        ' The points sum to 1 + 2 + 5 = 8, so the remaining count starts at 20 - 8 = 12.
        Dim points = {1, 2, 0, 0, 0, 0, 5}
        For t = 0 To 6
            save.U8(Levels + 28 + t, points(t))
        Next
        save.U8(Total, 20)
        Return save
    End Function

    <Fact>
    Public Sub ScienceLevelsAndTotalAreEditedAndWritten()
        Run(Sub(main)
                Open(main, Science())
                main.TabControl1.SelectedIndex = 2
                Assert.Equal("10", main.日本磁気魚雷TextBox.Text)
                ' US level 6 is 20 + 6. Its point byte, points(6) = 5, shows in the nuclear points
                ' box.
                Assert.Equal("26", main.アメリカ核兵器TextBox.Text)
                ' Radar is index 2: 12 - 22 = -10.
                Assert.Equal("-10", main.技術差レーダーTextBox.Text)
                Assert.Equal("5", main.核兵器技術ポイントTextBox.Text)
                Assert.Equal("12", main.残りポイントTextBox.Text)

                Answer(Number(99))
                MouseClick(main.日本レーダーTextBox)
                Answer(Number(30))
                MouseClick(main.設定値TextBox)
                ' Raising the total to 30 leaves 30 - 8 = 22.
                Assert.Equal("22", main.残りポイントTextBox.Text)
                Click(main.科学技術開発決定Button)
                Assert.Equal(99, U16(main, Levels + 4))
                ' Only the Japanese radar at Levels + 4 changed; the US radar at Levels + 18 keeps
                ' 22.
                Assert.Equal(22, U16(main, Levels + 14 + 4))
                Assert.Equal(30, main.SaveData(Total))
                Assert.Equal(5, main.SaveData(Levels + 28 + 6))

                Dim before = main.SaveData.Clone()
                Answer(Number(3))
                MouseClick(main.アメリカソナーTextBox)
                Click(main.科学技術開発キャンセルButton)
                Assert.Equal(before, main.SaveData)
                ' Sonar is US index 5, so it shows 20 + 5 = 25 again after cancel.
                Assert.Equal("25", main.アメリカソナーTextBox.Text)
            End Sub)
    End Sub

    ''' <summary>With points 1, 2, 0, 0, 0, 0, 5 the total may not go below 8: slot 6 counts too.</summary>
    <Fact>
    Public Sub TheTotalMayNotGoBelowThePointsSpent()
        Run(Sub(main)
                Open(main, Science())
                main.TabControl1.SelectedIndex = 2
                Answer(Number(4), Ok)
                ' 4 is below the 8 points spent, so it is refused and the box keeps 20. A total of
                ' exactly 8 is accepted and leaves 0.
                MouseClick(main.設定値TextBox)
                Assert.Equal({"使用しているポイントの合計より小さくしないで"}, Messages)
                Assert.Equal("20", main.設定値TextBox.Text)
                Answer(Number(8))
                MouseClick(main.設定値TextBox)
                Assert.Equal("0", main.残りポイントTextBox.Text)
            End Sub)
    End Sub

    Private Shared Sub SetAircraft(save As SaveFile, n As Integer, type As Integer)
        ' Records are 90 bytes apart from offset 47: aircraft 1 at 137, aircraft 60 at 5447.
        Dim a = SaveFile.Aircraft(n)
        save.U8(a, type)
        save.U8(a + 1, &H35)
        save.U8(a + 2, &H24)
        ' Speed is 400 + n, so 401 or 460 km/h.
        save.U16(a + 23, 400 + n)
        save.U8(a + 25, 3)
        save.U16(a + 28, 600)
        ' Five ten-byte rows start at +38. The field at +40 of row m is 10 + m, so row 0 holds 10
        ' and row 1 holds 11.
        For m = 0 To 4
            save.U16(a + 38 + 10 * m, 2)
            save.U16(a + 40 + 10 * m, 10 + m)
            save.U16(a + 44 + 10 * m, 1500)
            save.U8(a + 46 + 10 * m, 30)
            save.U8(a + 47 + 10 * m, 5)
        Next
    End Sub

    <Fact>
    Public Sub AircraftAreShownEditedAndWritten()
        Dim save As New SaveFile()
        ' Type byte 33 shows as 海軍機 and 艦上戦闘機; type 1 shows as 陸軍機 and 陸上戦闘機.
        SetAircraft(save, 1, 33)
        SetAircraft(save, 60, 1)
        Run(Sub(main)
                Open(main, save)
                main.TabControl1.SelectedIndex = 3
                main.航空機性能変更航空機名称ComboBox.SelectedIndex = 60
                Assert.Equal("460 km/h", main.航空機性能変更速度TextBox.Text)
                Assert.Equal("陸軍機", main.航空機性能変更軍ComboBox.Text)
                Assert.Equal("陸上戦闘機", main.航空機性能変更機種ComboBox.Text)
                main.航空機性能変更航空機名称ComboBox.SelectedIndex = 1
                Assert.Equal("401 km/h", main.航空機性能変更速度TextBox.Text)
                Assert.Equal("海軍機", main.航空機性能変更軍ComboBox.Text)
                Assert.Equal("艦上戦闘機", main.航空機性能変更機種ComboBox.Text)
                Assert.Equal("3", main.航空機性能変更攻爆TextBox.Text)
                ' 偵察弾数 reads 11, row 1's field at a + 50. 移動弾数 is row 0, at a + 40.
                Assert.Equal("11", main.偵察弾数TextBox.Text)
                Assert.Equal("600", main.航空機性能変更必要完成度TextBox.Text)

                Answer(Number(650))
                MouseClick(main.航空機性能変更速度TextBox)
                Answer(Number(12))
                MouseClick(main.移動弾数TextBox)
                Assert.False(main.航空機性能変更航空機名称ComboBox.Enabled)
                Click(main.航空機性能変更ＯＫButton)
                Dim a = SaveFile.Aircraft(1)
                Assert.Equal(650, U16(main, a + 23))
                Assert.Equal(12, U16(main, a + 40))
                ' Fields that were not edited are written back unchanged, and aircraft 60 keeps
                ' its speed of 460.
                Assert.Equal(&H35, main.SaveData(a + 1))
                Assert.Equal(600, U16(main, a + 28))
                Assert.Equal(1500, U16(main, a + 44))
                Assert.Equal(460, U16(main, SaveFile.Aircraft(60) + 23))

                ' Wild setting: one row set to a percentage of each field's cap.
                Click(main.WildSettingOnMenuItem)
                Answer(Number(50))
                Click(main.航空機性能変更偵察Label)
                Click(main.航空機性能変更ＯＫButton)
                ' The 偵察 row is row 1, so the wild values land at a + 48, a + 54 and a + 57. Row
                ' 0's edited 12 at a + 40 is kept.
                Assert.Equal(50, U16(main, a + 48))
                Assert.Equal(16384, U16(main, a + 54))
                Assert.Equal(4, main.SaveData(a + 57))
                Assert.Equal(12, U16(main, a + 40))

                Dim before = main.SaveData.Clone()
                Answer(Number(7))
                MouseClick(main.哨戒命中TextBox)
                Click(main.航空機性能変更キャンセルButton)
                Assert.Equal(before, main.SaveData)
                ' 哨戒命中 was never set, so after cancel it shows the stored 0.
                Assert.Equal("0", main.哨戒命中TextBox.Text)

                ' With a branch chosen, the type filter lists that branch's six types.
                main.航空機性能変更軍フィルターCheckBox.Checked = True
                main.航空機性能変更軍ComboBox.SelectedIndex = 1
                main.航空機性能変更機種フィルターCheckBox.Checked = True
                Assert.Equal(6, main.航空機性能変更機種ComboBox.Items.Count)
            End Sub)
    End Sub
End Class
