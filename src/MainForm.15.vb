' Drives an aircraft-performance editing screen inside MainForm. Two filter check boxes and the
' army/type combo boxes decide how the aircraft name list is rebuilt, through 航空機機種セット and
' 航空機名データセット. Picking a name maps its combo index through 航空機名インデックスバッファ to a record offset in
' SaveData, held in 航空機名動的インデックス. A chain of display routines then reads fixed offsets from that
' record into text boxes and matching 入力値 fields. Clicking a stat box opens a numeric dialog; a
' changed value turns the box red, updates its 入力値 field and locks the selection controls through
' 航空機性能変更受付拒否.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The type filter flag is kept as 1/0 alongside the check box. Switching the type combo
    ''' between DropDown and Simple also switches its role: DropDown lets the user pick a type,
    ''' while Simple makes it a display-only box that 航空機性能変更機種表示 fills and the SelectedIndexChanged
    ''' handler ignores.
    ''' </summary>
    Private Sub 航空機性能変更機種フィルターCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更機種フィルターCheckBox.CheckedChanged
        If 航空機性能変更機種フィルターCheckBox.Checked = True Then
            航空機性能変更機種フィルターチェック = 1
            航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            ' With the army filter also on, the type list is rebuilt only once an army is
            ' selected. Army index 0 passes 1 to 航空機機種セット and any other index passes 2. All three
            ' combo texts are then reset, so the user must choose again.
            If 航空機性能変更軍フィルターチェック = 1 Then
                If 航空機性能変更軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                        航空機性能変更航空機名称ComboBox.Items.Clear()
                        航空機性能変更機種ComboBox.Items.Clear()
                        Call 航空機機種セット(1)
                        航空機性能変更軍ComboBox.ResetText()
                        航空機性能変更機種ComboBox.ResetText()
                        航空機性能変更航空機名称ComboBox.ResetText()
                    Else
                        航空機性能変更航空機名称ComboBox.Items.Clear()
                        航空機性能変更機種ComboBox.Items.Clear()
                        Call 航空機機種セット(2)
                        航空機性能変更軍ComboBox.ResetText()
                        航空機性能変更機種ComboBox.ResetText()
                        航空機性能変更航空機名称ComboBox.ResetText()
                    End If
                    ' The previous aircraft's stat values are wiped because the name list was
                    ' emptied and no aircraft is selected anymore.
                    Call 航空機性能変更画面クリア()
                End If
            Else
                航空機性能変更航空機名称ComboBox.Items.Clear()
                航空機性能変更機種ComboBox.ResetText()
                航空機性能変更航空機名称ComboBox.ResetText()
                航空機性能変更軍ComboBox.ResetText()
                ' With only the type filter on, the name list is emptied and the screen cleared.
                ' The type list is left for the user to pick from, which feeds 航空機名データセット(1, 0,
                ' ...).
                Call 航空機性能変更画面クリア()
            End If
        Else
            航空機性能変更機種フィルターチェック = 0
            航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.Simple
            航空機性能変更機種ComboBox.ResetText()
            ' On unchecking, list and screen work happens only when an army index is selected.
            ' Otherwise only the type combo's style and text change.
            If 航空機性能変更軍ComboBox.SelectedIndex <> -1 Then
                ' With the army filter still on, both lists are emptied and wait for a fresh army
                ' choice in 航空機性能変更軍ComboBox_SelectedIndexChanged.
                If 航空機性能変更軍フィルターチェック = 1 Then
                    航空機性能変更航空機名称ComboBox.Items.Clear()
                    航空機性能変更機種ComboBox.Items.Clear()
                    航空機性能変更機種ComboBox.ResetText()
                    航空機性能変更軍ComboBox.ResetText()
                    航空機性能変更航空機名称ComboBox.ResetText()
                Else
                    ' With both filters off, the unfiltered lists are rebuilt with mode 0 and a
                    ' full name list from 航空機名データセット(0, 0, 0).
                    Call 航空機機種セット(0)
                    Call 航空機名データセット(0, 0, 0)
                    航空機性能変更軍ComboBox.ResetText()
                    航空機性能変更機種ComboBox.ResetText()
                    航空機性能変更航空機名称ComboBox.ResetText()
                End If
                Call 航空機性能変更画面クリア()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The army combo reacts only while it is a drop-down and the army filter flag is 1. In Simple
    ''' style it shows text written by 航空機性能変更軍表示, and index changes there must not rebuild the
    ''' lists.
    ''' </summary>
    Private Sub 航空機性能変更軍ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更軍ComboBox.SelectedIndexChanged
        If 航空機性能変更軍ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            If 航空機性能変更軍フィルターチェック = 0 Then

            Else
                ' Without the type filter, choosing an army immediately loads that army's whole
                ' name list. Index 0 gives (2, 1, 0) and any other index gives (4, 2, 0).
                If 航空機性能変更機種フィルターチェック = 0 Then
                    If 航空機性能変更軍ComboBox.SelectedIndex = -1 Then
                    Else
                        If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                            Call 航空機機種セット(1)
                            Call 航空機名データセット(2, 1, 0)
                        Else
                            Call 航空機機種セット(2)
                            Call 航空機名データセット(4, 2, 0)
                        End If
                        ' The screen is cleared after each army change because the name list no
                        ' longer contains a selected aircraft.
                        Call 航空機性能変更画面クリア()
                    End If
                Else
                    ' With the type filter on, only the type list is rebuilt for the chosen army.
                    ' The name list is emptied until a type is picked in
                    ' 航空機性能変更機種ComboBox_SelectedIndexChanged_1.
                    If 航空機性能変更軍ComboBox.SelectedIndex = -1 Then
                    Else
                        If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                            Call 航空機機種セット(1)
                            航空機性能変更航空機名称ComboBox.Items.Clear()
                            航空機性能変更航空機名称ComboBox.ResetText()
                        Else
                            Call 航空機機種セット(2)
                            航空機性能変更航空機名称ComboBox.Items.Clear()
                            航空機性能変更航空機名称ComboBox.ResetText()
                        End If
                        Call 航空機性能変更画面クリア()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads names for the chosen type, and only while the type combo is a drop-down. Nothing
    ''' happens when the type filter flag is 0, because no branch covers that case.
    ''' </summary>
    Private Sub 航空機性能変更機種ComboBox_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles 航空機性能変更機種ComboBox.SelectedIndexChanged
        If 航空機性能変更機種ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            If 航空機性能変更軍フィルターチェック = 1 AndAlso 航空機性能変更機種フィルターチェック = 1 Then
                ' Both an army and a type must be selected, since the army picks the mode and army
                ' arguments and the type index is passed through as the third argument.
                If 航空機性能変更軍ComboBox.SelectedIndex <> -1 AndAlso 航空機性能変更機種ComboBox.SelectedIndex <> -1 Then
                    ' Army index 0 uses mode 3 with army 1, and any other index uses mode 5 with
                    ' army 2. For example, army 1 with type index 4 calls 航空機名データセット(5, 2, 4).
                    If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                        航空機性能変更機種入力値 = 航空機性能変更機種ComboBox.SelectedIndex
                        Call 航空機名データセット(3, 1, 航空機性能変更機種入力値)
                    Else
                        航空機性能変更機種入力値 = 航空機性能変更機種ComboBox.SelectedIndex
                        Call 航空機名データセット(5, 2, 航空機性能変更機種入力値)
                    End If
                    Call 航空機性能変更画面クリア()
                End If
            ElseIf 航空機性能変更軍フィルターチェック = 0 AndAlso 航空機性能変更機種フィルターチェック = 1 Then
                ' Type filter only: mode 1, army 0, and the type index stored in 航空機性能変更機種入力値.
                If 航空機性能変更機種ComboBox.SelectedIndex <> -1 Then
                    航空機性能変更機種入力値 = 航空機性能変更機種ComboBox.SelectedIndex
                    Call 航空機名データセット(1, 0, 航空機性能変更機種入力値)
                End If
                ' Here the screen is cleared even when no type is selected, unlike the army-filter
                ' branch, where clearing sits inside the selection check.
                Call 航空機性能変更画面クリア()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting a name loads that aircraft. The message box is cleared first, so any earlier "not
    ''' selected" warning disappears.
    ''' </summary>
    Private Sub 航空機性能変更航空機名称ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更航空機名称ComboBox.SelectedIndexChanged
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            ' Row 0 of 航空機名インデックスバッファ gives the SaveData record offset for the combo position. The
            ' address box shows it in hex; for example, offset 3647 displays as "E3F".
            Dim 航空機名コンボＮｏ As Integer
            航空機名コンボＮｏ = 航空機性能変更航空機名称ComboBox.SelectedIndex
            航空機性能変更インデックスTextBox.Text = 航空機名コンボＮｏ.ToString
            航空機名動的インデックス = 航空機名インデックスバッファ(0, 航空機名コンボＮｏ)
            航空機性能変更アドレスTextBox.Text = Hex(航空機名動的インデックス)
            ' These three calls must follow the assignment of 航空機名動的インデックス, because every display
            ' routine reads at offsets from it.
            Call 航空機性能変更機種表示()
            Call 航空機性能変更軍表示()
            Call 航空機性能変更画面表示()
            ' The silhouette file name comes from row 2 of the buffer. A value of 12 would load
            ' "<自身のパス>\航空機シルエット\航空機12.jpg".
            If 航空機シルエットデータ確認フラッグ = 1 Then
                ' The old background image is kept until the new one is assigned, then disposed.
                ' Image.FromFile keeps its file open until disposal, so skipping this would leak a
                ' handle on each selection.
                Dim 以前の画像 As Image = 航空機性能変更PictureBox.BackgroundImage
                航空機性能変更PictureBox.BackgroundImage = Image.FromFile(自身のパス & "\航空機シルエット\航空機" & 航空機名インデックスバッファ(2, 航空機名コンボＮｏ) & ".jpg")
                If 以前の画像 IsNot Nothing Then
                    以前の画像.Dispose()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refreshes every stat field from the current record and overwrites each 入力値 field with the
    ''' stored value. This discards any unsaved edits held in those fields.
    ''' </summary>
    Private Sub 航空機性能変更画面表示()
        Call 航空機性能変更速度表示()
        Call 航空機性能変更鉄表示()
        Call 航空機性能変更アルミ表示()
        Call 航空機性能変更生産表示()
        Call 航空機性能変更整備表示()
        Call 航空機性能変更設計表示()
        Call 航空機性能変更攻爆表示()
        Call 航空機性能変更攻戦表示()
        Call 航空機性能変更防爆表示()
        Call 航空機性能変更防戦表示()
        ' The five equipment blocks that follow (移動 +38, 偵察 +48, 装備１ +58, 装備２ +68, 哨戒 +78) share
        ' one 10-byte layout. It holds 2-byte bomb, ammo, hit and range values, then a 1-byte
        ' gasoline and a 1-byte high-altitude value.
        Call 移動爆弾表示()
        Call 移動弾数表示()
        Call 移動命中表示()
        Call 移動航続距離表示()
        Call 移動ガソリン表示()
        Call 移動高々度性能表示()
        Call 偵察爆弾表示()
        Call 偵察弾数表示()
        Call 偵察命中表示()
        Call 偵察航続距離表示()
        Call 偵察ガソリン表示()
        Call 偵察高々度性能表示()
        Call 装備１爆弾表示()
        Call 装備１弾数表示()
        Call 装備１命中表示()
        Call 装備１航続距離表示()
        Call 装備１ガソリン表示()
        Call 装備１高々度性能表示()
        Call 装備２爆弾表示()
        Call 装備２弾数表示()
        Call 装備２命中表示()
        Call 装備２航続距離表示()
        Call 装備２ガソリン表示()
        Call 装備２高々度性能表示()
        Call 哨戒爆弾表示()
        Call 哨戒弾数表示()
        Call 哨戒命中表示()
        Call 哨戒航続距離表示()
        Call 哨戒ガソリン表示()
        Call 哨戒高々度性能表示()
        Call 航空機性能変更必要完成度表示()
    End Sub

    ''' <summary>
    ''' Translates the value at the record's own offset into a type label. A value not listed leaves
    ''' the label empty.
    ''' </summary>
    Private Sub 航空機性能変更機種表示()
        Dim 航空機名データ As Integer
        Dim 航空機性能変更機種表示一時 As String
        航空機性能変更機種表示一時 = ""
        航空機名データ = SaveData(航空機名動的インデックス)
        Select Case 航空機名データ
            Case 1
                航空機性能変更機種表示一時 = "陸上戦闘機"
            Case 17
                航空機性能変更機種表示一時 = "重戦闘機"
            Case 33
                航空機性能変更機種表示一時 = "艦上戦闘機"
            Case 51
                航空機性能変更機種表示一時 = "軽爆撃機"
            Case 67
                航空機性能変更機種表示一時 = "重爆撃機"
            Case 83
                航空機性能変更機種表示一時 = "艦上爆撃機"
            Case 99
                ' Code 99 is shared by two labels, and only the record at offset 3647 gets 対潜哨戒機.
                If 航空機名動的インデックス = 3647 Then
                    航空機性能変更機種表示一時 = "対潜哨戒機"
                Else
                    航空機性能変更機種表示一時 = "陸上偵察機"
                End If
            Case 115
                航空機性能変更機種表示一時 = "艦上偵察機"
            Case 131
                航空機性能変更機種表示一時 = "水上偵察機"
            Case 147
                航空機性能変更機種表示一時 = "水上偵察機(潜水艦搭載)"
            Case 163
                航空機性能変更機種表示一時 = "飛行艇"
            Case 179
                航空機性能変更機種表示一時 = "陸上輸送機"
            Case 195
                航空機性能変更機種表示一時 = "艦上攻撃機"
        End Select
        ' The label is written only in Simple style, i.e. with the type filter off. With the
        ' filter on, the combo keeps the user's own type choice.
        If 航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.Simple Then
            航空機性能変更機種ComboBox.Text = 航空機性能変更機種表示一時
        End If
    End Sub

    ''' <summary>
    ''' Decides navy or army purely by record position. Offsets below 4367 are labelled 海軍機 and
    ''' everything from 4367 up is labelled 陸軍機.
    ''' </summary>
    Private Sub 航空機性能変更軍表示()
        Dim 航空機性能変更軍表示一時 As String
        航空機性能変更軍表示一時 = ""
        If 航空機名動的インデックス < 4367 Then
            航空機性能変更軍表示一時 = "海軍機"
        Else
            航空機性能変更軍表示一時 = "陸軍機"
        End If
        If 航空機性能変更軍ComboBox.DropDownStyle = ComboBoxStyle.Simple Then
            航空機性能変更軍ComboBox.Text = 航空機性能変更軍表示一時
        End If
    End Sub

    ''' <summary>
    ''' Speed is a 2-byte value at +23. The box shows it with a " km/h" suffix, and the plain number
    ''' goes into 航空機性能変更速度入力値 for the click handler to compare against.
    ''' </summary>
    Private Sub 航空機性能変更速度表示()
        Dim アドレス As Integer
        Dim 航空機性能変更速度表示一時 As Integer
        アドレス = 航空機名動的インデックス + 23
        航空機性能変更速度表示一時 = 数値２バイトリード(アドレス)
        航空機性能変更速度TextBox.Text = 航空機性能変更速度表示一時 & " " & "km/h"
        航空機性能変更速度入力値 = 航空機性能変更速度表示一時
    End Sub
    ''' <summary>
    ''' Iron, aluminium and production are single bytes at +25, +26 and +27, shown as bare numbers.
    ''' </summary>
    Private Sub 航空機性能変更鉄表示()
        Dim アドレス As Integer
        Dim 航空機性能変更鉄表示一時 As Integer
        アドレス = 航空機名動的インデックス + 25
        航空機性能変更鉄表示一時 = 数値１バイトリード(アドレス)
        航空機性能変更鉄TextBox.Text = 航空機性能変更鉄表示一時
        航空機性能変更鉄入力値 = 航空機性能変更鉄表示一時
    End Sub
    Private Sub 航空機性能変更アルミ表示()
        Dim アドレス As Integer
        Dim 航空機性能変更アルミ表示一時 As Integer
        アドレス = 航空機名動的インデックス + 26
        航空機性能変更アルミ表示一時 = 数値１バイトリード(アドレス)
        航空機性能変更アルミTextBox.Text = 航空機性能変更アルミ表示一時
        航空機性能変更アルミ入力値 = 航空機性能変更アルミ表示一時
    End Sub
    Private Sub 航空機性能変更生産表示()
        Dim アドレス As Integer
        Dim 航空機性能変更生産表示一時 As Integer
        アドレス = 航空機名動的インデックス + 27
        航空機性能変更生産表示一時 = 数値１バイトリード(アドレス)
        航空機性能変更生産TextBox.Text = 航空機性能変更生産表示一時
        航空機性能変更生産入力値 = 航空機性能変更生産表示一時
    End Sub
    ''' <summary>
    ''' Maintenance is a 2-byte value at +30. It follows the 2-byte completion value at +28.
    ''' </summary>
    Private Sub 航空機性能変更整備表示()
        Dim アドレス As Integer
        Dim 航空機性能変更整備表示一時 As Integer
        アドレス = 航空機名動的インデックス + 30
        航空機性能変更整備表示一時 = 数値２バイトリード(アドレス)
        航空機性能変更整備TextBox.Text = 航空機性能変更整備表示一時
        航空機性能変更整備入力値 = 航空機性能変更整備表示一時
    End Sub
    ''' <summary>
    ''' The byte at +88 indexes a fixed list of ten designer names (0–9), and any other value shows
    ''' as empty. Unlike the other display routines, this one sets no 入力値 field.
    ''' </summary>
    Private Sub 航空機性能変更設計表示()
        Dim アドレス As Integer
        Dim 設計情報 As Integer
        Dim 設計情報文字 As String
        アドレス = 航空機名動的インデックス + 88
        設計情報 = 数値１バイトリード(アドレス)
        Select Case 設計情報
            Case 0
                設計情報文字 = "三菱"
            Case 1
                設計情報文字 = "中島"
            Case 2
                設計情報文字 = "愛知"
            Case 3
                設計情報文字 = "川西"
            Case 4
                設計情報文字 = "九州"
            Case 5
                設計情報文字 = "川崎"
            Case 6
                設計情報文字 = "立川"
            Case 7
                設計情報文字 = "昭和"
            Case 8
                設計情報文字 = "空技廠"
            Case 9
                設計情報文字 = "航空廠"
            Case Else
                設計情報文字 = ""
        End Select
        航空機性能変更設計TextBox.Text = 設計情報文字
    End Sub
    ''' <summary>
    ''' Takes the high nibble of the byte at +1. For byte 90 (0x5A): 90 Mod 16 = 10, 90 − 10 = 80,
    ''' 80 / 16 = 5. The division is exact because the difference is a multiple of 16.
    ''' </summary>
    Private Sub 航空機性能変更攻爆表示()
        Dim アドレス As Integer
        Dim 航空機性能変更攻爆表示一時１ As Integer
        Dim 航空機性能変更攻爆表示一時２ As Integer
        アドレス = 航空機名動的インデックス + 1
        航空機性能変更攻爆表示一時２ = 数値１バイトリード(アドレス)
        航空機性能変更攻爆表示一時１ = 航空機性能変更攻爆表示一時２ Mod 16
        航空機性能変更攻爆表示一時１ = 航空機性能変更攻爆表示一時２ - 航空機性能変更攻爆表示一時１
        航空機性能変更攻爆表示一時１ = 航空機性能変更攻爆表示一時１ / 16
        航空機性能変更攻爆TextBox.Text = 航空機性能変更攻爆表示一時１
        航空機性能変更攻爆入力値 = 航空機性能変更攻爆表示一時１
    End Sub

    ''' <summary>
    ''' Takes the low nibble of the same +1 byte; for 90 this gives 10. 攻爆 and 攻戦 therefore share
    ''' one byte.
    ''' </summary>
    Private Sub 航空機性能変更攻戦表示()
        Dim アドレス As Integer
        Dim 航空機性能変更攻戦表示一時１ As Integer
        Dim 航空機性能変更攻戦表示一時２ As Integer
        アドレス = 航空機名動的インデックス + 1
        航空機性能変更攻戦表示一時２ = 数値１バイトリード(アドレス)
        航空機性能変更攻戦表示一時１ = 航空機性能変更攻戦表示一時２ Mod 16
        航空機性能変更攻戦TextBox.Text = 航空機性能変更攻戦表示一時１
        航空機性能変更攻戦入力値 = 航空機性能変更攻戦表示一時１
    End Sub
    ''' <summary>
    ''' Same split as 攻爆 but on the byte at +2: the high nibble goes to 防爆.
    ''' </summary>
    Private Sub 航空機性能変更防爆表示()
        Dim アドレス As Integer
        Dim 航空機性能変更防爆表示一時１ As Integer
        Dim 航空機性能変更防爆表示一時２ As Integer
        アドレス = 航空機名動的インデックス + 2
        航空機性能変更防爆表示一時２ = 数値１バイトリード(アドレス)
        航空機性能変更防爆表示一時１ = 航空機性能変更防爆表示一時２ Mod 16
        航空機性能変更防爆表示一時１ = 航空機性能変更防爆表示一時２ - 航空機性能変更防爆表示一時１
        航空機性能変更防爆表示一時１ = 航空機性能変更防爆表示一時１ / 16
        航空機性能変更防爆TextBox.Text = 航空機性能変更防爆表示一時１
        航空機性能変更防爆入力値 = 航空機性能変更防爆表示一時１
    End Sub

    ''' <summary>
    ''' Low nibble of the +2 byte, the partner of 防爆.
    ''' </summary>
    Private Sub 航空機性能変更防戦表示()
        Dim アドレス As Integer
        Dim 航空機性能変更防戦表示一時１ As Integer
        Dim 航空機性能変更防戦表示一時２ As Integer
        アドレス = 航空機名動的インデックス + 2
        航空機性能変更防戦表示一時２ = 数値１バイトリード(アドレス)
        航空機性能変更防戦表示一時１ = 航空機性能変更防戦表示一時２ Mod 16
        航空機性能変更防戦TextBox.Text = 航空機性能変更防戦表示一時１
        航空機性能変更防戦入力値 = 航空機性能変更防戦表示一時１
    End Sub
    ''' <summary>
    ''' First field of the 移動 block: bomb value, 2 bytes at +38.
    ''' </summary>
    Private Sub 移動爆弾表示()
        Dim アドレス As Integer
        Dim 移動陸爆爆弾表示一時 As Integer
        アドレス = 航空機名動的インデックス + 38
        移動陸爆爆弾表示一時 = 数値２バイトリード(アドレス)
        移動爆弾TextBox.Text = 移動陸爆爆弾表示一時
        移動爆弾入力値 = 移動陸爆爆弾表示一時
    End Sub
    Private Sub 移動弾数表示()
        Dim アドレス As Integer
        Dim 移動陸爆弾数表示一時 As Integer
        アドレス = 航空機名動的インデックス + 40
        移動陸爆弾数表示一時 = 数値２バイトリード(アドレス)
        移動弾数TextBox.Text = 移動陸爆弾数表示一時
        移動弾数入力値 = 移動陸爆弾数表示一時
    End Sub
    Private Sub 移動命中表示()
        Dim アドレス As Integer
        Dim 移動陸爆命中表示一時 As Integer
        アドレス = 航空機名動的インデックス + 42
        移動陸爆命中表示一時 = 数値２バイトリード(アドレス)
        移動命中TextBox.Text = 移動陸爆命中表示一時
        移動命中入力値 = 移動陸爆命中表示一時
    End Sub
    Private Sub 移動航続距離表示()
        Dim アドレス As Integer
        Dim 移動航続距離表示一時 As Integer
        アドレス = 航空機名動的インデックス + 44
        移動航続距離表示一時 = 数値２バイトリード(アドレス)
        移動航続距離TextBox.Text = 移動航続距離表示一時
        移動航続距離入力値 = 移動航続距離表示一時
    End Sub
    ''' <summary>
    ''' The gasoline and high-altitude fields are single bytes at +46 and +47, and they close the 移動
    ''' block.
    ''' </summary>
    Private Sub 移動ガソリン表示()
        Dim アドレス As Integer
        Dim 移動軍用機ガソリン表示一時 As Integer
        アドレス = 航空機名動的インデックス + 46
        移動軍用機ガソリン表示一時 = 数値１バイトリード(アドレス)
        移動ガソリンTextBox.Text = 移動軍用機ガソリン表示一時
        移動ガソリン入力値 = 移動軍用機ガソリン表示一時
    End Sub
    Private Sub 移動高々度性能表示()
        Dim アドレス As Integer
        Dim 移動高々度性能表示一時 As Integer
        アドレス = 航空機名動的インデックス + 47
        移動高々度性能表示一時 = 数値１バイトリード(アドレス)
        移動高々度性能TextBox.Text = 移動高々度性能表示一時
        移動高々度性能入力値 = 移動高々度性能表示一時
    End Sub
    ''' <summary>
    ''' The 偵察 block starts at +48 and repeats the 移動 layout 10 bytes later.
    ''' </summary>
    Private Sub 偵察爆弾表示()
        Dim アドレス As Integer
        Dim 偵察陸爆爆弾表示一時 As Integer
        アドレス = 航空機名動的インデックス + 48
        偵察陸爆爆弾表示一時 = 数値２バイトリード(アドレス)
        偵察爆弾TextBox.Text = 偵察陸爆爆弾表示一時
        偵察爆弾入力値 = 偵察陸爆爆弾表示一時
    End Sub
    Private Sub 偵察弾数表示()
        Dim アドレス As Integer
        Dim 偵察陸爆弾数表示一時 As Integer
        アドレス = 航空機名動的インデックス + 50
        偵察陸爆弾数表示一時 = 数値２バイトリード(アドレス)
        偵察弾数TextBox.Text = 偵察陸爆弾数表示一時
        偵察弾数入力値 = 偵察陸爆弾数表示一時
    End Sub
    Private Sub 偵察命中表示()
        Dim アドレス As Integer
        Dim 偵察陸爆命中表示一時 As Integer
        アドレス = 航空機名動的インデックス + 52
        偵察陸爆命中表示一時 = 数値２バイトリード(アドレス)
        偵察命中TextBox.Text = 偵察陸爆命中表示一時
        偵察命中入力値 = 偵察陸爆命中表示一時
    End Sub
    Private Sub 偵察航続距離表示()
        Dim アドレス As Integer
        Dim 偵察航続距離表示一時 As Integer
        アドレス = 航空機名動的インデックス + 54
        偵察航続距離表示一時 = 数値２バイトリード(アドレス)
        偵察航続距離TextBox.Text = 偵察航続距離表示一時
        偵察航続距離入力値 = 偵察航続距離表示一時
    End Sub
    Private Sub 偵察ガソリン表示()
        Dim アドレス As Integer
        Dim 偵察軍用機ガソリン表示一時 As Integer
        アドレス = 航空機名動的インデックス + 56
        偵察軍用機ガソリン表示一時 = 数値１バイトリード(アドレス)
        偵察ガソリンTextBox.Text = 偵察軍用機ガソリン表示一時
        偵察ガソリン入力値 = 偵察軍用機ガソリン表示一時
    End Sub
    Private Sub 偵察高々度性能表示()
        Dim アドレス As Integer
        Dim 偵察高々度性能表示一時 As Integer
        アドレス = 航空機名動的インデックス + 57
        偵察高々度性能表示一時 = 数値１バイトリード(アドレス)
        偵察高々度性能TextBox.Text = 偵察高々度性能表示一時
        偵察高々度性能入力値 = 偵察高々度性能表示一時
    End Sub
    ''' <summary>
    ''' The 装備１ block starts at +58 with the same layout.
    ''' </summary>
    Private Sub 装備１爆弾表示()
        Dim アドレス As Integer
        Dim 装備１陸爆爆弾表示一時 As Integer
        アドレス = 航空機名動的インデックス + 58
        装備１陸爆爆弾表示一時 = 数値２バイトリード(アドレス)
        装備１爆弾TextBox.Text = 装備１陸爆爆弾表示一時
        装備１爆弾入力値 = 装備１陸爆爆弾表示一時
    End Sub
    Private Sub 装備１弾数表示()
        Dim アドレス As Integer
        Dim 装備１陸爆弾数表示一時 As Integer
        アドレス = 航空機名動的インデックス + 60
        装備１陸爆弾数表示一時 = 数値２バイトリード(アドレス)
        装備１弾数TextBox.Text = 装備１陸爆弾数表示一時
        装備１弾数入力値 = 装備１陸爆弾数表示一時
    End Sub
    Private Sub 装備１命中表示()
        Dim アドレス As Integer
        Dim 装備１陸爆命中表示一時 As Integer
        アドレス = 航空機名動的インデックス + 62
        装備１陸爆命中表示一時 = 数値２バイトリード(アドレス)
        装備１命中TextBox.Text = 装備１陸爆命中表示一時
        装備１命中入力値 = 装備１陸爆命中表示一時
    End Sub
    Private Sub 装備１航続距離表示()
        Dim アドレス As Integer
        Dim 装備１航続距離表示一時 As Integer
        アドレス = 航空機名動的インデックス + 64
        装備１航続距離表示一時 = 数値２バイトリード(アドレス)
        装備１航続距離TextBox.Text = 装備１航続距離表示一時
        装備１航続距離入力値 = 装備１航続距離表示一時
    End Sub
    Private Sub 装備１ガソリン表示()
        Dim アドレス As Integer
        Dim 装備１軍用機ガソリン表示一時 As Integer
        アドレス = 航空機名動的インデックス + 66
        装備１軍用機ガソリン表示一時 = 数値１バイトリード(アドレス)
        装備１ガソリンTextBox.Text = 装備１軍用機ガソリン表示一時
        装備１ガソリン入力値 = 装備１軍用機ガソリン表示一時
    End Sub
    Private Sub 装備１高々度性能表示()
        Dim アドレス As Integer
        Dim 装備１高々度性能表示一時 As Integer
        アドレス = 航空機名動的インデックス + 67
        装備１高々度性能表示一時 = 数値１バイトリード(アドレス)
        装備１高々度性能TextBox.Text = 装備１高々度性能表示一時
        装備１高々度性能入力値 = 装備１高々度性能表示一時
    End Sub
    ''' <summary>
    ''' The 装備２ block starts at +68 with the same layout.
    ''' </summary>
    Private Sub 装備２爆弾表示()
        Dim アドレス As Integer
        Dim 装備２陸爆爆弾表示一時 As Integer
        アドレス = 航空機名動的インデックス + 68
        装備２陸爆爆弾表示一時 = 数値２バイトリード(アドレス)
        装備２爆弾TextBox.Text = 装備２陸爆爆弾表示一時
        装備２爆弾入力値 = 装備２陸爆爆弾表示一時
    End Sub
    Private Sub 装備２弾数表示()
        Dim アドレス As Integer
        Dim 装備２陸爆弾数表示一時 As Integer
        アドレス = 航空機名動的インデックス + 70
        装備２陸爆弾数表示一時 = 数値２バイトリード(アドレス)
        装備２弾数TextBox.Text = 装備２陸爆弾数表示一時
        装備２弾数入力値 = 装備２陸爆弾数表示一時
    End Sub
    Private Sub 装備２命中表示()
        Dim アドレス As Integer
        Dim 装備２陸爆命中表示一時 As Integer
        アドレス = 航空機名動的インデックス + 72
        装備２陸爆命中表示一時 = 数値２バイトリード(アドレス)
        装備２命中TextBox.Text = 装備２陸爆命中表示一時
        装備２命中入力値 = 装備２陸爆命中表示一時
    End Sub
    Private Sub 装備２航続距離表示()
        Dim アドレス As Integer
        Dim 装備２航続距離表示一時 As Integer
        アドレス = 航空機名動的インデックス + 74
        装備２航続距離表示一時 = 数値２バイトリード(アドレス)
        装備２航続距離TextBox.Text = 装備２航続距離表示一時
        装備２航続距離入力値 = 装備２航続距離表示一時
    End Sub
    Private Sub 装備２ガソリン表示()
        Dim アドレス As Integer
        Dim 装備２軍用機ガソリン表示一時 As Integer
        アドレス = 航空機名動的インデックス + 76
        装備２軍用機ガソリン表示一時 = 数値１バイトリード(アドレス)
        装備２ガソリンTextBox.Text = 装備２軍用機ガソリン表示一時
        装備２ガソリン入力値 = 装備２軍用機ガソリン表示一時
    End Sub
    Private Sub 装備２高々度性能表示()
        Dim アドレス As Integer
        Dim 装備２高々度性能表示一時 As Integer
        アドレス = 航空機名動的インデックス + 77
        装備２高々度性能表示一時 = 数値１バイトリード(アドレス)
        装備２高々度性能TextBox.Text = 装備２高々度性能表示一時
        装備２高々度性能入力値 = 装備２高々度性能表示一時
    End Sub
    ''' <summary>
    ''' The 哨戒 block starts at +78, and its last byte, at +87, sits just before the designer byte at
    ''' +88.
    ''' </summary>
    Private Sub 哨戒爆弾表示()
        Dim アドレス As Integer
        Dim 哨戒陸爆爆弾表示一時 As Integer
        アドレス = 航空機名動的インデックス + 78
        哨戒陸爆爆弾表示一時 = 数値２バイトリード(アドレス)
        哨戒爆弾TextBox.Text = 哨戒陸爆爆弾表示一時
        哨戒爆弾入力値 = 哨戒陸爆爆弾表示一時
    End Sub
    Private Sub 哨戒弾数表示()
        Dim アドレス As Integer
        Dim 哨戒陸爆弾数表示一時 As Integer
        アドレス = 航空機名動的インデックス + 80
        哨戒陸爆弾数表示一時 = 数値２バイトリード(アドレス)
        哨戒弾数TextBox.Text = 哨戒陸爆弾数表示一時
        哨戒弾数入力値 = 哨戒陸爆弾数表示一時
    End Sub
    Private Sub 哨戒命中表示()
        Dim アドレス As Integer
        Dim 哨戒陸爆命中表示一時 As Integer
        アドレス = 航空機名動的インデックス + 82
        哨戒陸爆命中表示一時 = 数値２バイトリード(アドレス)
        哨戒命中TextBox.Text = 哨戒陸爆命中表示一時
        哨戒命中入力値 = 哨戒陸爆命中表示一時
    End Sub
    Private Sub 哨戒航続距離表示()
        Dim アドレス As Integer
        Dim 哨戒航続距離表示一時 As Integer
        アドレス = 航空機名動的インデックス + 84
        哨戒航続距離表示一時 = 数値２バイトリード(アドレス)
        哨戒航続距離TextBox.Text = 哨戒航続距離表示一時
        哨戒航続距離入力値 = 哨戒航続距離表示一時
    End Sub
    Private Sub 哨戒ガソリン表示()
        Dim アドレス As Integer
        Dim 哨戒軍用機ガソリン表示一時 As Integer
        アドレス = 航空機名動的インデックス + 86
        哨戒軍用機ガソリン表示一時 = 数値１バイトリード(アドレス)
        哨戒ガソリンTextBox.Text = 哨戒軍用機ガソリン表示一時
        哨戒ガソリン入力値 = 哨戒軍用機ガソリン表示一時
    End Sub
    Private Sub 哨戒高々度性能表示()
        Dim アドレス As Integer
        Dim 哨戒高々度性能表示一時 As Integer
        アドレス = 航空機名動的インデックス + 87
        哨戒高々度性能表示一時 = 数値１バイトリード(アドレス)
        哨戒高々度性能TextBox.Text = 哨戒高々度性能表示一時
        哨戒高々度性能入力値 = 哨戒高々度性能表示一時
    End Sub
    '完成度を表示
    Private Sub 航空機性能変更必要完成度表示()
        ' Completion is a 2-byte value at +28, filling the gap between production (+27) and
        ' maintenance (+30).
        Dim 航空機性能変更必要完成度表示一時 As Integer
        Dim アドレス As Integer
        アドレス = 航空機名動的インデックス + 28
        航空機性能変更必要完成度表示一時 = 数値２バイトリード(アドレス)
        航空機性能変更必要完成度TextBox.Text = 航空機性能変更必要完成度表示一時
        航空機性能変更必要完成度入力値 = 航空機性能変更必要完成度表示一時
    End Sub
    ''' <summary>
    ''' Called on the first changed value. It disables every control that could switch the aircraft
    ''' or the filters and sets 航空機性能変更表示数値変更フラッグ to 1. Nothing here re-enables them.
    ''' </summary>
    Private Sub 航空機性能変更受付拒否()
        航空機性能変更航空機名称ComboBox.Enabled = False
        航空機性能変更機種フィルターCheckBox.Enabled = False
        航空機性能変更軍フィルターCheckBox.Enabled = False
        航空機性能変更機種ComboBox.Enabled = False
        航空機性能変更軍ComboBox.Enabled = False
        航空機性能変更表示数値変更フラッグ = 1
    End Sub

    ''' <summary>
    ''' Edits speed through the numeric input dialog, and only when an aircraft is selected.
    ''' </summary>
    Private Sub 航空機性能変更速度TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更速度TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 表示前 As Integer
            Dim Form As New 数値入力フォームver003
            表示前 = 航空機性能変更速度入力値
            Form.Opener = Me
            ' FormNumber is set on this form and on the dialog, and Opener gives the dialog a
            ' reference back here.
            FormNumber = 3
            Form.FormNumber = FormNumber
            ' Speed accepts up to 999, matching its 2-byte field. The 1-byte resources allow 99
            ' and the 攻戦 nibble allows 9.
            Form.ＭＡＸ入力数字 = 999
            Form.入力以前の数値 = 航空機性能変更速度入力値
            ' 泊地無限フラッグ is passed as 252 for the numeric resource fields and as 0 for 攻戦.
            Form.泊地無限フラッグ = 252
            Form.他に伝えたい文字1 = "速度の"
            ' After the modal dialog returns, the new value is read from 入力数字, not from a property
            ' of the dialog.
            Dim 結果 = Form.ShowDialog(Me)
            If 結果 = Windows.Forms.DialogResult.OK Then
                ' Only a different value marks the field. For example, speed 520 re-entered as 520
                ' neither locks the controls nor turns the box red.
                If 入力数字 <> 表示前 Then
                    ' The lock is applied before the box is marked, so the selection controls are
                    ' disabled as soon as any field differs from the record.
                    Call 航空機性能変更受付拒否()
                    航空機性能変更速度TextBox.BackColor = Color.Red
                    航空機性能変更速度TextBox.Text = 入力数字 & " " & "km/h"
                    航空機性能変更速度入力値 = 入力数字
                End If
            End If
            ' Forms shown with ShowDialog are not disposed on close, so the dialog is disposed
            ' here for both the OK and the cancel result.
            Form.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same flow as speed for iron: a limit of 99, prompt text "鉄の", and no unit suffix.
    ''' </summary>
    Private Sub 航空機性能変更鉄TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更鉄TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 表示前 As Integer
            Dim Form As New 数値入力フォームver003
            表示前 = 航空機性能変更鉄入力値
            Form.Opener = Me
            FormNumber = 3
            Form.FormNumber = FormNumber
            Form.ＭＡＸ入力数字 = 99
            Form.入力以前の数値 = 航空機性能変更鉄入力値
            Form.泊地無限フラッグ = 252
            Form.他に伝えたい文字1 = "鉄の"
            Dim 結果 = Form.ShowDialog(Me)
            If 結果 = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> 表示前 Then
                    Call 航空機性能変更受付拒否()
                    航空機性能変更鉄TextBox.BackColor = Color.Red
                    航空機性能変更鉄TextBox.Text = 入力数字
                    航空機性能変更鉄入力値 = 入力数字
                End If
            End If
            Form.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Aluminium edit with a limit of 99 and prompt text "アルミの".
    ''' </summary>
    Private Sub 航空機性能変更アルミTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更アルミTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 表示前 As Integer
            Dim Form As New 数値入力フォームver003
            表示前 = 航空機性能変更アルミ入力値
            Form.Opener = Me
            FormNumber = 3
            Form.FormNumber = FormNumber
            Form.ＭＡＸ入力数字 = 99
            Form.入力以前の数値 = 航空機性能変更アルミ入力値
            Form.泊地無限フラッグ = 252
            Form.他に伝えたい文字1 = "アルミの"
            Dim 結果 = Form.ShowDialog(Me)
            If 結果 = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> 表示前 Then
                    Call 航空機性能変更受付拒否()
                    航空機性能変更アルミTextBox.BackColor = Color.Red
                    航空機性能変更アルミTextBox.Text = 入力数字
                    航空機性能変更アルミ入力値 = 入力数字
                End If
            End If
            Form.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Production edit with a limit of 99 and prompt text "生産の".
    ''' </summary>
    Private Sub 航空機性能変更生産TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更生産TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 表示前 As Integer
            Dim Form As New 数値入力フォームver003
            表示前 = 航空機性能変更生産入力値
            Form.Opener = Me
            FormNumber = 3
            Form.FormNumber = FormNumber
            Form.ＭＡＸ入力数字 = 99
            Form.入力以前の数値 = 航空機性能変更生産入力値
            Form.泊地無限フラッグ = 252
            Form.他に伝えたい文字1 = "生産の"
            Dim 結果 = Form.ShowDialog(Me)
            If 結果 = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> 表示前 Then
                    Call 航空機性能変更受付拒否()
                    航空機性能変更生産TextBox.BackColor = Color.Red
                    航空機性能変更生産TextBox.Text = 入力数字
                    航空機性能変更生産入力値 = 入力数字
                End If
            End If
            Form.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Maintenance edit with a limit of 999, matching its 2-byte field at +30.
    ''' </summary>
    Private Sub 航空機性能変更整備TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更整備TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 表示前 As Integer
            Dim Form As New 数値入力フォームver003
            表示前 = 航空機性能変更整備入力値
            Form.Opener = Me
            FormNumber = 3
            Form.FormNumber = FormNumber
            Form.ＭＡＸ入力数字 = 999
            Form.入力以前の数値 = 航空機性能変更整備入力値
            Form.泊地無限フラッグ = 252
            Form.他に伝えたい文字1 = "整備の"
            Dim 結果 = Form.ShowDialog(Me)
            If 結果 = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> 表示前 Then
                    Call 航空機性能変更受付拒否()
                    航空機性能変更整備TextBox.BackColor = Color.Red
                    航空機性能変更整備TextBox.Text = 入力数字
                    航空機性能変更整備入力値 = 入力数字
                End If
            End If
            Form.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' 攻戦 edit. The limit is 9 even though its low nibble could hold up to 15, and 0 is passed for
    ''' 泊地無限フラッグ.
    ''' </summary>
    Private Sub 航空機性能変更攻戦TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更攻戦TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 表示前 As Integer
            Dim Form As New 数値入力フォームver003
            表示前 = 航空機性能変更攻戦入力値
            Form.Opener = Me
            FormNumber = 3
            Form.FormNumber = FormNumber
            Form.ＭＡＸ入力数字 = 9
            Form.入力以前の数値 = 航空機性能変更攻戦入力値
            Form.泊地無限フラッグ = 0
            ' No 他に伝えたい文字1 prompt is set for this field, unlike the resource and speed edits.
            Dim 結果 = Form.ShowDialog(Me)
            If 結果 = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> 表示前 Then
                    Call 航空機性能変更受付拒否()
                    航空機性能変更攻戦TextBox.BackColor = Color.Red
                    航空機性能変更攻戦TextBox.Text = 入力数字
                    航空機性能変更攻戦入力値 = 入力数字
                End If
            End If
            Form.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
    End Sub

End Class
