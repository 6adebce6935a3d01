Imports System.Linq
Public Class ProductionTests
    ''' <summary>
    ''' Addresses of the first line record of two production sites; each site's later lines follow
    ''' 35 bytes apart.
    ''' </summary>
    Private Const Nagoya As Integer = 920130
    Private Const Maebashi As Integer = 921297

    ''' <summary>
    ''' Capacity is at +0, the aircraft number at +25, the value Box3 shows at +26, and the maker
    ''' code at +33. The values at +30 and +31 are checked to survive edits. After an aircraft is
    ''' chosen, its Shift-JIS name is written at +4.
    ''' </summary>
    Private Shared Sub SetLine(save As SaveFile, address As Integer, maker As Integer, aircraft As Integer, capacity As Integer)
        save.U16(address, capacity)
        save.U8(address + 25, aircraft)
        save.U16(address + 26, 20)
        save.U8(address + 30, 255)
        save.U16(address + 31, 3)
        save.U16(address + 33, maker)
    End Sub

    Private Shared Function Factories() As SaveFile
        Dim save As New SaveFile()
        ' The byte before each site's first line is set to the number of lines that site is given:
        ' 2 at Nagoya, 1 at Maebashi.
        save.U8(Nagoya - 1, 2)
        ' Maker 0 shows as 三菱, 1 as 中島 and 5 as 川崎.
        SetLine(save, Nagoya, 0, 1, 100)
        SetLine(save, Nagoya + 35, 1, 5, 50)
        save.U8(Maebashi - 1, 1)
        SetLine(save, Maebashi, 5, 60, 80)
        ' Nagoya's totals come from base 72 and Maebashi's from base 113. The 6000 at +318 is
        ' never edited and is checked unchanged later.
        save.U16(SaveFile.Base(72) + 36, 300)
        save.U16(SaveFile.Base(72) + 480, 400)
        save.U32(SaveFile.Base(72) + 314, 5000)
        save.U32(SaveFile.Base(72) + 318, 6000)
        save.U16(SaveFile.Base(113) + 36, 90)
        save.U16(951880, 77)
        Return save
    End Function

    <Fact>
    Public Sub SitesAreShownEditedAndWritten()
        Run(Sub(main)
                Open(main, Factories())
                main.TabControl1.SelectedIndex = 6
                main.航空機生産地選択RadioButton1.Checked = True
                Assert.Equal("三菱", main.航空機生産Line0Box0.Text)
                Assert.Equal(main.航空機名(1), main.航空機生産Line0Box1.Text)
                Assert.Equal("100", main.航空機生産Line0Box2.Text)
                Assert.Equal("中島", main.航空機生産Line1Box0.Text)
                Assert.Equal("", main.航空機生産Line2Box0.Text)
                Assert.Equal("300", main.航空機生産TextBox9.Text)
                ' 150 is the sum of the two line capacities, 100 + 50.
                Assert.Equal("150", main.航空機生産TextBox10.Text)
                Assert.Equal("5000", main.航空機生産TextBox11.Text)
                Assert.Equal("77", main.航空機生産TextBox13.Text)

                main.航空機生産地選択RadioButton2.Checked = True
                Assert.Equal("川崎", main.航空機生産Line0Box0.Text)
                Assert.Equal(main.航空機名(60), main.航空機生産Line0Box1.Text)
                Assert.Equal("", main.航空機生産Line1Box0.Text)
                Assert.Equal("90", main.航空機生産TextBox9.Text)

                main.航空機生産地選択RadioButton1.Checked = True
                ' Each choice dialog is answered by naming its combo box and its confirm button.
                Answer(Choose(main.航空機名(2), "航空機選択ComboBox1", "航空機選択Button1"))
                MouseClick(main.航空機生産Line1Box1)
                Answer(Choose("愛知", "航空機工場選択ComboBox", "航空機工場選択決定_Button"))
                MouseClick(main.航空機生産Line1Box0)
                Answer(Number(120))
                MouseClick(main.航空機生産Line0Box2)
                Answer(Number(4000))
                MouseClick(main.航空機生産TextBox11)
                ' An edited box turns red, and the other site stays locked until 決定.
                Assert.Equal(Color.Red, main.航空機生産Line1Box1.BackColor)
                Assert.False(main.航空機生産地選択RadioButton2.Enabled)
                Click(main.航空機生産決定Button)

                Assert.Equal(2, main.SaveData(Nagoya + 35 + 25))
                Dim name = System.Text.Encoding.GetEncoding(932).GetBytes(main.航空機名(2))
                Assert.Equal(name, main.SaveData.Skip(Nagoya + 35 + 4).Take(name.Length).ToArray())
                Assert.Equal(2, U16(main, Nagoya + 35 + 33))
                Assert.Equal(120, U16(main, Nagoya))
                Assert.Equal(50, U16(main, Nagoya + 35))
                Assert.Equal(3, U16(main, Nagoya + 31))
                Assert.Equal(255, main.SaveData(Nagoya + 30))
                Assert.Equal(2, main.SaveData(Nagoya - 1))
                Assert.Equal(4000L, U32(main, SaveFile.Base(72) + 314))
                Assert.Equal(6000L, U32(main, SaveFile.Base(72) + 318))
                Assert.Equal(77, U16(main, 951880))
                Assert.Equal("愛知", main.航空機生産Line1Box0.Text)
                Assert.True(main.航空機生産地選択RadioButton2.Enabled)

                Dim before = main.SaveData.Clone()
                Answer(Number(9))
                MouseClick(main.航空機生産Line0Box3)
                Click(main.航空機生産キャンセルButton)
                Assert.Equal(before, main.SaveData)
                ' Cancel restores Box3 to the stored 20.
                Assert.Equal("20", main.航空機生産Line0Box3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoEditBeforeASiteIsChosen()
        Run(Sub(main)
                Open(main, Factories())
                main.TabControl1.SelectedIndex = 6
                MouseClick(main.航空機生産Line0Box2)
                Assert.Equal("航空機生産地を選択してください", main.航空機生産TextBox17.Text)
                ' With no site chosen, the click only sets a message and marks nothing as changed.
                Assert.Equal(0, main.航空機生産表示数値変更フラッグ)
            End Sub)
    End Sub
End Class
