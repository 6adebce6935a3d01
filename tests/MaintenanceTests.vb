Imports System.Linq
Public Class MaintenanceTests
    ''' <summary>
    ''' Sixteen 15-byte lines start 46 bytes into base 0; the whole 240 bytes are compared at the
    ''' end.
    ''' </summary>
    Private Shared ReadOnly Lines As Integer = SaveFile.Base(0) + 46

    ''' <summary>Base 0 (owner byte 0, Japan) holds aircraft 1 (10 ready, 1 + 2 in maintenance), 5 (4 ready) and 7 (2 ready).</summary>
    Private Shared Function Maintenance() As SaveFile
        Dim save As New SaveFile()
        For l = 0 To 15
            save.U8(Lines + 15 * l, 255)
        Next
        save.U8(Lines, 1)
        save.U16(Lines + 1, 10)
        save.U16(Lines + 3, 1)
        save.U16(Lines + 7, 2)
        save.U8(Lines + 15, 5)
        save.U16(Lines + 16, 4)
        save.U8(Lines + 45, 7)
        save.U16(Lines + 46, 2)
        ' Aircraft 60 is the only aircraft given a type byte, and the type filter used alone lists
        ' just it.
        save.U8(SaveFile.Aircraft(60), 1)
        Return save
    End Function

    <Fact>
    Public Sub LinesAreEditedDeployedDiscardedMaintainedAndWritten()
        Run(Sub(main)
                Open(main, Maintenance())
                main.TabControl1.SelectedIndex = 4
                main.航空機整備根拠地名ComboBox.SelectedIndex = 0
                Assert.Equal(main.航空機名(1), main.航空機整備航空機名0TextBox.Text)
                Assert.Equal("10", main.航空機整備稼動機数0TextBox.Text)
                Assert.Equal("3", main.航空機整備要整備機数0TextBox.Text)
                Assert.Equal(main.航空機名(7), main.航空機整備航空機名3TextBox.Text)
                Assert.Equal("", main.航空機整備航空機名2TextBox.Text)

                Answer(Number(7))
                MouseClick(main.航空機整備稼動機数1TextBox)

                ' The army and type filters narrow the list to aircraft 60.
                main.航空機整備軍CheckBox.Checked = True
                main.航空機整備軍ComboBox.SelectedIndex = 1
                Assert.Equal(33, main.航空機整備航空機名ComboBox.Items.Count)
                ' With an army chosen, the type filter lists that army's six types.
                main.航空機整備機種CheckBox.Checked = True
                Assert.Equal(6, main.航空機整備機種ComboBox.Items.Count)
                main.航空機整備機種CheckBox.Checked = False
                main.航空機整備軍CheckBox.Checked = False
                main.航空機整備機種CheckBox.Checked = True
                main.航空機整備機種ComboBox.SelectedIndex = 0
                Assert.Equal({main.航空機名(60)}, main.航空機整備航空機名ComboBox.Items.Cast(Of String)())
                main.航空機整備航空機名ComboBox.SelectedIndex = 0
                MouseClick(main.航空機整備航空機名2TextBox)
                Answer(Number(6))
                Click(main.航空機整備配置Button)
                Assert.Equal(main.航空機名(60), main.航空機整備航空機名2TextBox.Text)

                MouseClick(main.航空機整備航空機名3TextBox)
                Answer(Press("いいよやってButton"))
                Click(main.航空機整備廃棄Button)
                Assert.Equal("", main.航空機整備航空機名3TextBox.Text)

                MouseClick(main.航空機整備要整備機数0TextBox)
                Assert.Equal("2", main.航空機整備ライン整備2TextBox.Text)
                MouseClick(main.整備ライン整備完了Button)
                Assert.Equal("13", main.航空機整備稼動機数0TextBox.Text)
                Click(main.航空機整備決定Button)
                ' A second 決定 with nothing pending must leave the bytes checked below unchanged.
                Click(main.航空機整備決定Button)

                Dim expected(239) As Byte
                For l = 0 To 15
                    expected(15 * l) = 255
                Next
                ' Ready counts are two-byte little-endian, so 13, 7 and 6 sit in the low byte with
                ' a high byte of 0.
                expected(0) = 1 : expected(1) = 13
                expected(15) = 5 : expected(16) = 7
                expected(30) = 60 : expected(31) = 6
                Assert.Equal(expected, main.SaveData.Skip(Lines).Take(240).ToArray())
                Assert.Equal(main.航空機名(60), main.航空機整備航空機名2TextBox.Text)

                Dim before = main.SaveData.Clone()
                Answer(Number(20))
                MouseClick(main.航空機整備稼動機数0TextBox)
                Click(main.航空機整備キャンセルButton)
                Assert.Equal(before, main.SaveData)
                ' Cancel brings back the committed 13, not the 20 typed.
                Assert.Equal("13", main.航空機整備稼動機数0TextBox.Text)
                Assert.True(main.航空機整備根拠地名ComboBox.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditsAreRefusedWithoutABaseOrWithNoReadyAircraft()
        Run(Sub(main)
                Open(main, Maintenance())
                main.TabControl1.SelectedIndex = 4
                MouseClick(main.航空機整備稼動機数0TextBox)
                ' With no base chosen, the edit is refused in the message box rather than through
                ' a dialog.
                Assert.Equal("根拠地を選んでいません", main.航空機整備メッセージTextBox.Text)
                Click(main.航空機整備決定Button)
                Assert.Equal("根拠地を選んでいませんよ", main.航空機整備メッセージTextBox.Text)

                main.航空機整備根拠地名ComboBox.SelectedIndex = 0
                main.航空機整備航空機名ComboBox.SelectedIndex = 20
                MouseClick(main.航空機整備航空機名2TextBox)
                Answer(Number(0), Ok)
                Click(main.航空機整備配置Button)
                ' Deploying with 0 ready is refused with a message. The line stays empty and the
                ' change flag stays 0.
                Assert.Equal({"稼動機数の設定値は最低１以上にしてください"}, Messages)
                Assert.Equal("", main.航空機整備航空機名2TextBox.Text)
                Assert.Equal(0, main.根拠地航空機整備表示数値変更フラッグ)
            End Sub)
    End Sub
End Class
