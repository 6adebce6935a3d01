' Builds and drives the base-maintenance screen. 根拠地データセット walks the base records in SaveData,
' following a chain kept in column 3 of the map index tables, and fills 根拠地ComboBox together with
' the parallel 根拠地バッファ. It can keep only the bases whose owner byte matches the ruler chosen in
' 支配国名ComboBox. Picking a base copies its record address into 根拠地インデックス, and 画面再表示 then runs one
' display routine per field. Each routine reads fixed offsets from that address and mirrors the
' value into a text box and a matching 入力値 field, while the MouseEnter handlers highlight boxes
' using the shared TextBoxバックカラー1.
Imports System.Windows.Forms
Imports System.Drawing
Partial Public Class MainForm
    Inherits Form
#Region "根拠地データセット機構"
    ''' <summary>
    ''' Rebuilds the base list so that combo position n and 根拠地バッファ column n describe the same base;
    ''' 根拠地ComboBox_SelectedIndexChanged and 泊地表示 both depend on that pairing. Rows 0–3 of each
    ''' buffer column are copied straight from the map's index table, and row 0 becomes the record
    ''' address once the base is picked.
    ''' </summary>
    Private Sub 根拠地データセット()
        ' Holds owner byte × 10 + ruler combo index, so a single comparison tests owner and
        ' selection together.
        Dim ObjankIndex As UInteger
        Dim index As Integer
        Dim 根拠地アドレス As Integer
        Dim MapSortNum As Integer
        ' Counts the entries added so far, and is also the next free column in 根拠地バッファ; filtered
        ' entries are packed, so the count can be smaller than the table index.
        Dim 根拠地Count As Integer

        Dim 根拠地起点インデックス2 As Integer

        ' Clears the message, the text and the items first, so that a ruler with no matching base
        ' leaves an empty list rather than stale entries.
        MapSortNum = 0
        根拠地Count = 0
        根拠地メッセージTextBox.Text = ""
        根拠地ComboBox.ResetText()
        根拠地ComboBox.Items.Clear() ' クリア
        根拠地アドレス = 根拠地起点インデックス
        ' The filter flag is toggled by 支配国識別フィルターCheckBox_CheckedChanged; 1 means only bases of
        ' the chosen ruler are listed.
        If 支配国フィルターチェック = 1 Then
            ' With no ruler selected, nothing is listed and the user is only prompted.
            If 支配国名ComboBox.SelectedIndex <> -1 Then
                MapSortNum = 支配国名ComboBox.SelectedIndex
                ' 太平洋マップ = 0 selects the 132-entry Pacific table; any other value selects the
                ' 34-entry West Coast table plus its extra entries 34–39.
                If 太平洋マップ = 0 Then
                    根拠地起点インデックス2 = 132 '太平洋マップ　132
                    ' Starts at 根拠地起点インデックス and, after each entry, jumps to the address held in
                    ' column 3 of that entry, so the records are walked as a chain rather than at
                    ' a fixed stride.
                    For index = 0 To 根拠地起点インデックス2 - 1
                        ' Reads the owner byte at record address + 1; for example, owner 5 with
                        ' combo index 3 gives 53.
                        ObjankIndex = SaveData(根拠地アドレス + 1) * 10 + MapSortNum
                        ' The accepted codes pair owner with combo index exactly as 支配国表示 maps
                        ' them: 0→0, 2→1, 3→1, 4→2, 5→3 and 6→4. Any other owner/selection pair is
                        ' skipped, but the walk still advances to the next record.
                        If ObjankIndex = 0 Or ObjankIndex = 21 Or ObjankIndex = 31 Or ObjankIndex = 42 Or ObjankIndex = 53 Or ObjankIndex = 64 Then
                            根拠地ComboBox.Items.Add(根拠地名太平洋マップ(index))
                            根拠地バッファ(0, 根拠地Count) = 根拠地名太平洋マップインデックス(0, index)
                            根拠地バッファ(1, 根拠地Count) = 根拠地名太平洋マップインデックス(1, index)
                            根拠地バッファ(2, 根拠地Count) = 根拠地名太平洋マップインデックス(2, index)
                            根拠地バッファ(3, 根拠地Count) = 根拠地名太平洋マップインデックス(3, index)
                            根拠地Count = 根拠地Count + 1
                        End If
                        根拠地アドレス = 根拠地名太平洋マップインデックス(3, index)
                    Next index
                Else
                    根拠地起点インデックス2 = 34 '西海岸テストマップ　34
                    ' Same owner test as the Pacific loop, run over the first 34 West Coast
                    ' entries.
                    For index = 0 To 根拠地起点インデックス2 - 1
                        ObjankIndex = SaveData(根拠地アドレス + 1) * 10 + MapSortNum
                        If ObjankIndex = 0 Or ObjankIndex = 21 Or ObjankIndex = 31 Or ObjankIndex = 42 Or ObjankIndex = 53 Or ObjankIndex = 64 Then
                            根拠地ComboBox.Items.Add(根拠地名西海岸マップ(index))
                            根拠地バッファ(0, 根拠地Count) = 根拠地名西海岸マップインデックス(0, index)
                            根拠地バッファ(1, 根拠地Count) = 根拠地名西海岸マップインデックス(1, index)
                            根拠地バッファ(2, 根拠地Count) = 根拠地名西海岸マップインデックス(2, index)
                            根拠地バッファ(3, 根拠地Count) = 根拠地名西海岸マップインデックス(3, index)
                            根拠地Count = 根拠地Count + 1
                        End If
                        根拠地アドレス = 根拠地名西海岸マップインデックス(3, index)
                    Next index
                    ' Entries 34–39 are appended without any owner check, and only when combo
                    ' index 0 is the selected ruler.
                    If MapSortNum = 0 Then
                        For index = 34 To 39
                            根拠地ComboBox.Items.Add(根拠地名西海岸マップ(index))
                            根拠地バッファ(0, 根拠地Count) = 根拠地名西海岸マップインデックス(0, index)
                            根拠地バッファ(1, 根拠地Count) = 根拠地名西海岸マップインデックス(1, index)
                            根拠地バッファ(2, 根拠地Count) = 根拠地名西海岸マップインデックス(2, index)
                            根拠地バッファ(3, 根拠地Count) = 根拠地名西海岸マップインデックス(3, index)
                            根拠地Count = 根拠地Count + 1
                            根拠地アドレス = 根拠地名西海岸マップインデックス(3, index)
                        Next index
                    End If
                End If
            Else
                根拠地メッセージTextBox.Text = "支配国名を選択してください"
            End If
        Else
            ' With the filter off, every table entry is listed in order, so the count equals index
            ' and the buffer can be indexed by index directly.
            If 太平洋マップ = 0 Then
                根拠地起点インデックス2 = 132 '太平洋マップ　132
                For index = 0 To 根拠地起点インデックス2 - 1
                    根拠地ComboBox.Items.Add(根拠地名太平洋マップ(index))
                    根拠地バッファ(0, index) = 根拠地名太平洋マップインデックス(0, index)
                    根拠地バッファ(1, index) = 根拠地名太平洋マップインデックス(1, index)
                    根拠地バッファ(2, index) = 根拠地名太平洋マップインデックス(2, index)
                    根拠地バッファ(3, index) = 根拠地名太平洋マップインデックス(3, index)
                    根拠地Count = 根拠地Count + 1
                    根拠地アドレス = 根拠地名太平洋マップインデックス(3, index)
                Next index
            Else
                根拠地起点インデックス2 = 34 '西海岸テストマップ　34
                ' Lists all 34 West Coast entries; the count reaches 34 before the extra entries
                ' are added.
                For index = 0 To 根拠地起点インデックス2 - 1
                    根拠地ComboBox.Items.Add(根拠地名西海岸マップ(index))
                    根拠地バッファ(0, index) = 根拠地名西海岸マップインデックス(0, index)
                    根拠地バッファ(1, index) = 根拠地名西海岸マップインデックス(1, index)
                    根拠地バッファ(2, index) = 根拠地名西海岸マップインデックス(2, index)
                    根拠地バッファ(3, index) = 根拠地名西海岸マップインデックス(3, index)
                    根拠地Count = 根拠地Count + 1
                    根拠地アドレス = 根拠地名西海岸マップインデックス(3, index)
                Next index
                ' Entries 34–39 go into columns 根拠地Count = 34–39, which continues directly after
                ' the main loop.
                For index = 34 To 39 '　西海岸マップを追加
                    根拠地ComboBox.Items.Add(根拠地名西海岸マップ(index))
                    根拠地バッファ(0, 根拠地Count) = 根拠地名西海岸マップインデックス(0, index)
                    根拠地バッファ(1, 根拠地Count) = 根拠地名西海岸マップインデックス(1, index)
                    根拠地バッファ(2, 根拠地Count) = 根拠地名西海岸マップインデックス(2, index)
                    根拠地バッファ(3, 根拠地Count) = 根拠地名西海岸マップインデックス(3, index)
                    根拠地Count = 根拠地Count + 1
                    根拠地アドレス = 根拠地名西海岸マップインデックス(3, index)
                Next index
            End If
        End If
    End Sub
