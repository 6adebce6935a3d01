' Lets the user edit a weather grid of 40 cells, 8 rows (行数 0-7) by 5 columns (列数 0-4), each shown
' as a label whose name ends in its row and column digits, plus two switch checkboxes. The change
' store 天候文字変更フラッグ格納庫 and the pending flag 天候選択表示数値変更フラッグ are set here and elsewhere. The OK
' button then calls 天候データ変更, which turns each marked label's text into a level from 天候レベル and
' writes it as a 2-byte value into SaveData. It also writes the two switch bytes. Cancel writes
' nothing and rebuilds the display and the flags. MouseEnter and MouseLeave handlers share the one
' field TextBoxバックカラー1 to highlight a control under the mouse and then restore its colour.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region "天候データ変更"

    ''' <summary>
    ''' Applies pending weather edits to SaveData. It must run before 天候文字変更フラッグ格納庫クリア, because the
    ''' change store is its only record of which cells were edited.
    ''' </summary>
    Private Sub 天候データ変更()
        Dim 書き込みデータ As Integer
        Dim データアドレス As Integer
        Dim 天候インデックス As Integer
        Dim 天候行数 As Integer
        Dim 天候列数 As Integer
        Dim 格納庫初期化 As Integer
        ' Each of the 40 slots is visited, but the cell to write is chosen by the value stored in
        ' the slot, not by the slot's position. The same cell value in two slots is written twice
        ' with the same data.
        For 格納庫初期化 = 0 To 39
            ' A zero slot is empty and is skipped.
            If 天候文字変更フラッグ格納庫(格納庫初期化) <> 0 Then
                ' Case n selects row (n - 1) Mod 8 and column (n - 1) \ 8. For example, 12 gives
                ' row 3 and column 1, the label 天候選択31. Values outside 1-40 match no case and
                ' write nothing. CByte raises OverflowException for a slot value outside 0-255.
                Select Case CByte(天候文字変更フラッグ格納庫(格納庫初期化))
                    ' Case 1 is label 00 at row 0, column 0, so the offset is 2 * (0 * 8 + 0) = 0.
                    ' The weather name becomes a row of 天候レベル and the column picks the entry in
                    ' that row, so the same name can store a different number in each column.
                    Case 1
                        天候インデックス = 天候データインデックス計算(天候選択00_Label.Text)
                        天候行数 = 0
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 2 is label 10: row 1, column 0, offset 2 * (0 + 1) = 2. Each row step
                    ' moves 2 bytes, because every cell is a 16-bit value.
                    Case 2
                        天候インデックス = 天候データインデックス計算(天候選択10_Label.Text)
                        天候行数 = 1
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 3, label 20, lands at offset 4.
                    Case 3
                        天候インデックス = 天候データインデックス計算(天候選択20_Label.Text)
                        天候行数 = 2
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 4, label 30, lands at offset 6.
                    Case 4
                        天候インデックス = 天候データインデックス計算(天候選択30_Label.Text)
                        天候行数 = 3
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 5
                        天候インデックス = 天候データインデックス計算(天候選択40_Label.Text)
                        天候行数 = 4
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 6
                        天候インデックス = 天候データインデックス計算(天候選択50_Label.Text)
                        天候行数 = 5
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 7
                        天候インデックス = 天候データインデックス計算(天候選択60_Label.Text)
                        天候行数 = 6
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 8 is label 70, the last row of column 0, at offset 2 * 7 = 14.
                    Case 8
                        天候インデックス = 天候データインデックス計算(天候選択70_Label.Text)
                        天候行数 = 7
                        天候列数 = 0
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 9 wraps to column 1: label 01, row 0, offset 2 * (1 * 8 + 0) = 16. It
                    ' follows case 8 directly in memory, because the layout is column by column.
                    ' It also reads column 1 of 天候レベル rather than column 0.
                    Case 9
                        天候インデックス = 天候データインデックス計算(天候選択01_Label.Text)
                        天候行数 = 0
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 10, label 11: 2 * (8 + 1) = 18.
                    Case 10
                        天候インデックス = 天候データインデックス計算(天候選択11_Label.Text)
                        天候行数 = 1
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 11
                        天候インデックス = 天候データインデックス計算(天候選択21_Label.Text)
                        天候行数 = 2
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 12
                        天候インデックス = 天候データインデックス計算(天候選択31_Label.Text)
                        天候行数 = 3
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 13
                        天候インデックス = 天候データインデックス計算(天候選択41_Label.Text)
                        天候行数 = 4
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 14
                        天候インデックス = 天候データインデックス計算(天候選択51_Label.Text)
                        天候行数 = 5
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 15
                        天候インデックス = 天候データインデックス計算(天候選択61_Label.Text)
                        天候行数 = 6
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 16, label 71, ends column 1 at offset 2 * (8 + 7) = 30.
                    Case 16
                        天候インデックス = 天候データインデックス計算(天候選択71_Label.Text)
                        天候行数 = 7
                        天候列数 = 1
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 17 starts column 2: label 02 at offset 2 * 16 = 32, using column 2 of
                    ' 天候レベル.
                    Case 17
                        天候インデックス = 天候データインデックス計算(天候選択02_Label.Text)
                        天候行数 = 0
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 18
                        天候インデックス = 天候データインデックス計算(天候選択12_Label.Text)
                        天候行数 = 1
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 19
                        天候インデックス = 天候データインデックス計算(天候選択22_Label.Text)
                        天候行数 = 2
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 20
                        天候インデックス = 天候データインデックス計算(天候選択32_Label.Text)
                        天候行数 = 3
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 21
                        天候インデックス = 天候データインデックス計算(天候選択42_Label.Text)
                        天候行数 = 4
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 22
                        天候インデックス = 天候データインデックス計算(天候選択52_Label.Text)
                        天候行数 = 5
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 23
                        天候インデックス = 天候データインデックス計算(天候選択62_Label.Text)
                        天候行数 = 6
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 24
                        天候インデックス = 天候データインデックス計算(天候選択72_Label.Text)
                        天候行数 = 7
                        天候列数 = 2
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 25 starts column 3: label 03 at offset 2 * 24 = 48.
                    Case 25
                        天候インデックス = 天候データインデックス計算(天候選択03_Label.Text)
                        天候行数 = 0
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 26
                        天候インデックス = 天候データインデックス計算(天候選択13_Label.Text)
                        天候行数 = 1
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 27
                        天候インデックス = 天候データインデックス計算(天候選択23_Label.Text)
                        天候行数 = 2
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 28
                        天候インデックス = 天候データインデックス計算(天候選択33_Label.Text)
                        天候行数 = 3
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 29
                        天候インデックス = 天候データインデックス計算(天候選択43_Label.Text)
                        天候行数 = 4
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 30
                        天候インデックス = 天候データインデックス計算(天候選択53_Label.Text)
                        天候行数 = 5
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 31
                        天候インデックス = 天候データインデックス計算(天候選択63_Label.Text)
                        天候行数 = 6
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 32
                        天候インデックス = 天候データインデックス計算(天候選択73_Label.Text)
                        天候行数 = 7
                        天候列数 = 3
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 33 starts column 4: label 04 at offset 2 * 32 = 64.
                    Case 33
                        天候インデックス = 天候データインデックス計算(天候選択04_Label.Text)
                        天候行数 = 0
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 34
                        天候インデックス = 天候データインデックス計算(天候選択14_Label.Text)
                        天候行数 = 1
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 35
                        天候インデックス = 天候データインデックス計算(天候選択24_Label.Text)
                        天候行数 = 2
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 36
                        天候インデックス = 天候データインデックス計算(天候選択34_Label.Text)
                        天候行数 = 3
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 37
                        天候インデックス = 天候データインデックス計算(天候選択44_Label.Text)
                        天候行数 = 4
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 38
                        天候インデックス = 天候データインデックス計算(天候選択54_Label.Text)
                        天候行数 = 5
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    Case 39
                        天候インデックス = 天候データインデックス計算(天候選択64_Label.Text)
                        天候行数 = 6
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                    ' Case 40, label 74, is the last cell: 2 * (4 * 8 + 7) = 78. The 40 cells
                    ' therefore occupy offsets 0 to 79 from 天候アドレス.
                    Case 40
                        天候インデックス = 天候データインデックス計算(天候選択74_Label.Text)
                        天候行数 = 7
                        天候列数 = 4
                        書き込みデータ = 天候レベル(天候インデックス, 天候列数)
                        データアドレス = 天候データアドレス計算(天候行数, 天候列数)
                        天候データ書き込み(データアドレス, 書き込みデータ)
                End Select
            End If
        Next
        ' The two switch bytes below are written on every call, whether or not any cell slot was
        ' set.
        Dim スイッチデータ As Byte
        ' Any nonzero switch value is stored as 1, so only 0 or 1 reaches SaveData.
        If 天候作動スイッチ = 0 Then
            スイッチデータ = 0
        Else
            スイッチデータ = 1
        End If
        ' The switch address adds the four area shifts to its own base. Cell addresses use 天候アドレス
        ' with no shift added in this method.
        Dim 書き込みアドレス As Integer = 天候作動スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        ' A switch is one byte, unlike the 2-byte cells, so it is assigned directly rather than
        ' through データ２バイトライト.
        SaveData(書き込みアドレス) = スイッチデータ
        If 天候表示スイッチ = 0 Then
            スイッチデータ = 0
        Else
            スイッチデータ = 1
        End If
        書き込みアドレス = 天候表示スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        ' The display switch gets the same four shifts added to its own base.
        SaveData(書き込みアドレス) = スイッチデータ
    End Sub

    ''' <summary>
    ''' The cell with label digits XY (X = 行数 0-7, Y = 列数 0-4) is read by 天候文字セット at 天候アドレス + 2 * (Y * 8 + X).
    ''' </summary>
    Private Function 天候データアドレス計算(ByVal 行数 As Integer, ByVal 列数 As Integer) As Integer
        ' Row 3, column 2 (label 32, case 20) gives 天候アドレス + 2 * (16 + 3) = 天候アドレス + 38.
        Return 天候アドレス + 2 * (列数 * 8 + 行数)
    End Function

    ''' <summary>
    ''' The row of 天候レベル for a name, the inverse of 天候文字データ変換作業.
    ''' </summary>
    Private Function 天候データインデックス計算(ByVal 天候名 As String) As Integer
        ' The position of a name in this list is its row in 天候レベル: 晴天 is 0 and しけ is 8. The match
        ' is an exact string comparison. A label text not in the list gives -1.
        Return Array.IndexOf(New String() {"晴天", "雨", "豪雨", "スコール", "霧", "雪", "吹雪", "台風", "しけ"}, 天候名)
    End Function

    ''' <summary>
    ''' Writes a cell as the little-endian 16-bit value that 天候文字リード reads.
    ''' </summary>
    Private Sub 天候データ書き込み(ByVal アドレス As Integer, ByVal データ As Integer)
        データ２バイトライト(アドレス, データ)
    End Sub

#End Region


#Region "天候ボタン"

    ''' <summary>
    ''' Commits the pending weather edits. After the write, the grid and switches are rebuilt from
    ''' the stored data and every change marker is reset.
    ''' </summary>
    Private Sub 天候選択ＯＫButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択ＯＫButton.Click

        ' With no pending change this handler does nothing at all, so the change store and the
        ' display stay as they are. The order inside matters. The write comes first, while the
        ' change store is still filled. 天候文字セット follows, so the labels show what was just written.
        ' The change store is cleared last.
        If 天候選択表示数値変更フラッグ = 1 Then
            '天候変更。
            天候データ変更()
            天候変更フラッグ_クリア()
            天候文字セット()
            天候スイッチ初期設定()
            天候選択表示数値変更フラッグ = 0
            天候文字変更フラッグ格納庫クリア()
        End If

    End Sub


    ''' <summary>
    ''' Discards the edits without touching SaveData. Redrawing with 天候文字セット and 天候スイッチ初期設定 puts the
    ''' labels and checkboxes back to the stored values. Resetting the flag and the store then keeps
    ''' a later OK from writing these discarded cells.
    ''' </summary>
    Private Sub 天候選択キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択キャンセルButton.Click

        '天候選択キャンセル。
        天候変更フラッグ_クリア()
        天候文字セット()
        天候スイッチ初期設定()
        天候選択表示数値変更フラッグ = 0
        天候文字変更フラッグ格納庫クリア()

    End Sub

