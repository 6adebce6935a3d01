' Drives the aircraft maintenance tab: it builds the aircraft type tables, fills the army, type
' and aircraft-name combo boxes according to two filter check boxes, and reads and displays the
' sixteen maintenance lines of the selected base from SaveData. Control runs from the check box
' and combo box handlers into 航空機整備機種セット2 and 航空機整備航空機名データセット, which scan aircraft records with
' 航空機整備全調査 or 航空機整備比較調査. Each listed aircraft is recorded in 航空機名インデックスバッファ at the same position
' as its combo item. Choosing a base loads its lines through 整備航空機データセット and then 航空機整備稼動航空機表示,
' and the name text box click handlers move a highlighted cursor over those lines. The handlers
' share 航空機整備軍フィルターチェック and 航空機整備機種フィルターチェック (1 on, 0 off) and each combo's DropDownStyle, where
' Simple marks a display-only combo.
Option Explicit On
Imports System
Imports System.Runtime.InteropServices
Imports System.Math

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the label table 機種 and the matching code table 機種コード, then puts the type combo into
    ''' Simple style and loads the full list. Row 0 lists all 14 types, row 1 the 12 types used with
    ''' army index 0, and row 2 the 6 used with army index 1; the remaining slots are padded with ""
    ''' and 0 and are never added to the combo. Row 0 holds code 99 twice, at positions 7 and 8, so
    ''' 航空機整備航空機名データセット cannot tell those two apart by code alone and handles them separately.
    ''' </summary>
    Private Sub 航空機整備機種セット()

        機種(0, 0) = ("陸上戦闘機")
        機種(0, 1) = ("重戦闘機")
        機種(0, 2) = ("艦上戦闘機")
        機種(0, 3) = ("軽爆撃機")
        機種(0, 4) = ("重爆撃機")
        機種(0, 5) = ("艦上爆撃機")
        機種(0, 6) = ("艦上攻撃機")
        機種(0, 7) = ("対潜哨戒機")
        機種(0, 8) = ("陸上偵察機")
        機種(0, 9) = ("艦上偵察機")
        機種(0, 10) = ("水上偵察機")
        機種(0, 11) = ("水上偵察機(潜水艦搭載)")
        機種(0, 12) = ("飛行艇")
        機種(0, 13) = ("陸上輸送機")

        機種(1, 0) = ("陸上戦闘機")
        機種(1, 1) = ("重戦闘機")
        機種(1, 2) = ("艦上戦闘機")
        機種(1, 3) = ("重爆撃機")
        機種(1, 4) = ("艦上爆撃機")
        機種(1, 5) = ("艦上攻撃機")
        機種(1, 6) = ("対潜哨戒機")
        機種(1, 7) = ("艦上偵察機")
        機種(1, 8) = ("水上偵察機")
        機種(1, 9) = ("水上偵察機(潜水艦搭載)")
        機種(1, 10) = ("飛行艇")
        機種(1, 11) = ("陸上輸送機")
        機種(1, 12) = ("")
        機種(1, 13) = ("")

        機種(2, 0) = ("陸上戦闘機")
        機種(2, 1) = ("重戦闘機")
        機種(2, 2) = ("軽爆撃機")
        機種(2, 3) = ("重爆撃機")
        機種(2, 4) = ("陸上偵察機")
        機種(2, 5) = ("陸上輸送機")
        機種(2, 6) = ("")
        機種(2, 7) = ("")
        機種(2, 8) = ("")
        機種(2, 9) = ("")
        機種(2, 10) = ("")
        機種(2, 11) = ("")
        機種(2, 12) = ("")
        機種(2, 13) = ("")

        機種コード(0, 0) = 1
        機種コード(0, 1) = 17
        機種コード(0, 2) = 33
        機種コード(0, 3) = 51
        機種コード(0, 4) = 67
        機種コード(0, 5) = 83
        機種コード(0, 6) = 195
        機種コード(0, 7) = 99
        機種コード(0, 8) = 99
        機種コード(0, 9) = 115
        機種コード(0, 10) = 131
        機種コード(0, 11) = 147
        機種コード(0, 12) = 163
        機種コード(0, 13) = 179

        機種コード(1, 0) = 1
        機種コード(1, 1) = 17
        機種コード(1, 2) = 33
        機種コード(1, 3) = 67
        機種コード(1, 4) = 83
        機種コード(1, 5) = 195
        機種コード(1, 6) = 99
        機種コード(1, 7) = 115
        機種コード(1, 8) = 131
        機種コード(1, 9) = 147
        機種コード(1, 10) = 163
        機種コード(1, 11) = 179
        機種コード(1, 12) = 0
        機種コード(1, 13) = 0

        機種コード(2, 0) = 1
        機種コード(2, 1) = 17
        機種コード(2, 2) = 51
        機種コード(2, 3) = 67
        機種コード(2, 4) = 99
        機種コード(2, 5) = 179
        機種コード(2, 6) = 0
        機種コード(2, 7) = 0
        機種コード(2, 8) = 0
        機種コード(2, 9) = 0
        機種コード(2, 10) = 0
        機種コード(2, 11) = 0
        機種コード(2, 12) = 0
        機種コード(2, 13) = 0

        航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.Simple

        航空機整備機種セット2(0)

    End Sub

    ''' <summary>
    ''' Refills the type combo from one row of 機種. The loop bounds 13, 11 and 5 stop before the
    ''' padding, so item position n is table column n, and the combo's SelectedIndex can be used
    ''' directly as a column into 機種コード. Any index other than 0 to 2 leaves the combo empty.
    ''' </summary>
    Private Sub 航空機整備機種セット2(ByVal index As Integer)

        Dim xx As Integer

        航空機整備機種ComboBox.ResetText()
        航空機整備機種ComboBox.Items.Clear()
        Select Case index
            Case 0
                For xx = 0 To 13
                    航空機整備機種ComboBox.Items.Add(機種(0, xx))
                Next
            Case 1
                For xx = 0 To 11
                    航空機整備機種ComboBox.Items.Add(機種(1, xx))
                Next
            Case 2
                For xx = 0 To 5
                    航空機整備機種ComboBox.Items.Add(機種(2, xx))
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds the aircraft-name combo for one filter mode. Modes 0, 2 and 4 list every record in
    ''' the ranges 0–80, 0–47 and 48–80. Modes 1, 3 and 5 list only records whose type value equals
    ''' a code from 機種コード, with 軍選択 choosing the row (mode 1 always uses row 0). Calls pass the
    ''' starting record as the last argument and the exclusive end as the second.
    ''' </summary>
    Private Sub 航空機整備航空機名データセット(ByVal セットナンバー As Integer, ByVal 軍選択 As Integer, ByVal 機種選択 As Integer)

        Dim 比較 As UInteger
        Dim index_0 As Integer
        Dim index_1 As Integer

        航空機整備メッセージTextBox.Text = ""

        航空機整備航空機名ComboBox.ResetText()
        航空機整備航空機名ComboBox.Items.Clear()
        Select Case セットナンバー
            Case 0

                index_0 = 0
                index_1 = 81
                Call 航空機整備全調査(航空機データ起点インデックス, index_1, index_0)
                航空機整備航空機名ComboBox.ResetText()

            Case 1

                ' Types 7 and 8 of row 0 share code 99, so each is confined to its own record
                ' span. Type 7 checks only record 40, at address 3647 (the same address 航空機整備機種表示
                ' tests). Type 8 checks records 77 to 79, starting at 6977.
                If 機種選択 = 7 Then
                    index_0 = 40
                    index_1 = 41
                    Call 航空機整備比較調査(3647, index_1, 99, index_0)
                ElseIf 機種選択 = 8 Then
                    index_0 = 77
                    index_1 = 80
                    Call 航空機整備比較調査(6977, index_1, 99, index_0)
                Else
                    index_0 = 0
                    index_1 = 81
                    比較 = 機種コード(0, 機種選択)
                    Call 航空機整備比較調査(航空機データ起点インデックス, index_1, 比較, index_0)
                    航空機整備航空機名ComboBox.ResetText()
                End If

            Case 2

                index_0 = 0
                index_1 = 48
                Call 航空機整備全調査(航空機データ起点インデックス, index_1, index_0)
                航空機整備航空機名ComboBox.ResetText()

            Case 3

                index_0 = 0
                index_1 = 48
                比較 = 機種コード(軍選択, 機種選択)
                Call 航空機整備比較調査(航空機データ起点インデックス, index_1, 比較, index_0)
                航空機整備航空機名ComboBox.ResetText()

            Case 4

                index_0 = 48
                index_1 = 81
                ' Records 48 onward are scanned from address 4367, the same threshold 航空機整備軍表示
                ' uses to choose the army label.
                Call 航空機整備全調査(4367, index_1, index_0)
                航空機整備航空機名ComboBox.ResetText()

            Case 5

                index_0 = 48
                index_1 = 81
                比較 = 機種コード(軍選択, 機種選択)
                Call 航空機整備比較調査(4367, index_1, 比較, index_0)
                航空機整備航空機名ComboBox.ResetText()

        End Select

    End Sub

    ''' <summary>
    ''' Adds every record from index_1 up to 調査数 − 1 to the name combo. It copies each record's
    ''' three 航空機名インデックス columns into 航空機名インデックスバッファ at the same position seki as the combo item,
    ''' which lets the name combo handler map a selection back to a record. Each call starts seki at
    ''' 0 and overwrites the buffer from the front; entries past the new count keep their older
    ''' values.
    ''' </summary>
    Private Sub 航空機整備全調査(ByVal x_index As Integer, ByVal 調査数 As Integer, ByVal index_1 As Integer)

        Dim seki As Object
        Dim xx As Integer

        seki = 0
        For xx = index_1 To 調査数 - 1
            航空機整備航空機名ComboBox.Items.Add(航空機名(index_1))
            航空機名インデックスバッファ(0, seki) = 航空機名インデックス(0, index_1)
            航空機名インデックスバッファ(1, seki) = 航空機名インデックス(1, index_1)
            航空機名インデックスバッファ(2, seki) = 航空機名インデックス(2, index_1)
            seki += +1
            x_index = x_index + 90
            index_1 = index_1 + 1
        Next

    End Sub

    ''' <summary>
    ''' Lists records the same way as 航空機整備全調査, but keeps a record only when the value SaveData
    ''' returns at x_index equals 比較. Records are taken to be 90 apart, so record r is read at the
    ''' starting x_index + 90 × (r − index_1). For example, when the scan starts at record 48 with
    ''' x_index 4367, record 50 is tested at 4547.
    ''' </summary>
    Private Sub 航空機整備比較調査(ByVal x_index As Integer, ByVal 調査数 As Integer, _
        ByVal 比較 As Integer, ByVal index_1 As Integer)

        Dim index As Integer
        Dim xx As Integer
        Dim seki As Object

        seki = 0
        For xx = index_1 To 調査数 - 1
            index = SaveData(x_index)
            If index = 比較 Then
                航空機整備航空機名ComboBox.Items.Add(航空機名(index_1))
                航空機名インデックスバッファ(0, seki) = 航空機名インデックス(0, index_1)
                航空機名インデックスバッファ(1, seki) = 航空機名インデックス(1, index_1)
                航空機名インデックスバッファ(2, seki) = 航空機名インデックス(2, index_1)
                seki += +1
            End If
            x_index = x_index + 90
            index_1 = index_1 + 1
        Next xx

    End Sub

    ''' <summary>
    ''' Reads the 16 maintenance lines of the base at 根拠地インデックス into 航空機整備ライン. It must run before
    ''' 航空機整備稼動航空機表示, which copies from that array. Lines start 46 bytes into the base and are 15
    ''' bytes each: a one-byte aircraft number, one two-byte value for row 1, and six two-byte
    ''' counts for rows 2 to 7.
    ''' </summary>
    Private Sub 整備航空機データセット()

        Dim 航空機名 As Integer
        Dim 機数 As Integer
        Dim xx As Integer
        Dim zz As Integer
        Dim address As Integer

        Dim index As Integer = 0

        航空機整備画面クリア()
        航空機整備メッセージTextBox.Text = ""

        index = 根拠地インデックス + 46
        For zz = 0 To 15

            航空機名 = SaveData(index)
            航空機整備ライン(0, zz) = 航空機名
            ' An aircraft number of 255 marks an empty line. Its other fields are not read; they
            ' are zeroed instead, along with its 要整備機数 entry.
            If 航空機名 <> 255 Then
                address = index + 1
                航空機整備ライン(1, zz) = 数値２バイトリード(address)
                address = address + 2
                For xx = 0 To 5
                    機数 = 数値２バイトリード(address)
                    航空機整備ライン(xx + 2, zz) = 機数
                    address = address + 2
                Next
            Else
                航空機整備ライン(1, zz) = 0
                For xx = 0 To 5
                    航空機整備ライン(xx + 2, zz) = 0
                Next
                要整備機数(zz) = 0
            End If
            index = index + 15
        Next zz

    End Sub


    ''' <summary>
    ''' Toggles the army filter. Switching it on does not rebuild the aircraft list; the user must
    ''' first pick an army, and also a type if the type filter is on. When both filters end up off,
    ''' the full type list and every record (mode 0) are loaded.
    ''' </summary>
    Private Sub 航空機整備軍CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備軍CheckBox.CheckedChanged

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備軍CheckBox.Checked = True Then
            航空機整備軍フィルターチェック = 1
            航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            航空機整備機種ComboBox.Items.Clear()
            航空機整備航空機名ComboBox.ResetText()
            ' With the type filter also on, the type list stays empty until an army is chosen,
            ' because the valid types depend on the army.
            If 航空機整備機種フィルターチェック = 1 Then
                航空機整備航空機名ComboBox.Items.Clear()
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
            Else
                Call 航空機整備機種セット2(0)
                航空機整備航空機名ComboBox.Items.Clear()
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
            End If
        Else
            航空機整備軍フィルターチェック = 0
            航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.Simple
            ' Turning the army filter off while the type filter stays on falls back to the full
            ' row-0 type list. The names wait until a type is picked.
            If 航空機整備機種フィルターチェック = 1 Then
                Call 航空機整備機種セット2(0)
                航空機整備航空機名ComboBox.Items.Clear()
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
                航空機整備航空機名ComboBox.ResetText()
            Else
                Call 航空機整備機種セット2(0)
                Call 航空機整備航空機名データセット(0, 0, 0)
                航空機整備軍ComboBox.ResetText()
                航空機整備機種ComboBox.ResetText()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Toggles the type filter. If the army filter is on and an army is already selected, the type
    ''' list is reloaded from row 1 or row 2 for that army; with no army selected, nothing is
    ''' loaded. Turning the filter on while the army filter is off only clears the name list, which
    ''' is filled once a type is chosen.
    ''' </summary>
    Private Sub 航空機整備機種CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備機種CheckBox.CheckedChanged

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備機種CheckBox.Checked = True Then
            航空機整備機種フィルターチェック = 1
            航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            If 航空機整備軍フィルターチェック = 1 Then
                If 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機整備航空機名ComboBox.Items.Clear()
                        航空機整備機種ComboBox.Items.Clear()
                        Call 航空機整備機種セット2(1)
                        航空機整備軍ComboBox.ResetText()
                        航空機整備機種ComboBox.ResetText()
                        航空機整備航空機名ComboBox.ResetText()
                    Else
                        航空機整備航空機名ComboBox.Items.Clear()
                        航空機整備機種ComboBox.Items.Clear()
                        Call 航空機整備機種セット2(2)
                        航空機整備軍ComboBox.ResetText()
                        航空機整備機種ComboBox.ResetText()
                        航空機整備航空機名ComboBox.ResetText()
                    End If
                End If
            Else
                航空機整備航空機名ComboBox.Items.Clear()
                航空機整備機種ComboBox.ResetText()
                航空機整備航空機名ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
            End If
        Else
            航空機整備機種フィルターチェック = 0
            航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.Simple
            航空機整備機種ComboBox.ResetText()
            If 航空機整備軍フィルターチェック = 1 Then
                航空機整備航空機名ComboBox.Items.Clear()
                航空機整備機種ComboBox.Items.Clear()
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
                航空機整備航空機名ComboBox.ResetText()
            Else
                Call 航空機整備機種セット2(0)
                Call 航空機整備航空機名データセット(0, 0, 0)
                航空機整備軍ComboBox.ResetText()
                航空機整備機種ComboBox.ResetText()
                航空機整備航空機名ComboBox.ResetText()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reacts only when the army combo is selectable (not Simple) and the army filter is on. Army
    ''' index 0 pairs with type row 1 and records 0–47; any other index pairs with row 2 and records
    ''' 48–80. Without the type filter, all records of that army are listed at once. With it, only
    ''' the type list is loaded and the names are cleared until a type is chosen.
    ''' </summary>
    Private Sub 航空機整備軍ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備軍ComboBox.SelectedIndexChanged

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備軍ComboBox.DropDownStyle <> ComboBoxStyle.Simple And _
            航空機整備軍フィルターチェック <> 0 Then
            If 航空機整備機種フィルターチェック = 0 Then
                If 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        Call 航空機整備機種セット2(1)
                        Call 航空機整備航空機名データセット(2, 1, 0)
                    Else
                        Call 航空機整備機種セット2(2)
                        Call 航空機整備航空機名データセット(4, 2, 0)
                    End If
                End If
            ElseIf 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                    Call 航空機整備機種セット2(1)
                    航空機整備航空機名ComboBox.Items.Clear()
                    航空機整備航空機名ComboBox.ResetText()
                Else
                    Call 航空機整備機種セット2(2)
                    航空機整備航空機名ComboBox.Items.Clear()
                    航空機整備航空機名ComboBox.ResetText()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Lists the aircraft of the chosen type. With both filters on, the combo index is a column of
    ''' row 1 or row 2 (modes 3 and 5); with only the type filter on, it is a column of row 0 (mode
    ''' 1). The index is also stored in 航空機性能変更機種入力値.
    ''' </summary>
    Private Sub 航空機整備機種ComboBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備機種ComboBox.SelectedIndexChanged

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備機種ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            If 航空機整備軍フィルターチェック = 1 And 航空機整備機種フィルターチェック = 1 Then
                If 航空機整備軍ComboBox.SelectedIndex <> -1 And 航空機整備機種ComboBox.SelectedIndex <> -1 Then
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機性能変更機種入力値 = 航空機整備機種ComboBox.SelectedIndex
                        Call 航空機整備航空機名データセット(3, 1, 航空機性能変更機種入力値)
                    Else
                        航空機性能変更機種入力値 = 航空機整備機種ComboBox.SelectedIndex
                        Call 航空機整備航空機名データセット(5, 2, 航空機性能変更機種入力値)
                    End If
                End If
            ElseIf 航空機整備軍フィルターチェック = 0 And 航空機整備機種フィルターチェック = 1 And _
                航空機整備機種ComboBox.SelectedIndex <> -1 Then
                航空機性能変更機種入力値 = 航空機整備機種ComboBox.SelectedIndex
                Call 航空機整備航空機名データセット(1, 0, 航空機性能変更機種入力値)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Because 航空機名インデックスバッファ is filled in combo order, the selected position picks the record
    ''' directly. Its column 0 becomes 航空機名動的インデックス, shown in hex. The type display must run after
    ''' that field is set, because it reads SaveData at that address.
    ''' </summary>
    Private Sub 航空機整備航空機名ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名ComboBox.SelectedIndexChanged

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備航空機名ComboBox.SelectedIndex <> -1 Then
            Dim index As Integer = 航空機整備航空機名ComboBox.SelectedIndex
            航空機整備インデックスTextBox.Text = index
            航空機名動的インデックス = 航空機名インデックスバッファ(0, index)
            航空機整備アドレスTextBox.Text = Hex(航空機名動的インデックス)
            Call 航空機整備機種表示()
            Call 航空機整備軍表示()
        End If

    End Sub
    ''' <summary>
    ''' Selecting a base first calls 選択カーソルの位置初期化, then takes the base address from 根拠地バッファ and
    ''' loads the 16 lines before displaying them. The order matters, because the display copies
    ''' what 整備航空機データセット wrote. The aircraft-name combo is then switched to DropDown style.
    ''' </summary>
    Private Sub 航空機整備根拠地名ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備根拠地名ComboBox.SelectedIndexChanged

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            Call 選択カーソルの位置初期化()
            根拠地セレクト_インデックス = 航空機整備根拠地名ComboBox.SelectedIndex
            航空機整備インデックスTextBox.Text = 根拠地セレクト_インデックス
            根拠地インデックス = 根拠地バッファ(0, 根拠地セレクト_インデックス)
            航空機整備アドレスTextBox.Text = Hex(根拠地インデックス)
            Call 整備航空機データセット()
            Call 航空機整備稼動航空機表示()
            航空機整備航空機名ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            航空機整備メッセージTextBox.Text = ""
            Call まず根拠地を選んでね4_1(1)
        Else
            Call まず根拠地を選んでね4_1(0)
        End If

    End Sub

    ''' <summary>
    ''' Writes 海軍機 for addresses below 4367 and 陸軍機 otherwise. 4367 is the address at which modes 4
    ''' and 5 of 航空機整備航空機名データセット start scanning record 48, so this split matches the army index used
    ''' there. Text is written only while the combo is in Simple style, so an active filter
    ''' selection is not overwritten.
    ''' </summary>
    Private Sub 航空機整備軍表示()

        Dim 軍 As String = ""
        If 航空機名動的インデックス < 4367 Then
            軍 = "海軍機"
        Else
            軍 = "陸軍機"
        End If
        If 航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.Simple Then
            航空機整備軍ComboBox.Text = 軍
        End If

    End Sub

    ''' <summary>
    ''' Reverses 機種コード: it reads the type code at 航空機名動的インデックス and names it. Code 99 is shared, so
    ''' address 3647 is named 対潜哨戒機 and every other 99 is named 陸上偵察機, matching the split in
    ''' 航空機整備航空機名データセット. An unlisted code leaves an empty string. Text is set only in Simple style.
    ''' </summary>
    Private Sub 航空機整備機種表示()

        Dim index As Integer
        Dim 機種識別 As String = ""

        index = SaveData(航空機名動的インデックス)
        Select Case index
            Case 1
                機種識別 = "陸上戦闘機"
            Case 17
                機種識別 = "重戦闘機"
            Case 33
                機種識別 = "艦上戦闘機"
            Case 51
                機種識別 = "軽爆撃機"
            Case 67
                機種識別 = "重爆撃機"
            Case 83
                機種識別 = "艦上爆撃機"
            Case 99
                If 航空機名動的インデックス = 3647 Then
                    機種識別 = "対潜哨戒機"
                Else
                    機種識別 = "陸上偵察機"
                End If
            Case 115
                機種識別 = "艦上偵察機"
            Case 131
                機種識別 = "水上偵察機"
            Case 147
                機種識別 = "水上偵察機(潜水艦搭載)"
            Case 163
                機種識別 = "飛行艇"
            Case 179
                機種識別 = "陸上輸送機"
            Case 195
                機種識別 = "艦上攻撃機"
        End Select
        If 航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.Simple Then
            航空機整備機種ComboBox.Text = 機種識別
        End If

    End Sub

    ''' <summary>
    ''' Copies 航空機整備ライン into 航空機整備バッファライン and adds three columns: 8 holds the line's original
    ''' number, 9 the sum of the six counts (also kept in 要整備機数), and 10 starts at 0. In rows 0–2 of
    ''' 選択TextBoxラインカラーbox, colour code 2 marks an occupied line and 1 an empty one. The click
    ''' handlers pass these codes back when restoring a cell.
    ''' </summary>
    Private Sub 航空機整備稼動航空機表示()

        Dim stotal As Integer = 0
        Dim semp As Integer = 0
        Dim name As String
        Dim sign As Integer
        Dim xx As Integer
        Dim zz As Integer

        For xx = 0 To 15

            航空機整備バッファライン(0, xx) = 航空機整備ライン(0, xx)
            If 航空機整備バッファライン(0, xx) <> 255 Then
                整備ライン航空機名(xx) = 航空機名(航空機整備ライン(0, xx))
            Else
                整備ライン航空機名(xx) = ""
            End If

            航空機整備バッファライン(1, xx) = 航空機整備ライン(1, xx)

            If 航空機整備バッファライン(0, xx) <> 255 Then
                選択TextBoxラインカラーbox(1, xx) = 2
            Else
                選択TextBoxラインカラーbox(1, xx) = 1
            End If


            ' Example: counts 3, 0, 2, 0, 0, 1 give 6 in column 9 and in 要整備機数.
            stotal = 0
            For zz = 0 To 5
                航空機整備バッファライン(zz + 2, xx) = 航空機整備ライン(zz + 2, xx)
                semp = 航空機整備ライン(zz + 2, xx)
                stotal = stotal + semp
            Next
            航空機整備バッファライン(8, xx) = xx
            要整備機数(xx) = stotal
            航空機整備バッファライン(9, xx) = 要整備機数(xx)

            If 航空機整備バッファライン(0, xx) <> 255 Then
                選択TextBoxラインカラーbox(2, xx) = 2
            Else
                選択TextBoxラインカラーbox(2, xx) = 1
            End If
            航空機整備バッファライン(10, xx) = 0

        Next xx

        For xx = 0 To 15
            zz = 航空機整備バッファライン(0, xx)
            If zz <> 255 Then
                選択TextBoxラインカラーbox(0, xx) = 2
            Else
                選択TextBoxラインカラーbox(0, xx) = 1
            End If
        Next xx

        ' Each line is then drawn by 航空機整備ライン初期化, with sign 1 for an empty line and 0 for an
        ' occupied one.
        For xx = 0 To 15
            If 航空機整備バッファライン(0, xx) = 255 Then
                sign = 1
            Else
                sign = 0
            End If
            name = 整備ライン航空機名(xx)
            Call 航空機整備ライン初期化(xx, sign, name)
        Next xx 'line

    End Sub

    ''' <summary>
    ''' Shows the six counts of the line under the cursor; CursorY must be 0 to 15.
    ''' </summary>
    Private Sub 航空機各整備ライン数値表示()

        航空機整備ライン整備0TextBox.Text = 航空機整備バッファライン(2, CursorY)
        航空機整備ライン整備1TextBox.Text = 航空機整備バッファライン(3, CursorY)
        航空機整備ライン整備2TextBox.Text = 航空機整備バッファライン(4, CursorY)
        航空機整備ライン整備3TextBox.Text = 航空機整備バッファライン(5, CursorY)
        航空機整備ライン整備4TextBox.Text = 航空機整備バッファライン(6, CursorY)
        航空機整備ライン整備5TextBox.Text = 航空機整備バッファライン(7, CursorY)


    End Sub
    Private Sub 航空機整備ライン初期化(ByVal line As Integer, ByVal sign As Integer, ByVal name As String)

        Select Case sign
            Case 0
                Page1ControlName = "航空機整備航空機名" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = name
                Page1ControlName = "航空機整備航空機名" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = Color.White

                Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = 航空機整備バッファライン(1, line)
                Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = Color.White

                Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = 航空機整備バッファライン(9, line)
                Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = Color.White

            Case 1
                Page1ControlName = "航空機整備航空機名" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = ""
                Page1ControlName = "航空機整備航空機名" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = フォームバックカラー
                Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = ""
                Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = フォームバックカラー
                Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = ""
                Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = フォームバックカラー
        End Select

    End Sub
    ''' <summary>
    ''' Sorts the 16 buffered lines ascending by aircraft number (column 0). All 11 columns move
    ''' together, so column 8 still records each line's original position, and empty lines, numbered
    ''' 255, sort after any lower number. For each position zz from 0 to 14, it compares every later
    ''' line (ichiji runs up to 15 as shanten shrinks by one per pass). It swaps whenever a smaller
    ''' number turns up, so after pass zz that position holds the smallest remaining number.
    ''' </summary>
    Private Sub 並べ替え()

        Dim index As UInteger
        Dim sign As Integer
        Dim shanten As Integer = 14
        Dim ichiji As Integer
        Dim zz As Integer = 0
        Dim xx As Integer
        Dim tmp As UInteger
        Dim bunkatu As Integer
        Dim buf(15) As Integer

        For xx = 0 To 14

            ichiji = zz + 1

            tmp = 航空機整備バッファライン(0, zz)  'リレーショナル
            For sign = 0 To shanten
                index = 航空機整備バッファライン(0, ichiji) 'リレーショナル
                ' After a swap, tmp takes the new value at zz, so later lines are compared against
                ' the current minimum.
                If tmp > index Then
                    tmp = index
                    For bunkatu = 0 To 10
                        buf(bunkatu) = 航空機整備バッファライン(bunkatu, zz)
                        航空機整備バッファライン(bunkatu, zz) = 航空機整備バッファライン(bunkatu, ichiji)
                        航空機整備バッファライン(bunkatu, ichiji) = buf(bunkatu)
                    Next
                End If
                ichiji = ichiji + 1
            Next sign
            zz = zz + 1
            shanten = shanten - 1

        Next xx

    End Sub

    Private Sub 航空機整備航空機名0TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名0TextBox.MouseClick

        Dim x As Integer = 0
        Dim y As Integer = 0

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If x <> CursorX Or y <> CursorY Then
                If 選択航空機ライン入力フラッグ Then
                    x = CursorX
                    y = CursorY
                    Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
                End If
            End If

            航空機整備航空機名0TextBox.BackColor = Color.GreenYellow
            CursorX = 0
            CursorY = 0
            選択航空機ライン入力フラッグ = 1

        Else : 航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    Private Sub 航空機整備航空機名1TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名1TextBox.MouseClick

        Dim x As Integer = 0
        Dim y As Integer = 1

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If x <> CursorX Or y <> CursorY Then
                If 選択航空機ライン入力フラッグ Then
                    x = CursorX
                    y = CursorY
                    Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
                End If
            End If

            航空機整備航空機名1TextBox.BackColor = Color.GreenYellow
            CursorX = 0
            CursorY = 1
            選択航空機ライン入力フラッグ = 1
        Else : 航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    Private Sub 航空機整備航空機名2TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名2TextBox.MouseClick

        Dim x As Integer = 0
        Dim y As Integer = 2

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If x <> CursorX Or y <> CursorY Then
                If 選択航空機ライン入力フラッグ Then
                    x = CursorX
                    y = CursorY
                    Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
                End If
            End If

            航空機整備航空機名2TextBox.BackColor = Color.GreenYellow
            CursorX = 0
            CursorY = 2
            選択航空機ライン入力フラッグ = 1
        Else : 航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    Private Sub 航空機整備航空機名3TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名3TextBox.MouseClick

        Dim x As Integer = 0
        Dim y As Integer = 3

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If x <> CursorX Or y <> CursorY Then
                If 選択航空機ライン入力フラッグ Then
                    x = CursorX
                    y = CursorY
                    Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
                End If
            End If

            航空機整備航空機名3TextBox.BackColor = Color.GreenYellow
            CursorX = 0
            CursorY = 3
            選択航空機ライン入力フラッグ = 1
        Else : 航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

End Class