#End Region
#Region "支配国名表示処理"
    ''' <summary>
    ''' Maps the owner byte at record address + 1 to a 支配国名ComboBox position. Any value not covered
    ''' by a case leaves the current selection unchanged. When the position does change, WinForms
    ''' raises 支配国名ComboBox_SelectedIndexChanged, and with the filter on that handler rebuilds the
    ''' base list.
    ''' </summary>
    Private Sub 支配国表示()
        Select Case SaveData(根拠地インデックス + 1)
            Case 0
                支配国名ComboBox.SelectedIndex = 0 '海
            Case 2
                支配国名ComboBox.SelectedIndex = 1 '日本
            ' Owner code 3 is shown under the same combo entry as code 2.
            Case 3
                支配国名ComboBox.SelectedIndex = 1 '臨時政府　日本とする
            ' The same owner code shows a different entry depending on the map.
            Case 4
                If 太平洋マップ = 0 Then
                    支配国名ComboBox.SelectedIndex = 2 'オランダ
                Else
                    支配国名ComboBox.SelectedIndex = 0 '海
                End If
            Case 5
                支配国名ComboBox.SelectedIndex = 3 'アメリカ
            Case 6
                支配国名ComboBox.SelectedIndex = 4 'イギリス
        End Select
    End Sub