#End Region

#Region "天候表示選択ボタン"

    ''' <summary>
    ''' Hover highlight for label 00. The colour is saved before it is overwritten. In the reverse
    ''' order, GreenYellow would be saved and MouseLeave would leave the label highlighted.
    ''' </summary>
    Private Sub 天候選択00_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択00_Label.MouseEnter
        ' TextBoxバックカラー1 is one field shared by every control. This works because only one control
        ' can be under the mouse at a time.
        TextBoxバックカラー1 = 天候選択00_Label.BackColor
        天候選択00_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Same highlight for label 10, the cell written under case 2.
    ''' </summary>
    Private Sub 天候選択10_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択10_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択10_Label.BackColor
        天候選択10_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択20_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択20_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択20_Label.BackColor
        天候選択20_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択30_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択30_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択30_Label.BackColor
        天候選択30_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択40_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択40_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択40_Label.BackColor
        天候選択40_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択50_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択50_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択50_Label.BackColor
        天候選択50_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択60_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択60_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択60_Label.BackColor
        天候選択60_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択70_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択70_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択70_Label.BackColor
        天候選択70_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Label 01 is the first cell of column 1 and matches case 9. The label XY corresponds to case
    ''' X + 8 * Y + 1.
    ''' </summary>
    Private Sub 天候選択01_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択01_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択01_Label.BackColor
        天候選択01_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択11_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択11_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択11_Label.BackColor
        天候選択11_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択21_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択21_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択21_Label.BackColor
        天候選択21_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択31_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択31_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択31_Label.BackColor
        天候選択31_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択41_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択41_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択41_Label.BackColor
        天候選択41_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択51_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択51_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択51_Label.BackColor
        天候選択51_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択61_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択61_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択61_Label.BackColor
        天候選択61_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択71_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択71_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択71_Label.BackColor
        天候選択71_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Label 02 matches case 17, the first cell of column 2.
    ''' </summary>
    Private Sub 天候選択02_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択02_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択02_Label.BackColor
        天候選択02_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択12_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択12_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択12_Label.BackColor
        天候選択12_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択22_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択22_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択22_Label.BackColor
        天候選択22_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択32_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択32_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択32_Label.BackColor
        天候選択32_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択42_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択42_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択42_Label.BackColor
        天候選択42_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択52_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択52_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択52_Label.BackColor
        天候選択52_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択62_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択62_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択62_Label.BackColor
        天候選択62_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択72_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択72_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択72_Label.BackColor
        天候選択72_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Label 03 matches case 25, the first cell of column 3.
    ''' </summary>
    Private Sub 天候選択03_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択03_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択03_Label.BackColor
        天候選択03_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択13_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択13_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択13_Label.BackColor
        天候選択13_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択23_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択23_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択23_Label.BackColor
        天候選択23_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択33_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択33_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択33_Label.BackColor
        天候選択33_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択43_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択43_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択43_Label.BackColor
        天候選択43_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択53_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択53_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択53_Label.BackColor
        天候選択53_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択63_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択63_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択63_Label.BackColor
        天候選択63_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択73_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択73_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択73_Label.BackColor
        天候選択73_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Label 04 matches case 33, the first cell of column 4.
    ''' </summary>
    Private Sub 天候選択04_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択04_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択04_Label.BackColor
        天候選択04_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択14_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択14_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択14_Label.BackColor
        天候選択14_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択24_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択24_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択24_Label.BackColor
        天候選択24_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択34_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択34_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択34_Label.BackColor
        天候選択34_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択44_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択44_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択44_Label.BackColor
        天候選択44_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択54_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択54_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択54_Label.BackColor
        天候選択54_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択64_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択64_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択64_Label.BackColor
        天候選択64_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Label 74 matches case 40, the last cell, at offset 78.
    ''' </summary>
    Private Sub 天候選択74_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択74_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択74_Label.BackColor
        天候選択74_Label.BackColor = Color.GreenYellow
    End Sub

#End Region

#Region "天候スイッチボタン"

    ''' <summary>
    ''' The checkboxes share the hover field with the labels. Clicking while hovering lets
    ''' 天候スイッチ変更表示 replace the saved colour.
    ''' </summary>
    Private Sub 天候作動スイッチCheckBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候作動スイッチCheckBox.MouseEnter
        TextBoxバックカラー1 = 天候作動スイッチCheckBox.BackColor
        天候作動スイッチCheckBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Same save-then-highlight pattern as the operation switch.
    ''' </summary>
    Private Sub 天候表示スイッチCheckBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候表示スイッチCheckBox.MouseEnter
        TextBoxバックカラー1 = 天候表示スイッチCheckBox.BackColor
        天候表示スイッチCheckBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' A click sets the switch variable that 天候データ変更 writes, and marks the change against its initial state as
    ''' 艦艇性能変更CheckBox1_CheckedChanged does for the same-class switch.
    ''' </summary>
    Private Sub 天候作動スイッチCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候作動スイッチCheckBox.CheckedChanged
        天候作動スイッチ = If(天候作動スイッチCheckBox.Checked, 1, 0)
        天候スイッチ変更表示(天候作動スイッチCheckBox, 天候作動スイッチ初期状態 <> 天候作動スイッチ)
    End Sub

    ''' <summary>
    ''' The display switch also picks the map image as 天候スイッチ初期設定 does.
    ''' </summary>
    Private Sub 天候表示スイッチCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候表示スイッチCheckBox.CheckedChanged
        天候表示スイッチ = If(天候表示スイッチCheckBox.Checked, 1, 0)
        天候スイッチ変更表示(天候表示スイッチCheckBox, 天候表示スイッチ初期状態 <> 天候表示スイッチ)
        ' There are four possible images: two for display off and two for display on, each split
        ' on whether 太平洋マップ is 0 or not.
        If 天候表示スイッチ = 0 Then
            ' Display off: the first image for 太平洋マップ = 0, the west-coast image for any other
            ' value.
            PictureBox1.BackgroundImage = If(太平洋マップ = 0, My.Resources.天候0_65per, My.Resources.天候_西海岸マップ_0_65per)
        Else
            ' Display on: the same split on 太平洋マップ, with the matching pair of images.
            PictureBox1.BackgroundImage = If(太平洋マップ = 0, My.Resources.天候65per2, My.Resources.天候_西海岸マップ_1_65per)
        End If
    End Sub

    ''' <summary>
    ''' Shared by both switch checkboxes. A change from the initial state sets 天候選択表示数値変更フラッグ, which
    ''' is what lets the OK button write the switch bytes.
    ''' </summary>
    Private Sub 天候スイッチ変更表示(ByVal スイッチ As CheckBox, ByVal 変更 As Boolean)
        ' Moving back to the initial state leaves the flag as it was, so other pending changes stay.
        If 変更 Then
            天候選択表示数値変更フラッグ = 1
            スイッチ.BackColor = Color.Red
            ' The box is normally still under the mouse when clicked. Updating the saved colour
            ' too means a later restore from TextBoxバックカラー1 shows red, not the colour saved on
            ' MouseEnter.
            TextBoxバックカラー1 = Color.Red
        Else
            スイッチ.BackColor = CType(フォームバックカラー, Color)
            ' The saved colour is reset here for the same reason, so a restore after leaving shows
            ' the plain form colour.
            TextBoxバックカラー1 = フォームバックカラー
        End If
    End Sub
#End Region

#Region "天候選択ボタン"

    ''' <summary>
    ''' Restores the colour saved by the matching MouseEnter. It relies on no other control having
    ''' entered and overwritten the shared field in between.
    ''' </summary>
    Private Sub 天候選択00_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択00_Label.MouseLeave
        天候選択00_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択10_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択10_Label.MouseLeave
        天候選択10_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択20_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択20_Label.MouseLeave
        天候選択20_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択30_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択30_Label.MouseLeave
        天候選択30_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択40_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択40_Label.MouseLeave
        天候選択40_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択50_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択50_Label.MouseLeave
        天候選択50_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択60_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択60_Label.MouseLeave
        天候選択60_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択70_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択70_Label.MouseLeave
        天候選択70_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Label 01 restores its pre-hover colour, the first cell of column 1.
    ''' </summary>
    Private Sub 天候選択01_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択01_Label.MouseLeave
        天候選択01_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択11_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択11_Label.MouseLeave
        天候選択11_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択21_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択21_Label.MouseLeave
        天候選択21_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択31_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択31_Label.MouseLeave
        天候選択31_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択41_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択41_Label.MouseLeave
        天候選択41_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択51_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択51_Label.MouseLeave
        天候選択51_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択61_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択61_Label.MouseLeave
        天候選択61_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択71_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択71_Label.MouseLeave
        天候選択71_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Label 02 restores its pre-hover colour, the first cell of column 2.
    ''' </summary>
    Private Sub 天候選択02_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択02_Label.MouseLeave
        天候選択02_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択12_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択12_Label.MouseLeave
        天候選択12_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択22_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択22_Label.MouseLeave
        天候選択22_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択32_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択32_Label.MouseLeave
        天候選択32_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択42_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択42_Label.MouseLeave
        天候選択42_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択52_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択52_Label.MouseLeave
        天候選択52_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Label 62 (case 23, offset 2 * (16 + 6) = 44) restores its colour the same way.
    ''' </summary>
    Private Sub 天候選択62_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択62_Label.MouseLeave
        天候選択62_Label.BackColor = TextBoxバックカラー1
    End Sub

#End Region


End Class
