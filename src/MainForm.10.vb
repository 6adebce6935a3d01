Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "根拠地他フォーム"
    '***********************************************************************************
    Private Sub ガソリンデータ変更()
        ' The fuel stock is written as four bytes at base offsets 330 to 333, taken from バイト分解
        ' with element count 1 and stored in the order バイト４ to バイト１. CInt raises an exception,
        ' before any byte is written, when the input cannot be converted or lies outside the
        ' Integer range. It rounds halves to even.
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 1
        バイト分解(バイト配列要素数, CInt(ガソリン入力値)) 'バイト配列作成

        ' 根拠地インデックス must already point at the selected base. These four bytes end right before the
        ' fighter skill value at 334.
        Index = 根拠地インデックス + 330
        SaveData(Index) = バイト４
        SaveData(Index + 1) = バイト３
        SaveData(Index + 2) = バイト２
        SaveData(Index + 3) = バイト１


    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 鉄データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 1
        バイト分解(バイト配列要素数, CInt(鉄入力値)) 'バイト配列作成

        ' Steel takes offsets 314 to 317 and aluminium takes 318 to 321, back to back. Offsets 322
        ' to 329 are not written by these methods.
        Index = 根拠地インデックス + 314
        SaveData(Index) = バイト４
        SaveData(Index + 1) = バイト３
        SaveData(Index + 2) = バイト２
        SaveData(Index + 3) = バイト１


    End Sub

    '***********************************************************************************


    '***********************************************************************************
    Private Sub アルミデータ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 1
        バイト分解(バイト配列要素数, CInt(アルミ入力値)) 'バイト配列作成

        ' Aluminium ends at 321, right after steel, so the two fields must keep their four-byte
        ' widths.
        Index = 根拠地インデックス + 318
        SaveData(Index) = バイト４
        SaveData(Index + 1) = バイト３
        SaveData(Index + 2) = バイト２
        SaveData(Index + 3) = バイト１


    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 戦闘機練度４データ変更()
        ' Skill values use element count 0 and write only バイト２ and バイト１, two bytes per value.
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(戦闘機練度４入力値)) 'バイト配列作成

        ' Fighter skills 1 to 4 sit at offsets 334, 336, 338 and 340. Level 4 ends at 341, next to
        ' bomber skill 1 at 342.
        Index = 根拠地インデックス + 340
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１

    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 戦闘機練度３データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(戦闘機練度３入力値)) 'バイト配列作成

        Index = 根拠地インデックス + 338
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１

    End Sub

    '******************************************************************************

    '***********************************************************************************
    Private Sub 戦闘機練度２データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(戦闘機練度２入力値)) 'バイト配列作成

        Index = 根拠地インデックス + 336
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１


    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 戦闘機練度１データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(戦闘機練度１入力値)) 'バイト配列作成

        Index = 根拠地インデックス + 334
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１

    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 爆撃機練度４データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(爆撃機練度４入力値)) 'バイト配列作成

        ' Bomber skills 1 to 4 sit at offsets 342, 344, 346 and 348, two bytes apart, so level 4
        ' covers 348 and 349.
        Index = 根拠地インデックス + 348
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１

    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 爆撃機練度３データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(爆撃機練度３入力値)) 'バイト配列作成

        Index = 根拠地インデックス + 346
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１


    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 爆撃機練度２データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス



        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(爆撃機練度２入力値)) 'バイト配列作成

        Index = 根拠地インデックス + 344
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１


    End Sub

    '***********************************************************************************

    '***********************************************************************************
    Private Sub 爆撃機練度１データ変更()
        Dim バイト配列要素数 As Integer '指定したバイト数
        Dim Index As Integer '間接アドレスのインデックス


        バイト配列要素数 = 0
        バイト分解(バイト配列要素数, CInt(爆撃機練度１入力値)) 'バイト配列作成

        ' Bomber skill 1 starts right after fighter skill 4, so both blocks share one run of
        ' two-byte values from 334 to 349.
        Index = 根拠地インデックス + 342
        SaveData(Index) = バイト２
        SaveData(Index + 1) = バイト１

    End Sub

    '***********************************************************************************
#End Region