#End Region
#Region "画面再表示をコントロールフォームロード時と根拠地検索時に使用"
    ''' <summary>
    ''' Refreshes every field of the selected base from SaveData, starting from 根拠地インデックス. 工場種類表示
    ''' must run before 工場能力表示, and 資源種類表示 before 資源生産表示, because the second routine of each pair
    ''' branches on the text the first one wrote.
    ''' </summary>
    Private Sub 画面再表示()
        ' Skips the refresh when SelectedIndex equals &HFF. A SelectedIndex of -1 passes this
        ' test.
        If 根拠地ComboBox.SelectedIndex <> &HFF Then
            飛行場表示()
            平地表示()
            泊地表示()
            防御施設表示()
            工場種類表示()
            工場能力表示()
            資源種類表示()
            資源生産表示()
            戦闘部隊表示()
            設営部隊表示()
            整備部隊表示()
            食料表示()
            原油表示()
            鉄鉱石表示()
            ボーキサイト表示()
            石炭表示()
            弾薬表示()
            重油表示()
            ガソリン表示()
            鉄表示()
            アルミ表示()
            戦闘機練度４表示()
            戦闘機練度３表示()
            戦闘機練度２表示()
            戦闘機練度１表示()
            爆撃機練度４表示()
            爆撃機練度３表示()
            爆撃機練度２表示()
            爆撃機練度１表示()
            根拠地索敵ライン表示()
        End If
    End Sub
#End Region
#Region "根拠地整備"
    ''' <summary>
    ''' Toggles based on the stored flag, not on the box's Checked value, so the flag and the box
    ''' stay in step only while every change goes through this handler.
    ''' </summary>
    Private Sub 支配国識別フィルターCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 支配国識別フィルターCheckBox.CheckedChanged
        ' Turning the filter on empties the base list and makes the ruler box a drop-down; no base
        ' is listed until a ruler is picked, because that pick is what calls 根拠地データセット.
        If 支配国フィルターチェック = 0 Then
            支配国フィルターチェック = 1
            支配国名ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            根拠地整備画面文字クリア()
            根拠地整備バックカラー変更白()
            支配国名ComboBox.ResetText()
            根拠地ComboBox.ResetText()
            根拠地ComboBox.Items.Clear()
        Else
            支配国フィルターチェック = 0
            支配国名ComboBox.DropDownStyle = ComboBoxStyle.Simple
            支配国名ComboBox.ResetText()
            根拠地ComboBox.ResetText()
            根拠地ComboBox.Items.Clear()
            根拠地整備画面文字クリア()
            根拠地整備バックカラー変更白()
            根拠地データセット()
        End If
    End Sub

    ''' <summary>
    ''' Also runs when 支配国表示 changes SelectedIndex in code, not only when the user picks a ruler.
    ''' </summary>
    Private Sub 支配国名ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 支配国名ComboBox.SelectedIndexChanged
        根拠地メッセージTextBox.Text = ""
        ' Does not rebuild while the filter is off, because the full list is already shown.
        If 支配国名ComboBox.SelectedIndex <> -1 And 支配国フィルターチェック = 1 Then
            根拠地整備画面文字クリア()
            根拠地整備バックカラー変更白()
            根拠地データセット()
        End If
    End Sub

    ''' <summary>
    ''' Handles the choice of a base: it turns the combo position into a record address, then
    ''' refreshes the ruler, all the fields and the search-line data for that address.
    ''' </summary>
    Private Sub 根拠地ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 根拠地ComboBox.SelectedIndexChanged
        ' -1 occurs after Items.Clear and ResetText, which 根拠地データセット and the filter handler both
        ' perform.
        If 根拠地ComboBox.SelectedIndex <> -1 Then
            根拠地メッセージTextBox.Text = ""
            根拠地セレクト_インデックス = 根拠地ComboBox.SelectedIndex
            根拠地整備インデックスTextBox.Text = 根拠地セレクト_インデックス
            根拠地インデックス = 根拠地バッファ(0, 根拠地セレクト_インデックス)
            根拠地整備アドレスTextBox.Text = Hex(根拠地インデックス)
            支配国表示()
            画面再表示()
            索敵ライン数(根拠地インデックス, 0)
        End If
    End Sub

    ''' <summary>
    ''' Locks the base, filter and ruler selectors so the selected base cannot change, and sets
    ''' 根拠地整備表示数値変更フラッグ to 1.
    ''' </summary>
    Private Sub 受付拒否()
        根拠地ComboBox.Enabled = False
        支配国識別フィルターCheckBox.Enabled = False
        支配国名ComboBox.Enabled = False
        根拠地整備表示数値変更フラッグ = 1
    End Sub
#End Region
#Region "根拠地施設"
    ''' <summary>
    ''' Airfield is a two-byte value at record + 4; the text box and 飛行場入力値 receive the same number.
    ''' </summary>
    Private Sub 飛行場表示()
        飛行場TextBox.Text = 数値２バイトリード(根拠地インデックス + 4)
        飛行場入力値 = 数値２バイトリード(根拠地インデックス + 4)
    End Sub
    ''' <summary>
    ''' Flat land is a two-byte value at record + 2.
    ''' </summary>
    Private Sub 平地表示()
        平地TextBox.Text = 数値２バイトリード(根拠地インデックス + 2)
        平地入力値 = 数値２バイトリード(根拠地インデックス + 2)
    End Sub
    ''' <summary>
    ''' Shows the anchorage value at record + 32. The buffer's row 1 flag takes priority over the
    ''' stored number.
    ''' </summary>
    Private Sub 泊地表示()
        Dim index As Integer
        Dim 泊地数値 As Integer

        泊地数値 = 数値２バイトリード(根拠地インデックス + 32)
        ' Row 1 of the selected buffer column equal to 1 marks a base with no anchorage; the
        ' stored two bytes are then ignored and 泊地入力値 is forced to 0.
        index = 根拠地バッファ(1, 根拠地セレクト_インデックス)
        If index = 1 Then
            泊地TextBox.Text = "なし"
            泊地表示値ストリング = "なし"
            泊地入力値 = 0
        ElseIf 泊地数値 = 65535 Then
            泊地TextBox.Text = "無限"
            泊地表示値ストリング = "無限"
            泊地入力値 = 65535
        Else
            泊地TextBox.Text = 泊地数値
            泊地表示値ストリング = 泊地TextBox.Text
            泊地入力値 = 泊地数値
        End If
    End Sub
    ''' <summary>
    ''' The defence value is a single byte at record + 42, so it ranges from 0 to 255.
    ''' </summary>
    Private Sub 防御施設表示()
        Dim index As Byte

        index = SaveData(根拠地インデックス + 42)
        防御施設TextBox.Text = index
        防御施設入力値 = index
    End Sub
    ''' <summary>
    ''' Turns the factory-type byte at record + 6 into its name. The name is written to the text box
    ''' and to 工場種類入力値ストリング, and the code goes to 工場種類入力値.
    ''' </summary>
    Private Sub 工場種類表示()
        Dim index As Byte

        index = SaveData(根拠地インデックス + 6)
        ' A byte outside 0–8 matches no case, so the text box and both 入力値 fields keep what the
        ' previously shown base left there.
        Select Case index
            Case 0
                工場種類TextBox.Text = "なし"
                工場種類入力値 = 0
                工場種類入力値ストリング = "なし"
            Case 1
                工場種類TextBox.Text = "精錬所"
                工場種類入力値 = 1
                工場種類入力値ストリング = "精錬所"
            Case 2
                工場種類TextBox.Text = "製鉄所"
                工場種類入力値 = 2
                工場種類入力値ストリング = "製鉄所"
            Case 3
                工場種類TextBox.Text = "精油所"
                工場種類入力値 = 3
                工場種類入力値ストリング = "精油所"
            Case 4
                工場種類TextBox.Text = "人造石油"
                工場種類入力値 = 4
                工場種類入力値ストリング = "人造石油"
            Case 5
                工場種類TextBox.Text = "航空機工場"
                工場種類入力値 = 5
                工場種類入力値ストリング = "航空機工場"
            Case 6
                工場種類TextBox.Text = "弾薬工場"
                工場種類入力値 = 6
                工場種類入力値ストリング = "弾薬工場"
            Case 7
                工場種類TextBox.Text = "造船所"
                工場種類入力値 = 7
                工場種類入力値ストリング = "造船所"
            Case 8
                工場種類TextBox.Text = "運河"
                工場種類入力値 = 8
                工場種類入力値ストリング = "運河"
        End Select
    End Sub
    ''' <summary>
    ''' Enables and fills the maximum capacity (record + 480) and current capacity (record + 36)
    ''' boxes only when a factory exists. Otherwise it blanks the boxes, zeroes their 入力値 fields,
    ''' greys them with フォームバックカラー and disables them.
    ''' </summary>
    Private Sub 工場能力表示()
        ' Tests the text 工場種類表示 just wrote, so a change to that label text must be matched here.
        If 工場種類TextBox.Text <> "なし" Then
            工場最大能力TextBox.BackColor = Color.White
            工場現在能力TextBox.BackColor = Color.White
            工場最大能力TextBox.Enabled = True
            工場現在能力TextBox.Enabled = True

            工場最大能力TextBox.Text = 数値２バイトリード(根拠地インデックス + 480)
            工場最大能力入力値 = 数値２バイトリード(根拠地インデックス + 480)
            工場現在能力TextBox.Text = 数値２バイトリード(根拠地インデックス + 36)
            工場現在能力入力値 = 数値２バイトリード(根拠地インデックス + 36)
        Else
            工場最大能力TextBox.Text = ""
            工場現在能力TextBox.Text = ""
            工場最大能力入力値 = 0
            工場現在能力入力値 = 0
            工場最大能力TextBox.BackColor = フォームバックカラー
            工場現在能力TextBox.BackColor = フォームバックカラー
            工場最大能力TextBox.Enabled = False
            工場現在能力TextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Turns the resource-type byte at record + 7 into its name. Codes 0–4 are resources and
    ''' &amp;HD (13) means none; any other value leaves the previous text in place.
    ''' </summary>
    Private Sub 資源種類表示()
        Dim index As Byte

        index = SaveData(根拠地インデックス + 7)
        Select Case index
            Case 0
                資源種類TextBox.Text = "原油"
                資源種類入力値 = 0
                資源種類入力値ストリング = "原油"
            Case 1
                資源種類TextBox.Text = "鉄鉱石"
                資源種類入力値 = 1
                資源種類入力値ストリング = "鉄鉱石"
            Case 2
                資源種類TextBox.Text = "石炭"
                資源種類入力値 = 2
                資源種類入力値ストリング = "石炭"
            Case 3
                資源種類TextBox.Text = "ボーキサイト"
                資源種類入力値 = 3
                資源種類入力値ストリング = "ボーキサイト"
            Case 4
                資源種類TextBox.Text = "食料"
                資源種類入力値 = 4
                資源種類入力値ストリング = "食料"
            Case &HD
                資源種類TextBox.Text = "なし"
                資源種類入力値 = 13
                資源種類入力値ストリング = "なし"
        End Select
    End Sub

    ''' <summary>
    ''' Shows the four-byte production value at record + 38, but only when the base has a resource
    ''' type. The check reads the text written by 資源種類表示.
    ''' </summary>
    Private Sub 資源生産表示()

        Dim ObjLank As UInteger

        If 資源種類TextBox.Text <> "なし" Then
            資源生産TextBox.BackColor = Color.White
            資源生産TextBox.Enabled = True
            ObjLank = (数値４バイトリード(根拠地インデックス + 38))
            ' &HF423F is 999999, the same limit the stock fields use. For example, 1000000
            ' displays 入力エラー, yet 資源生産入力値 still keeps 1000000.
            If ObjLank > &HF423F Then
                資源生産TextBox.Text = "入力エラー"
                資源生産入力値 = ObjLank
            Else
                資源生産TextBox.Text = ObjLank
                資源生産入力値 = ObjLank
            End If
        Else
            資源生産TextBox.Text = ""
            資源生産入力値 = 0
            資源生産TextBox.BackColor = フォームバックカラー
            資源生産TextBox.Enabled = False
        End If
    End Sub