#Region "天候選択ver0.01"
    ''' <summary>
    ''' Order matters. 天候座標セット fills the column positions that 天候文字セット reads through 天候文字位置修正, so it
    ''' must come first. Clearing the red marks and the flag store before reading drops any earlier
    ''' change marks on a reload.
    ''' </summary>
    Private Sub 天候選択ver001_Load()

        天候スイッチ初期設定()
        天候レベル作成()
        天候変更フラッグ_クリア()
        天候文字変更フラッグ格納庫クリア()
        '天候文字表示
        天候座標セット()
        天候文字セット()

    End Sub
    '=======================================================================================
    Private Sub 天候スイッチ初期設定()
        ' The switch addresses, like the weather data address, are a base address plus the four
        ' data area shifts. They depend on those shifts matching the loaded save.
        Dim sw_adr As Integer
        Dim 状態 As Byte
        'コントロールON/OFF
        天候作動スイッチCheckBox.Enabled = False
        天候表示スイッチCheckBox.Enabled = False
        'コントロール色
        天候作動スイッチCheckBox.BackColor = フォームバックカラー
        天候表示スイッチCheckBox.BackColor = フォームバックカラー
        'スイッチ
        sw_adr = 天候作動スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        天候選択アドレスTextBox2.Text = Hex(sw_adr)
        状態 = SaveData(sw_adr)
        ' Any nonzero byte counts as on. The variables and the checkbox hold only 0 or 1, whatever
        ' byte was stored.
        If 状態 = 0 Then
            天候作動スイッチ = 0
            天候作動スイッチ初期状態 = 0
            天候作動スイッチCheckBox.Checked = False
        Else
            天候作動スイッチ = 1
            天候作動スイッチ初期状態 = 1
            天候作動スイッチCheckBox.Checked = True
        End If

        sw_adr = 天候表示スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        天候選択アドレスTextBox3.Text = Hex(sw_adr)
        状態 = SaveData(sw_adr)
        ' The display switch picks between the off and on background images. 太平洋マップ 0 selects the
        ' Pacific map, and any other value selects the west coast map.
        If 状態 = 0 Then
            天候表示スイッチ = 0
            天候表示スイッチ初期状態 = 0
            天候表示スイッチCheckBox.Checked = False
            If 太平洋マップ = 0 Then
                PictureBox1.BackgroundImage = My.Resources.天候0_65per
            Else
                PictureBox1.BackgroundImage = My.Resources.天候_西海岸マップ_0_65per
            End If
        Else
            天候表示スイッチ = 1
            天候表示スイッチ初期状態 = 1
            天候表示スイッチCheckBox.Checked = True
            If 太平洋マップ = 0 Then
                PictureBox1.BackgroundImage = My.Resources.天候65per2
            Else
                PictureBox1.BackgroundImage = My.Resources.天候_西海岸マップ_1_65per
            End If

        End If

        'コントロールON/OFF
        天候作動スイッチCheckBox.Enabled = True
        天候表示スイッチCheckBox.Enabled = True

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候レベル作成()

        Dim 晴天的 As Integer = 天候晴天
        Dim 雨的 As Integer = 天候雨
        Dim 豪雨的 As Integer = 天候豪雨
        Dim スコール的 As Integer = 天候スコール
        Dim 霧的 As Integer = 天候霧
        Dim 雪的 As Integer = 天候雪
        Dim 吹雪的 As Integer = 天候吹雪
        Dim 台風的 As Integer = 天候台風
        Dim しけ的 As Integer = 天候しけ
        Dim i As Integer

        ' Each of the nine types gets five consecutive codes starting at its constant. If 天候雨 were
        ' B, row 1 would hold B to B+4. These codes map back to the same name in 天候文字データ変換作業 only
        ' while every type constant is at least 5 above the one before it.
        For i = 0 To 4
            天候レベル(0, i) = 晴天的
            晴天的 += 1
            天候レベル(1, i) = 雨的
            雨的 += 1
            天候レベル(2, i) = 豪雨的
            豪雨的 += 1
            天候レベル(3, i) = スコール的
            スコール的 += 1
            天候レベル(4, i) = 霧的
            霧的 += 1
            天候レベル(5, i) = 雪的
            雪的 += 1
            天候レベル(6, i) = 吹雪的
            吹雪的 += 1
            天候レベル(7, i) = 台風的
            台風的 += 1
            天候レベル(8, i) = しけ的
            しけ的 += 1
        Next i

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候変更フラッグ_クリア()

        天候選択00_Label.BackColor = Color.White
        天候選択10_Label.BackColor = Color.White
        天候選択20_Label.BackColor = Color.White
        天候選択30_Label.BackColor = Color.White
        天候選択40_Label.BackColor = Color.White
        天候選択50_Label.BackColor = Color.White
        天候選択60_Label.BackColor = Color.White
        天候選択70_Label.BackColor = Color.White

        天候選択01_Label.BackColor = Color.White
        天候選択11_Label.BackColor = Color.White
        天候選択21_Label.BackColor = Color.White
        天候選択31_Label.BackColor = Color.White
        天候選択41_Label.BackColor = Color.White
        天候選択51_Label.BackColor = Color.White
        天候選択61_Label.BackColor = Color.White
        天候選択71_Label.BackColor = Color.White

        天候選択02_Label.BackColor = Color.White
        天候選択12_Label.BackColor = Color.White
        天候選択22_Label.BackColor = Color.White
        天候選択32_Label.BackColor = Color.White
        天候選択42_Label.BackColor = Color.White
        天候選択52_Label.BackColor = Color.White
        天候選択62_Label.BackColor = Color.White
        天候選択72_Label.BackColor = Color.White

        天候選択03_Label.BackColor = Color.White
        天候選択13_Label.BackColor = Color.White
        天候選択23_Label.BackColor = Color.White
        天候選択33_Label.BackColor = Color.White
        天候選択43_Label.BackColor = Color.White
        天候選択53_Label.BackColor = Color.White
        天候選択63_Label.BackColor = Color.White
        天候選択73_Label.BackColor = Color.White

        天候選択04_Label.BackColor = Color.White
        天候選択14_Label.BackColor = Color.White
        天候選択24_Label.BackColor = Color.White
        天候選択34_Label.BackColor = Color.White
        天候選択44_Label.BackColor = Color.White
        天候選択54_Label.BackColor = Color.White
        天候選択64_Label.BackColor = Color.White
        天候選択74_Label.BackColor = Color.White

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候文字変更フラッグ格納庫クリア()

        ' A Byte counter covers 0 to 39, one entry per grid cell. 0 marks a cell as unchanged.
        Dim i As Byte

        For i = 0 To 39
            天候文字変更フラッグ格納庫(i) = 0
        Next i

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候座標セット()


        天候Ｘ座標格納庫(0) = 16
        天候Ｘ座標格納庫(1) = 95
        天候Ｘ座標格納庫(2) = 174
        天候Ｘ座標格納庫(3) = 253
        天候Ｘ座標格納庫(4) = 332
        天候Ｘ座標格納庫(5) = 411
        天候Ｘ座標格納庫(6) = 493
        天候Ｘ座標格納庫(7) = 572

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候文字セット()

        ' For each cell 天候文字リード must run before 天候文字位置修正, because the position depends on the 入力文字
        ' that the read sets.
        Dim 天候位置修正後 As Integer
        ' Cells are two bytes each, stored row by row with eight columns per row. Cell (column c,
        ' row r) sits at 天候アドレス + 2 * (r * 8 + c), so cell 01 is at +16, cell 74 is at +78, and
        ' the grid spans 80 bytes. Label names give the column first and the row second.
        Dim 天候アドレス_tmp As Integer


        天候アドレス = 天候データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        天候選択アドレスTextBox1.Text = Hex(天候アドレス)

        '====================
        天候アドレス_tmp = 天候アドレス
        '====================

        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(0, 入力文字)
        天候選択00_Label.Left = 天候位置修正後
        天候選択00_Label.Text = 入力文字
        天候データ00 = 天候データ

        ' -------------------------------------------- 1行目
        'フラッグ設定は、参照のみで行わず変更の時点でフラッグ設定
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(1, 入力文字)
        天候選択10_Label.Left = 天候位置修正後
        天候選択10_Label.Text = 入力文字
        天候データ10 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(2, 入力文字)
        天候選択20_Label.Left = 天候位置修正後
        天候選択20_Label.Text = 入力文字
        天候データ20 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(3, 入力文字)
        天候選択30_Label.Left = 天候位置修正後
        天候選択30_Label.Text = 入力文字
        天候データ30 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(4, 入力文字)
        天候選択40_Label.Left = 天候位置修正後
        天候選択40_Label.Text = 入力文字
        天候データ40 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(5, 入力文字)
        天候選択50_Label.Left = 天候位置修正後
        天候選択50_Label.Text = 入力文字
        天候データ50 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(6, 入力文字)
        天候選択60_Label.Left = 天候位置修正後
        天候選択60_Label.Text = 入力文字
        天候データ60 = 天候データ
        '-------------


        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(7, 入力文字)
        天候選択70_Label.Left = 天候位置修正後
        天候選択70_Label.Text = 入力文字
        天候データ70 = 天候データ
        '-------------


        ' -------------------------------------------- 2行目

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(0, 入力文字)
        天候選択01_Label.Left = 天候位置修正後
        天候選択01_Label.Text = 入力文字
        天候データ01 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(1, 入力文字)
        天候選択11_Label.Left = 天候位置修正後
        天候選択11_Label.Text = 入力文字
        天候データ11 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(2, 入力文字)
        天候選択21_Label.Left = 天候位置修正後
        天候選択21_Label.Text = 入力文字
        天候データ21 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(3, 入力文字)
        天候選択31_Label.Left = 天候位置修正後
        天候選択31_Label.Text = 入力文字
        天候データ31 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(4, 入力文字)
        天候選択41_Label.Left = 天候位置修正後
        天候選択41_Label.Text = 入力文字
        天候データ41 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(5, 入力文字)
        天候選択51_Label.Left = 天候位置修正後
        天候選択51_Label.Text = 入力文字
        天候データ51 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(6, 入力文字)
        天候選択61_Label.Left = 天候位置修正後
        天候選択61_Label.Text = 入力文字
        天候データ61 = 天候データ
        '-------------


        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(7, 入力文字)
        天候選択71_Label.Left = 天候位置修正後
        天候選択71_Label.Text = 入力文字
        天候データ71 = 天候データ
        '-------------


        ' -------------------------------------------- 3行目

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(0, 入力文字)
        天候選択02_Label.Left = 天候位置修正後
        天候選択02_Label.Text = 入力文字
        天候データ02 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(1, 入力文字)
        天候選択12_Label.Left = 天候位置修正後
        天候選択12_Label.Text = 入力文字
        天候データ12 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(2, 入力文字)
        天候選択22_Label.Left = 天候位置修正後
        天候選択22_Label.Text = 入力文字
        天候データ22 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(3, 入力文字)
        天候選択32_Label.Left = 天候位置修正後
        天候選択32_Label.Text = 入力文字
        天候データ32 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(4, 入力文字)
        天候選択42_Label.Left = 天候位置修正後
        天候選択42_Label.Text = 入力文字
        天候データ42 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(5, 入力文字)
        天候選択52_Label.Left = 天候位置修正後
        天候選択52_Label.Text = 入力文字
        天候データ52 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(6, 入力文字)
        天候選択62_Label.Left = 天候位置修正後
        天候選択62_Label.Text = 入力文字
        天候データ62 = 天候データ
        '-------------


        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(7, 入力文字)
        天候選択72_Label.Left = 天候位置修正後
        天候選択72_Label.Text = 入力文字
        天候データ72 = 天候データ
        '-------------


        ' ---------------------------------------------- 4行目

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(0, 入力文字)
        天候選択03_Label.Left = 天候位置修正後
        天候選択03_Label.Text = 入力文字
        天候データ03 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(1, 入力文字)
        天候選択13_Label.Left = 天候位置修正後
        天候選択13_Label.Text = 入力文字
        天候データ13 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(2, 入力文字)
        天候選択23_Label.Left = 天候位置修正後
        天候選択23_Label.Text = 入力文字
        天候データ23 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(3, 入力文字)
        天候選択33_Label.Left = 天候位置修正後
        天候選択33_Label.Text = 入力文字
        天候データ33 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(4, 入力文字)
        天候選択43_Label.Left = 天候位置修正後
        天候選択43_Label.Text = 入力文字
        天候データ43 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(5, 入力文字)
        天候選択53_Label.Left = 天候位置修正後
        天候選択53_Label.Text = 入力文字
        天候データ53 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(6, 入力文字)
        天候選択63_Label.Left = 天候位置修正後
        天候選択63_Label.Text = 入力文字
        天候データ63 = 天候データ
        '-------------


        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(7, 入力文字)
        天候選択73_Label.Left = 天候位置修正後
        天候選択73_Label.Text = 入力文字
        天候データ73 = 天候データ
        '-------------


        ' ---------------------------------------------- 5行目

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(0, 入力文字)
        天候選択04_Label.Left = 天候位置修正後
        天候選択04_Label.Text = 入力文字
        天候データ04 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(1, 入力文字)
        天候選択14_Label.Left = 天候位置修正後
        天候選択14_Label.Text = 入力文字
        天候データ14 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(2, 入力文字)
        天候選択24_Label.Left = 天候位置修正後
        天候選択24_Label.Text = 入力文字
        天候データ24 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(3, 入力文字)
        天候選択34_Label.Left = 天候位置修正後
        天候選択34_Label.Text = 入力文字
        天候データ34 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(4, 入力文字)
        天候選択44_Label.Left = 天候位置修正後
        天候選択44_Label.Text = 入力文字
        天候データ44 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(5, 入力文字)
        天候選択54_Label.Left = 天候位置修正後
        天候選択54_Label.Text = 入力文字
        天候データ54 = 天候データ
        '-------------

        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(6, 入力文字)
        天候選択64_Label.Left = 天候位置修正後
        天候選択64_Label.Text = 入力文字
        天候データ64 = 天候データ
        '-------------


        '-------------
        天候アドレス_tmp += 2
        '-------------
        天候文字リード(天候アドレス_tmp)
        天候位置修正後 = 天候文字位置修正(7, 入力文字)
        天候選択74_Label.Left = 天候位置修正後
        天候選択74_Label.Text = 入力文字
        天候データ74 = 天候データ
        '-------------
        天候アドレス_tmp += 2


    End Sub
    '-------------------------------------------------------------------------------------
    Private Function 天候文字位置修正(ByVal x座標 As Integer, ByVal 文字_data As String) As Integer

        Dim x位置修正 As Integer
        Dim 文字数 As Integer
        Dim xxx As Integer

        ' x座標 is a column from 0 to 7 and indexes 天候Ｘ座標格納庫, so 天候座標セット must have filled it first.
        xxx = 天候Ｘ座標格納庫(x座標)
        文字数 = 文字_data.Length

        ' The name is centred on its column by string length. For column 3 at 253, "スコール" gives
        ' 245 and "雨" gives 261. Every name from 天候文字データ変換作業 has length 1, 2 or 4. Any other
        ' length leaves x位置修正 at 0 and returns 0.
        Select Case 文字数
            Case 4
                x位置修正 = xxx - 8
            Case 2
                x位置修正 = xxx 'なし
            Case 1
                x位置修正 = xxx + 8
        End Select

        Return x位置修正

    End Function
    '-------------------------------------------------------------------------------------
    Private Sub 天候文字リード(ByVal tennkou_index As Integer)

        Dim 天候バイト１ As Byte

        Dim 天候バイト２ As Byte
        ' The cell is a little-endian 16-bit value. The byte at tennkou_index is the low byte, so
        ' bytes 05 and 01 give 1 * 256 + 5 = 261, and the range is 0 to 65535. The result goes
        ' into the shared 天候データ and, through the conversion, 入力文字, which callers read right after
        ' this call.
        Dim 天候データ_tmp As Integer

        天候バイト１ = SaveData(tennkou_index)
        天候バイト２ = SaveData(tennkou_index + 1)

        天候データ_tmp = 天候バイト２ * 256 + 天候バイト１
        天候データ = 天候データ_tmp

        天候文字データ変換作業(天候データ_tmp)

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候文字データ変換作業(ByVal tennkou_data As Integer)

        ' The tests run in ascending order, so this relies on each type constant being larger than
        ' the one before it. A value below 天候晴天 still reads as 晴天. Any value at or above 天候しけ
        ' reads as しけ, including values past its five levels.
        If tennkou_data < 天候雨 Then
            入力文字 = "晴天"
            Exit Sub
        End If
        If tennkou_data < 天候豪雨 Then
            入力文字 = "雨"
            Exit Sub
        End If
        If tennkou_data < 天候スコール Then
            入力文字 = "豪雨"
            Exit Sub
        End If
        If tennkou_data < 天候霧 Then
            入力文字 = "スコール"
            Exit Sub
        End If
        If tennkou_data < 天候雪 Then
            入力文字 = "霧"
            Exit Sub
        End If
        If tennkou_data < 天候吹雪 Then
            入力文字 = "雪"
            Exit Sub
        End If
        If tennkou_data < 天候台風 Then
            入力文字 = "吹雪"
            Exit Sub
        End If
        If tennkou_data < 天候しけ Then
            入力文字 = "台風"
            Exit Sub
        End If
        入力文字 = "しけ"

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択00_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択00_Label.Click
        ' The choice dialog opens modally with the cell's current name. Any result other than OK
        ' leaves the label, its colour and the flags unchanged.
        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択00_Label.Text

        ' The new name is taken from 入力文字, not from the dialog object. 天候データ00 keeps the value
        ' read from the save; the choice is held in the label text and marked by the red colour
        ' and the flags.
        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' The flag for a cell sits at index r * 8 + c and holds that index plus 1, so a marked
            ' cell is never 0. Cell 10 stores 2 at index 1, and cell 01 stores 9 at index 8.
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(0, 入力文字)
            天候選択00_Label.Left = x修正
            天候選択00_Label.Text = 入力文字
            天候選択00_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(0) = 1
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択10_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択10_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択10_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(1, 入力文字)
            天候選択10_Label.Left = x修正
            天候選択10_Label.Text = 入力文字
            天候選択10_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(1) = 2
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択20_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択20_Label.Click
        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択20_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(2, 入力文字)
            天候選択20_Label.Left = x修正
            天候選択20_Label.Text = 入力文字
            天候選択20_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(2) = 3
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択30_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択30_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択30_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(3, 入力文字)
            天候選択30_Label.Left = x修正
            天候選択30_Label.Text = 入力文字
            天候選択30_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(3) = 4
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択40_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択40_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択40_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(4, 入力文字)
            天候選択40_Label.Left = x修正
            天候選択40_Label.Text = 入力文字
            天候選択40_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(4) = 5
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択50_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択50_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択50_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(5, 入力文字)
            天候選択50_Label.Left = x修正
            天候選択50_Label.Text = 入力文字
            天候選択50_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(5) = 6
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択60_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択60_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択60_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(6, 入力文字)
            天候選択60_Label.Left = x修正
            天候選択60_Label.Text = 入力文字
            天候選択60_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(6) = 7
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択70_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択70_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択70_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(7, 入力文字)
            天候選択70_Label.Left = x修正
            天候選択70_Label.Text = 入力文字
            天候選択70_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(7) = 8
        End If
        選択フォーム.Dispose()

    End Sub
    '*************************************************************************************

    '-------------------------------------------------------------------------------------
    Private Sub 天候選択01_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択01_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択01_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(0, 入力文字)
            天候選択01_Label.Left = x修正
            天候選択01_Label.Text = 入力文字
            天候選択01_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(8) = 9
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択11_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択11_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択11_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(1, 入力文字)
            天候選択11_Label.Left = x修正
            天候選択11_Label.Text = 入力文字
            天候選択11_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(9) = 10
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    Private Sub 天候選択21_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択21_Label.Click

        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択21_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(2, 入力文字)
            天候選択21_Label.Left = x修正
            天候選択21_Label.Text = 入力文字
            天候選択21_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(10) = 11
        End If
        選択フォーム.Dispose()

    End Sub
    '-------------------------------------------------------------------------------------
    ''' <summary>
    ''' The other 29 cells work as the handlers above; the label name gives the column X and row Y, and the flag slot
    ''' Y * 8 + X holds slot + 1.
    ''' </summary>
    Private Sub 天候選択_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        天候選択31_Label.Click, 天候選択41_Label.Click, 天候選択51_Label.Click, 天候選択61_Label.Click, _
        天候選択71_Label.Click, 天候選択02_Label.Click, 天候選択12_Label.Click, 天候選択22_Label.Click, _
        天候選択32_Label.Click, 天候選択42_Label.Click, 天候選択52_Label.Click, 天候選択62_Label.Click, _
        天候選択72_Label.Click, 天候選択03_Label.Click, 天候選択13_Label.Click, 天候選択23_Label.Click, _
        天候選択33_Label.Click, 天候選択43_Label.Click, 天候選択53_Label.Click, 天候選択63_Label.Click, _
        天候選択73_Label.Click, 天候選択04_Label.Click, 天候選択14_Label.Click, 天候選択24_Label.Click, _
        天候選択34_Label.Click, 天候選択44_Label.Click, 天候選択54_Label.Click, 天候選択64_Label.Click, _
        天候選択74_Label.Click

        Dim 天候選択_Label As Label = CType(sender, Label)
        Dim x As Integer = CInt(天候選択_Label.Name.Substring(4, 1))
        Dim y As Integer = CInt(天候選択_Label.Name.Substring(5, 1))
        Dim 選択フォーム As New 天候選択フォームver003()
        選択フォーム.Opener = Me
        選択フォーム.FormNumber = 1
        選択フォーム.入力以前の文字 = 天候選択_Label.Text

        If 選択フォーム.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim x修正 As Integer
            x修正 = 天候文字位置修正(x, 入力文字)
            天候選択_Label.Left = x修正
            天候選択_Label.Text = 入力文字
            天候選択_Label.BackColor = Color.Red
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(y * 8 + x) = y * 8 + x + 1
        End If
        選択フォーム.Dispose()

    End Sub

#End Region


End Class