#End Region
#Region "根拠地部隊"
    ''' <summary>
    ''' Combat, construction and maintenance units are single bytes at record + 43, + 44 and + 45.
    ''' </summary>
    Private Sub 戦闘部隊表示()
        Dim index As Byte
        index = SaveData(根拠地インデックス + 43)
        戦闘部隊TextBox.Text = index
        戦闘部隊入力値 = index
    End Sub
    Private Sub 設営部隊表示()
        Dim index As Byte
        index = SaveData(根拠地インデックス + 44)
        設営部隊TextBox.Text = index
        設営部隊入力値 = index
    End Sub
    Private Sub 整備部隊表示()
        Dim index As Byte
        index = SaveData(根拠地インデックス + 45)
        整備部隊TextBox.Text = index
        整備部隊入力値 = index
    End Sub
#End Region
#Region "根拠地資源"
    ''' <summary>
    ''' Writes a value into the TabPage1 child named x and stores that name in the shared
    ''' Page1ControlName. x must match a control's Name exactly and must be a direct child of
    ''' TabPage1, because ControlCollection's string indexer returns Nothing otherwise.
    ''' </summary>
    Private Sub タブ１表示(ByVal x As String, ByVal i As UInteger, ByVal max As Integer)
        Page1ControlName = x
        ' Compares UInteger with Integer after widening both, so for example 10000 > 9999 displays
        ' 入力エラー; the callers still store the raw value in their 入力値 fields.
        If i > max Then
            TabPage1.Controls(Page1ControlName).Text = "入力エラー"
        Else
            TabPage1.Controls(Page1ControlName).Text = i
        End If
    End Sub
    ''' <summary>
    ''' Each stock routine reads four bytes and caps the display at 999999. The offsets form a table
    ''' of four-byte slots: crude oil 294, iron ore 298, coal 302, bauxite 306, food 310, iron 314,
    ''' aluminium 318, ammunition 322, heavy oil 326 and gasoline 330.
    ''' </summary>
    Private Sub 食料表示()
        Dim 食料 As UInteger
        Dim 食料MAX As Integer
        食料MAX = 999999
        食料 = (数値４バイトリード(根拠地インデックス + 310))
        タブ１表示("食料TextBox", 食料, 食料MAX)
        食料入力値 = 食料
    End Sub
    Private Sub 原油表示()
        Dim 原油 As UInteger
        Dim 原油MAX As Integer
        原油MAX = 999999
        原油 = (数値４バイトリード(根拠地インデックス + 294))
        タブ１表示("原油TextBox", 原油, 原油MAX)
        原油入力値 = 原油
    End Sub
    Private Sub 鉄鉱石表示()
        Dim 鉄鉱石 As UInteger
        Dim 鉄鉱石MAX As Integer
        鉄鉱石MAX = 999999
        鉄鉱石 = (数値４バイトリード(根拠地インデックス + 298))
        タブ１表示("鉄鉱石TextBox", 鉄鉱石, 鉄鉱石MAX)
        鉄鉱石入力値 = 鉄鉱石
    End Sub

    Private Sub ボーキサイト表示()
        Dim ボーキサイト As UInteger
        Dim ボーキサイトMAX As Integer
        ボーキサイトMAX = 999999
        ボーキサイト = (数値４バイトリード(根拠地インデックス + 306))
        タブ１表示("ボーキサイトTextBox", ボーキサイト, ボーキサイトMAX)
        ボーキサイト入力値 = ボーキサイト
    End Sub

    Private Sub 石炭表示()
        Dim 石炭 As UInteger
        Dim 石炭MAX As Integer
        石炭MAX = 999999
        石炭 = (数値４バイトリード(根拠地インデックス + 302))
        タブ１表示("石炭TextBox", 石炭, 石炭MAX)
        石炭入力値 = 石炭
    End Sub

    Private Sub 弾薬表示()
        Dim 弾薬 As UInteger
        Dim 弾薬MAX As Integer
        弾薬MAX = 999999
        弾薬 = (数値４バイトリード(根拠地インデックス + 322))
        タブ１表示("弾薬TextBox", 弾薬, 弾薬MAX)
        弾薬入力値 = 弾薬

    End Sub

    Private Sub 重油表示()
        Dim 重油 As UInteger
        Dim 重油MAX As Integer
        重油MAX = 999999
        重油 = (数値４バイトリード(根拠地インデックス + 326))
        タブ１表示("重油TextBox", 重油, 重油MAX)
        重油入力値 = 重油
    End Sub

    Private Sub ガソリン表示()
        Dim ガソリン As UInteger
        Dim ガソリンMAX As Integer
        ガソリンMAX = 999999
        ガソリン = (数値４バイトリード(根拠地インデックス + 330))
        タブ１表示("ガソリンTextBox", ガソリン, ガソリンMAX)
        ガソリン入力値 = ガソリン
    End Sub

    Private Sub 鉄表示()
        Dim 鉄 As UInteger
        Dim 鉄MAX As Integer
        鉄MAX = 999999
        鉄 = (数値４バイトリード(根拠地インデックス + 314))
        タブ１表示("鉄TextBox", 鉄, 鉄MAX)
        鉄入力値 = 鉄
    End Sub

    Private Sub アルミ表示()
        Dim アルミ As UInteger
        Dim アルミMAX As Integer
        アルミMAX = 999999
        アルミ = (数値４バイトリード(根拠地インデックス + 318))
        タブ１表示("アルミTextBox", アルミ, アルミMAX)
        アルミ入力値 = アルミ
    End Sub

#End Region
#Region "根拠地航空機練度"
    ''' <summary>
    ''' Proficiency values are two bytes each, displayed with a cap of 9999, so stored values from
    ''' 10000 to 65535 show 入力エラー. Fighter levels 1–4 sit at 334/336/338/340 and bomber levels 1–4
    ''' at 342/344/346/348.
    ''' </summary>
    Private Sub 戦闘機練度４表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 340)
        タブ１表示("戦闘機練度４TextBox", 練度, 練度MAX)
        戦闘機練度４入力値 = 練度
    End Sub
    Private Sub 戦闘機練度３表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 338)
        タブ１表示("戦闘機練度３TextBox", 練度, 練度MAX)
        戦闘機練度３入力値 = 練度
    End Sub
    Private Sub 戦闘機練度２表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 336)
        タブ１表示("戦闘機練度２TextBox", 練度, 練度MAX)
        戦闘機練度２入力値 = 練度
    End Sub
    Private Sub 戦闘機練度１表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度 = 数値２バイトリード(根拠地インデックス + 334)

        練度MAX = 9999

        タブ１表示("戦闘機練度１TextBox", 練度, 練度MAX)
        戦闘機練度１入力値 = 練度
    End Sub

    Private Sub 爆撃機練度４表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 348)
        タブ１表示("爆撃機練度４TextBox", 練度, 練度MAX)
        爆撃機練度４入力値 = 練度
    End Sub
    Private Sub 爆撃機練度３表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 346)
        タブ１表示("爆撃機練度３TextBox", 練度, 練度MAX)
        爆撃機練度３入力値 = 練度
    End Sub
    ''' <summary>
    ''' The control lookup uses the name BomberProficiency2TextBox, so the text box's Name property
    ''' must stay exactly that for タブ１表示 to find it.
    ''' </summary>
    Private Sub 爆撃機練度２表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 344)
        タブ１表示("BomberProficiency2TextBox", 練度, 練度MAX)
        爆撃機練度２入力値 = 練度
    End Sub
    ''' <summary>
    ''' The lookup name here is BomberProficiency1TextBox, which must likewise match that control's
    ''' Name on TabPage1.
    ''' </summary>
    Private Sub 爆撃機練度１表示()
        Dim 練度 As UInteger
        Dim 練度MAX As Integer

        練度MAX = 9999

        練度 = 数値２バイトリード(根拠地インデックス + 342)
        タブ１表示("BomberProficiency1TextBox", 練度, 練度MAX)
        爆撃機練度１入力値 = 練度
    End Sub


#End Region


#Region "根拠地整備"
    ''' <summary>
    ''' Each MouseEnter handler stores the box's current color in the single field TextBoxバックカラー1
    ''' before highlighting it. Because one slot serves every box, only the most recently entered
    ''' box's prior color is held.
    ''' </summary>
    Private Sub 飛行場TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 飛行場TextBox.MouseEnter
        TextBoxバックカラー1 = 飛行場TextBox.BackColor
        飛行場TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 平地TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 平地TextBox.MouseEnter
        TextBoxバックカラー1 = 平地TextBox.BackColor
        平地TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' The no-anchorage case is detected from the text 泊地表示 wrote; such a box turns red and the
    ''' message names the base from 根拠地ComboBox.Text.
    ''' </summary>
    Private Sub 泊地TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 泊地TextBox.MouseEnter
        TextBoxバックカラー1 = 泊地TextBox.BackColor
        If 泊地TextBox.Text = "なし" Then
            泊地TextBox.BackColor = Color.Red
            根拠地メッセージTextBox.Text = 根拠地ComboBox.Text + "に泊地はありません"
        Else
            根拠地メッセージTextBox.Text = ""
            泊地TextBox.BackColor = Color.GreenYellow
        End If
    End Sub
    Private Sub 防御施設TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 防御施設TextBox.MouseEnter
        TextBoxバックカラー1 = 防御施設TextBox.BackColor
        防御施設TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' Factory types 航空機工場, 造船所 and 運河 are flagged red with a message saying the factory cannot be
    ''' changed; any other type, including なし, gets the normal highlight and a cleared message.
    ''' </summary>
    Private Sub 工場種類TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場種類TextBox.MouseEnter
        TextBoxバックカラー1 = 工場種類TextBox.BackColor
        If 工場種類TextBox.Text = "航空機工場" Or 工場種類TextBox.Text = "造船所" Or 工場種類TextBox.Text = "運河" Then
            工場種類TextBox.BackColor = Color.Red
            根拠地メッセージTextBox.Text = 工場種類TextBox.Text + "のある根拠地は工場を変更できません"
        Else
            根拠地メッセージTextBox.Text = ""
            工場種類TextBox.BackColor = Color.GreenYellow
        End If
    End Sub
    ''' <summary>
    ''' The capacity boxes are disabled when no factory exists, but this handler still records and
    ''' sets their color.
    ''' </summary>
    Private Sub 工場最大能力TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場最大能力TextBox.MouseEnter
        TextBoxバックカラー1 = 工場最大能力TextBox.BackColor
        工場最大能力TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 工場現在能力TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場現在能力TextBox.MouseEnter
        TextBoxバックカラー1 = 工場現在能力TextBox.BackColor
        工場現在能力TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' The resource-type box gets the normal highlight in every case; unlike the factory-type box,
    ''' no resource name is flagged.
    ''' </summary>
    Private Sub 資源種類TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源種類TextBox.MouseEnter
        TextBoxバックカラー1 = 資源種類TextBox.BackColor
        資源種類TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' Like the capacity boxes, this box can be disabled and greyed by 資源生産表示, and its color is
    ''' still recorded on entry.
    ''' </summary>
    Private Sub 資源生産TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源生産TextBox.MouseEnter
        TextBoxバックカラー1 = 資源生産TextBox.BackColor
        資源生産TextBox.BackColor = Color.GreenYellow
    End Sub
#End Region
#Region "根拠地部隊"
    ''' <summary>
    ''' The stock and unit boxes below follow the same save-then-highlight pattern and do not check
    ''' the displayed value.
    ''' </summary>
    Private Sub 食料TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食料TextBox.MouseEnter

        TextBoxバックカラー1 = 食料TextBox.BackColor
        食料TextBox.BackColor = Color.GreenYellow

    End Sub
    Private Sub 原油TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 原油TextBox.MouseEnter
        TextBoxバックカラー1 = 原油TextBox.BackColor
        原油TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 鉄鉱石TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄鉱石TextBox.MouseEnter
        TextBoxバックカラー1 = 鉄鉱石TextBox.BackColor
        鉄鉱石TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub ボーキサイトTextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボーキサイトTextBox.MouseEnter
        TextBoxバックカラー1 = ボーキサイトTextBox.BackColor
        ボーキサイトTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 石炭TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 石炭TextBox.MouseEnter
        TextBoxバックカラー1 = 石炭TextBox.BackColor
        石炭TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 弾薬TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 弾薬TextBox.MouseEnter
        TextBoxバックカラー1 = 弾薬TextBox.BackColor
        弾薬TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 重油TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重油TextBox.MouseEnter
        TextBoxバックカラー1 = 重油TextBox.BackColor
        重油TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub ガソリンTextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = ガソリンTextBox.BackColor
        ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 鉄TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄TextBox.MouseEnter
        TextBoxバックカラー1 = 鉄TextBox.BackColor
        鉄TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub アルミTextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アルミTextBox.MouseEnter
        TextBoxバックカラー1 = アルミTextBox.BackColor
        アルミTextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘部隊TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘部隊TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘部隊TextBox.BackColor
        戦闘部隊TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 設営部隊TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設営部隊TextBox.MouseEnter
        TextBoxバックカラー1 = 設営部隊TextBox.BackColor
        設営部隊TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 整備部隊TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 整備部隊TextBox.MouseEnter
        TextBoxバックカラー1 = 整備部隊TextBox.BackColor
        整備部隊TextBox.BackColor = Color.GreenYellow
    End Sub

#End Region
#Region "根拠地練度"
    ''' <summary>
    ''' The proficiency boxes use the same pattern; the values they show may be 入力エラー from タブ１表示.
    ''' </summary>
    Private Sub 戦闘機練度４TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度４TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度４TextBox.BackColor
        戦闘機練度４TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度３TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度３TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度３TextBox.BackColor
        戦闘機練度３TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度２TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度２TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度２TextBox.BackColor
        戦闘機練度２TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度１TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度１TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度１TextBox.BackColor
        戦闘機練度１TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 爆撃機練度４TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度４TextBox.MouseEnter
        TextBoxバックカラー1 = 爆撃機練度４TextBox.BackColor
        爆撃機練度４TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 爆撃機練度３TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度３TextBox.MouseEnter
        TextBoxバックカラー1 = 爆撃機練度３TextBox.BackColor
        爆撃機練度３TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' This handler is wired to BomberProficiency2TextBox, the same control that 爆撃機練度２表示 fills
    ''' through its name.
    ''' </summary>
    Private Sub 爆撃機練度２TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BomberProficiency2TextBox.MouseEnter
        TextBoxバックカラー1 = BomberProficiency2TextBox.BackColor
        BomberProficiency2TextBox.BackColor = Color.GreenYellow
    End Sub

#End Region
End Class
