' Builds the tables and SaveData offset map that the base-editing screen works from, and draws the
' search-line dial for the selected base. マップ_Load and 航空機名_Load fill fixed name tables and their
' per-entry rows. 各アドレスの設定 then walks the loaded SaveData buffer record by record, calling 索敵ライン数
' to count each record's search lines, because every active line adds 16 bytes and moves all later
' records. Running totals of those extra bytes (データ増加変動第1エリア to 第4エリア) shift the start of each
' later section, so the sections must be walked in the order shown. 根拠地索敵ライン表示 reuses 索敵ライン数 to
' paint twelve 30-degree wedges and recolor twelve matching labels, and 根拠地整備初期化 resets the screen
' before redrawing it.
Option Strict Off
Option Explicit On
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Fills two name tables, 132 Pacific-map bases (0 to 131) and 40 West-Coast bases (0 to 39),
	''' and sets rows 1 and 2 of their index tables. A name's position is the base number used as
	''' the second index everywhere else, so inserting a name shifts the flags and addresses of
	''' every later entry.
	''' </summary>
	Sub マップ_Load()
		
        根拠地名太平洋マップ(0) = "アキャブ"
        根拠地名太平洋マップ(1) = "アダック"
        根拠地名太平洋マップ(2) = "アッツ"
        根拠地名太平洋マップ(3) = "アッズ"
        根拠地名太平洋マップ(4) = "アンザン"
        根拠地名太平洋マップ(5) = "硫黄島"
        根拠地名太平洋マップ(6) = "イマン"
        根拠地名太平洋マップ(7) = "イルクーツク"
        根拠地名太平洋マップ(8) = "インパール"
        根拠地名太平洋マップ(9) = "ウェーク"
        根拠地名太平洋マップ(10) = "ウェワク"
        根拠地名太平洋マップ(11) = "ウランバートル"
        根拠地名太平洋マップ(12) = "ウラジオストーク"
        根拠地名太平洋マップ(13) = "ウルシー"
        根拠地名太平洋マップ(14) = "大阪"
        根拠地名太平洋マップ(15) = "沖縄"
        根拠地名太平洋マップ(16) = "ガダルカナル"
        根拠地名太平洋マップ(17) = "カビエン"
        根拠地名太平洋マップ(18) = "カルカッタ"
        根拠地名太平洋マップ(19) = "カントン"
        根拠地名太平洋マップ(20) = "キスカ"
        根拠地名太平洋マップ(21) = "グァム"
        根拠地名太平洋マップ(22) = "クェゼリン"
        根拠地名太平洋マップ(23) = "クーパン"
        根拠地名太平洋マップ(24) = "呉"
        根拠地名太平洋マップ(25) = "ケイリン"
        根拠地名太平洋マップ(26) = "ケンダリー"
        根拠地名太平洋マップ(27) = "コレヒドール"
        根拠地名太平洋マップ(28) = "コロンボ"
        根拠地名太平洋マップ(29) = "コンメイ"
        根拠地名太平洋マップ(30) = "サイゴン"
        根拠地名太平洋マップ(31) = "サイパン"
        根拠地名太平洋マップ(32) = "札幌"
        根拠地名太平洋マップ(33) = "サルミ"
        根拠地名太平洋マップ(34) = "サモア"
        根拠地名太平洋マップ(35) = "サンジャック"
        根拠地名太平洋マップ(36) = "ジャカルタ"
        根拠地名太平洋マップ(37) = "シャンハイ"
        根拠地名太平洋マップ(38) = "ジュウケイ"
        根拠地名太平洋マップ(39) = "ショウヨウ"
        根拠地名太平洋マップ(40) = "ジョンストン"
        根拠地名太平洋マップ(41) = "シンガポール"
        根拠地名太平洋マップ(42) = "シンキョウ"
        根拠地名太平洋マップ(43) = "シンゴウ"
        根拠地名太平洋マップ(44) = "シンゴラ"
        根拠地名太平洋マップ(45) = "スコボロジ"
        根拠地名太平洋マップ(46) = "スラバヤ"
        根拠地名太平洋マップ(47) = "セイト"
        根拠地名太平洋マップ(48) = "仙台"
        根拠地名太平洋マップ(49) = "ソウル"
        根拠地名太平洋マップ(50) = "ソロン"
        根拠地名太平洋マップ(51) = "ソンゴ"
        根拠地名太平洋マップ(52) = "タイペイ"
        根拠地名太平洋マップ(53) = "ダイレン"
        根拠地名太平洋マップ(54) = "タウイタウイ"
        根拠地名太平洋マップ(55) = "タウンスビル"
        根拠地名太平洋マップ(56) = "タカオ"
        根拠地名太平洋マップ(57) = "ダッチハーバー"
        根拠地名太平洋マップ(58) = "ダバオ"
        根拠地名太平洋マップ(59) = "タラワ"
        根拠地名太平洋マップ(60) = "チタ"
        根拠地名太平洋マップ(61) = "父島"
        根拠地名太平洋マップ(62) = "チチハル"
        根拠地名太平洋マップ(63) = "チッタゴン"
        根拠地名太平洋マップ(64) = "チャムス"
        根拠地名太平洋マップ(65) = "チラチャップ"
        根拠地名太平洋マップ(66) = "デリー"
        根拠地名太平洋マップ(67) = "トウアン"
        根拠地名太平洋マップ(68) = "東京"
        根拠地名太平洋マップ(69) = "トラック"
        根拠地名太平洋マップ(70) = "ナウル"
        根拠地名太平洋マップ(71) = "長崎"
        根拠地名太平洋マップ(72) = "名古屋"
        根拠地名太平洋マップ(73) = "ナンキン"
        根拠地名太平洋マップ(74) = "ナンネイ"
        根拠地名太平洋マップ(75) = "新潟"
        根拠地名太平洋マップ(76) = "ニコバル"
        根拠地名太平洋マップ(77) = "ニューカレドニア"
        根拠地名太平洋マップ(78) = "ネルチンスク"
        根拠地名太平洋マップ(79) = "ハイラル"
        根拠地名太平洋マップ(80) = "バギオ"
        根拠地名太平洋マップ(81) = "ハノイ"
        根拠地名太平洋マップ(82) = "ハバロフスク"
        根拠地名太平洋マップ(83) = "パラオ"
        根拠地名太平洋マップ(84) = "バリクパパン"
        根拠地名太平洋マップ(85) = "ハルピン"
        根拠地名太平洋マップ(86) = "パルミュラ"
        根拠地名太平洋マップ(87) = "パレンバン"
        根拠地名太平洋マップ(88) = "ハワイ"
        根拠地名太平洋マップ(89) = "ハンカオ"
        根拠地名太平洋マップ(90) = "バンコク"
        根拠地名太平洋マップ(91) = "バンジェルマシン"
        根拠地名太平洋マップ(92) = "ビアク"
        根拠地名太平洋マップ(93) = "ブイン"
        根拠地名太平洋マップ(94) = "フィジー"
        根拠地名太平洋マップ(95) = "フーコン"
        根拠地名太平洋マップ(96) = "プサン"
        根拠地名太平洋マップ(97) = "ブシュン"
        根拠地名太平洋マップ(98) = "ブナ"
        根拠地名太平洋マップ(99) = "ブルネイ"
        根拠地名太平洋マップ(100) = "ペキン"
        根拠地名太平洋マップ(101) = "ペトロパウロスク"
        根拠地名太平洋マップ(102) = "ペナン"
        根拠地名太平洋マップ(103) = "ぺリリュー"
        根拠地名太平洋マップ(104) = "ホウテン"
        根拠地名太平洋マップ(105) = "ボタンコウ"
        根拠地名太平洋マップ(106) = "ポートモレスビー"
        根拠地名太平洋マップ(107) = "ポートダーウィン"
        根拠地名太平洋マップ(108) = "ポナペ"
        根拠地名太平洋マップ(109) = "ホーランディア"
        根拠地名太平洋マップ(110) = "ホロムシロ"
        根拠地名太平洋マップ(111) = "ホンコン"
        根拠地名太平洋マップ(112) = "舞鶴"
        根拠地名太平洋マップ(113) = "前橋"
        根拠地名太平洋マップ(114) = "マーカス"
        根拠地名太平洋マップ(115) = "マダン"
        根拠地名太平洋マップ(116) = "マドラス"
        根拠地名太平洋マップ(117) = "マニラ"
        根拠地名太平洋マップ(118) = "マンダレー"
        根拠地名太平洋マップ(119) = "ミッドウェイ"
        根拠地名太平洋マップ(120) = "室蘭"
        根拠地名太平洋マップ(121) = "メダン"
        根拠地名太平洋マップ(122) = "メジュロ"
        根拠地名太平洋マップ(123) = "メナド"
        根拠地名太平洋マップ(124) = "八幡"
        根拠地名太平洋マップ(125) = "横須賀"
        根拠地名太平洋マップ(126) = "ラエ"
        根拠地名太平洋マップ(127) = "ラバウル"
        根拠地名太平洋マップ(128) = "ラングーン"
        根拠地名太平洋マップ(129) = "リンガ"
        根拠地名太平洋マップ(130) = "ルンガ"
        根拠地名太平洋マップ(131) = "レイテ"
		Dim ｉ As Integer
        ' Rows 1 and 2 are cleared for every Pacific entry before the nonzero values below are
        ' written, so an entry that is not listed keeps 0 in both rows. Rows 0 and 3 are left to
        ' 各アドレスの設定, which stores each record's start offset and next-record offset there.
        For ｉ = 0 To 131
            根拠地名太平洋マップインデックス(1, ｉ) = 0
            根拠地名太平洋マップインデックス(2, ｉ) = 0
        Next 
        根拠地名太平洋マップインデックス(1, 4) = 1
        根拠地名太平洋マップインデックス(1, 6) = 1
        根拠地名太平洋マップインデックス(1, 7) = 1
        根拠地名太平洋マップインデックス(1, 8) = 1
        根拠地名太平洋マップインデックス(1, 11) = 1
        根拠地名太平洋マップインデックス(2, 22) = 2
        根拠地名太平洋マップインデックス(2, 24) = 2
        根拠地名太平洋マップインデックス(1, 25) = 1
        根拠地名太平洋マップインデックス(1, 29) = 1
        根拠地名太平洋マップインデックス(1, 30) = 1
        根拠地名太平洋マップインデックス(1, 32) = 1
        根拠地名太平洋マップインデックス(1, 38) = 1
        根拠地名太平洋マップインデックス(1, 39) = 1
        根拠地名太平洋マップインデックス(2, 41) = 2
        根拠地名太平洋マップインデックス(1, 42) = 1
        根拠地名太平洋マップインデックス(1, 43) = 1
        根拠地名太平洋マップインデックス(1, 45) = 1
        根拠地名太平洋マップインデックス(1, 47) = 1
        根拠地名太平洋マップインデックス(1, 49) = 1
        根拠地名太平洋マップインデックス(1, 51) = 1
        根拠地名太平洋マップインデックス(1, 60) = 1
        根拠地名太平洋マップインデックス(1, 62) = 1
        根拠地名太平洋マップインデックス(1, 64) = 1
        根拠地名太平洋マップインデックス(1, 67) = 1
        根拠地名太平洋マップインデックス(2, 69) = 2
        根拠地名太平洋マップインデックス(2, 71) = 2
        根拠地名太平洋マップインデックス(2, 72) = 1
        根拠地名太平洋マップインデックス(1, 73) = 1
        根拠地名太平洋マップインデックス(1, 74) = 1
        根拠地名太平洋マップインデックス(1, 78) = 1
        根拠地名太平洋マップインデックス(1, 79) = 1
        根拠地名太平洋マップインデックス(1, 81) = 1
        根拠地名太平洋マップインデックス(1, 82) = 1
        根拠地名太平洋マップインデックス(1, 85) = 1
        根拠地名太平洋マップインデックス(1, 89) = 1
        根拠地名太平洋マップインデックス(1, 95) = 1
        根拠地名太平洋マップインデックス(1, 97) = 1
        根拠地名太平洋マップインデックス(1, 100) = 1
        根拠地名太平洋マップインデックス(1, 104) = 1
        根拠地名太平洋マップインデックス(1, 105) = 1
        根拠地名太平洋マップインデックス(2, 112) = 2
        根拠地名太平洋マップインデックス(1, 113) = 1
        根拠地名太平洋マップインデックス(2, 113) = 1
        根拠地名太平洋マップインデックス(1, 118) = 1
        根拠地名太平洋マップインデックス(2, 125) = 2

        根拠地名西海岸マップ(0) = "アダック"
        根拠地名西海岸マップ(1) = "アッツ"
        根拠地名西海岸マップ(2) = "アンカレッジ"
        根拠地名西海岸マップ(3) = "ウェーク"
        根拠地名西海岸マップ(4) = "エドモント"
        根拠地名西海岸マップ(5) = "オクデン"
        根拠地名西海岸マップ(6) = "キスカ"
        根拠地名西海岸マップ(7) = "クェゼリン"
        根拠地名西海岸マップ(8) = "グァテマラ"
        根拠地名西海岸マップ(9) = "コーハパスクリスティ"
        根拠地名西海岸マップ(10) = "サクラメント"
        根拠地名西海岸マップ(11) = "サモア"
        根拠地名西海岸マップ(12) = "サンアントニオ"
        根拠地名西海岸マップ(13) = "サンディエゴ"
        根拠地名西海岸マップ(14) = "サンフランシスコ"
        根拠地名西海岸マップ(15) = "シアトル"
        根拠地名西海岸マップ(16) = "ジョンストン"
        根拠地名西海岸マップ(17) = "タコマ"
        根拠地名西海岸マップ(18) = "タラワ"
        根拠地名西海岸マップ(19) = "ダッチハーバー"
        根拠地名西海岸マップ(20) = "ナウル"
        根拠地名西海岸マップ(21) = "ニューカレドニア"
        根拠地名西海岸マップ(22) = "ハワイ"
        根拠地名西海岸マップ(23) = "パナマ"
        根拠地名西海岸マップ(24) = "パルミュラ"
        根拠地名西海岸マップ(25) = "フィージー"
        根拠地名西海岸マップ(26) = "フェニックス"
        根拠地名西海岸マップ(27) = "ホイズ"
        根拠地名西海岸マップ(28) = "ポートランド"
        根拠地名西海岸マップ(29) = "ミッドウェイ"
        根拠地名西海岸マップ(30) = "メキシコシティ"
        根拠地名西海岸マップ(31) = "メジュロ"
        根拠地名西海岸マップ(32) = "ラスベガス"
        根拠地名西海岸マップ(33) = "ロスアンジェルス"
        根拠地名西海岸マップ(34) = "名古屋"
        根拠地名西海岸マップ(35) = "前橋"
        根拠地名西海岸マップ(36) = "呉"
        根拠地名西海岸マップ(37) = "横須賀"
        根拠地名西海岸マップ(38) = "舞鶴"
        根拠地名西海岸マップ(39) = "長崎"
        ' Applies the same clearing to the 40 West-Coast entries. Entry 23 is the only one that
        ' gets 3 in row 2, and entries 34 to 39 get row values here even though 各アドレスの設定 places
        ' their records separately.
        For ｉ = 0 To 39
            根拠地名西海岸マップインデックス(1, ｉ) = 0
            根拠地名西海岸マップインデックス(2, ｉ) = 0
        Next 
        根拠地名西海岸マップインデックス(1, 4) = 1
        根拠地名西海岸マップインデックス(1, 5) = 1
        根拠地名西海岸マップインデックス(2, 7) = 2
        根拠地名西海岸マップインデックス(1, 8) = 1
        根拠地名西海岸マップインデックス(1, 10) = 1
        根拠地名西海岸マップインデックス(1, 12) = 1
        根拠地名西海岸マップインデックス(1, 17) = 1
        根拠地名西海岸マップインデックス(2, 17) = 1
        根拠地名西海岸マップインデックス(2, 22) = 2
        根拠地名西海岸マップインデックス(2, 23) = 3
        根拠地名西海岸マップインデックス(1, 26) = 1
        根拠地名西海岸マップインデックス(1, 27) = 1
        根拠地名西海岸マップインデックス(1, 28) = 1
        根拠地名西海岸マップインデックス(1, 30) = 1
        根拠地名西海岸マップインデックス(1, 32) = 1
        根拠地名西海岸マップインデックス(2, 34) = 1
        根拠地名西海岸マップインデックス(1, 35) = 1
        根拠地名西海岸マップインデックス(2, 35) = 1
        根拠地名西海岸マップインデックス(2, 36) = 2
        根拠地名西海岸マップインデックス(2, 37) = 2
        根拠地名西海岸マップインデックス(2, 38) = 2
        根拠地名西海岸マップインデックス(2, 39) = 2
	End Sub
    ''' <summary>
    ''' Counts the search lines in one base or fleet record that starts at SaveData offset index.
    ''' The count (0 to 12) goes to 索敵ライン増加数回答, one 0/1 flag per slot goes to 根拠地索敵ライン, and a name
    ''' string goes to 索敵基地名回答. All three are shared fields that each call overwrites.
    ''' </summary>
    Sub 索敵ライン数(ByVal index As Integer, ByVal sign As Integer)
        Dim データリード1バイト As Byte
        Dim k As Integer
        Dim ｉ As Integer

        索敵ライン増加数回答 = 0
        索敵基地名回答 = ""


        ' A sign of 0 selects the base layout: the name comes from index+15 with argument 8, and
        ' the slot bytes start at index+360.
        If sign = 0 Then
            索敵基地名回答 = 文字列作成((index + 15), 8)
            k = (index + 360)
        Else
            索敵基地名回答 = 文字列作成((index + 57), 10)
            ' Any other sign selects the fleet layout: the name comes from index+57 with argument
            ' 10, and the slot bytes start at index+132.
            k = (index + 132)
        End If

        ' Twelve slot bytes, 10 apart, are checked. 255 marks an empty slot and any other value
        ' counts. For example, a base at 1000 is read at 1360, 1370 and so on up to 1470. If only
        ' 1360 and 1400 differ from 255, the count is 2 and flags 0 and 4 are 1.
        For ｉ = 0 To 11
            データリード1バイト = SaveData(k)
            If データリード1バイト <> 255 Then
                索敵ライン増加数回答 = 索敵ライン増加数回答 + 1
                根拠地索敵ライン(ｉ) = 1
            Else
                根拠地索敵ライン(ｉ) = 0
            End If
            k = k + 10
        Next ｉ
    End Sub
    ''' <summary>
    ''' Clicking the label redraws the dial immediately instead of waiting for a repaint.
    ''' </summary>
    Private Sub 根拠地索敵ラインLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 根拠地索敵ラインLabel.Click

        Call 根拠地索敵ライン表示()
	End Sub
    ''' <summary>
    ''' Paints the twelve-slot dial in three passes. The first clears every wedge and label to the
    ''' form background. The second fills the active slots and labels of the selected base in
    ''' green-yellow. The third outlines all twelve wedges last, so the lines stay on top of the
    ''' fills.
    ''' </summary>
    Private Sub 根拠地索敵ライン表示()
        Dim データリード1バイト As Byte
        Dim slot As Integer

        ' Drawing goes through CreateGraphics rather than a PaintEventArgs surface, so the same
        ' routine serves both the click handler and the Paint handler. What it draws lasts until
        ' the next repaint, which calls it again.
        Dim g As System.Drawing.Graphics = Me.根拠地索敵ラインPictureBox.CreateGraphics()

        Dim myPen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black, 1.0F)

        Dim myBrush As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(フォームバックカラー)

        ' All three passes use this same bounding square, so the fills, clears and outlines all
        ' fall on the same wedges.
        Dim x As Integer = 1
        Dim y As Integer = 1
        Dim width As Integer = 110
        Dim height As Integer = 110
        ' labelNumber names 根拠地索敵ラインLabel0 to Label11. Each must exist in TabPage1, or the BackColor
        ' assignment hits Nothing.
        Dim labelNumber As Integer = 0
        ' startAngle is handed to FillPie, and the sweep is always 30. GDI+
        ' measures clockwise from 3 o'clock, so 270 puts slot 0 at 12 o'clock. Slot i starts at
        ' (270 + 30i) mod 360, so slot 3 starts at 0 degrees.
        Dim startAngle As Integer = 270

        ' The clearing pass covers all twelve wedges before any fill, so slots that were active
        ' for a previously selected base do not stay green.
        For slot = 0 To 11
            g.FillPie(myBrush, x, y, width, height, startAngle, 30)
            Page1ControlName = "根拠地索敵ラインLabel" & labelNumber
            TabPage1.Controls(Page1ControlName).BackColor = フォームバックカラー
            labelNumber = labelNumber + 1
            startAngle = startAngle + 30
            If startAngle > 330 Then startAngle = 0
        Next slot

        ' This brush is created whether or not a base is selected, and it is disposed
        ' unconditionally at the end.
        Dim myBrush2 As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(System.Drawing.Color.GreenYellow)
        ' A SelectedIndex of -1 means no base is selected, and the dial then shows only the
        ' cleared wedges and outlines.
        If 根拠地ComboBox.SelectedIndex <> -1 Then
            startAngle = 270
            labelNumber = 0
            ' 根拠地インデックス is passed as the record's SaveData offset with sign 0. The call refills
            ' 根拠地索敵ライン, which the loop below reads.
            Call 索敵ライン数(根拠地インデックス, 0)

            For slot = 0 To 11
                データリード1バイト = 根拠地索敵ライン(slot)
                If データリード1バイト = 1 Then
                    g.FillPie(myBrush2, x, y, width, height, startAngle, 30)
                    Page1ControlName = "根拠地索敵ラインLabel" & labelNumber
                    TabPage1.Controls(Page1ControlName).BackColor = System.Drawing.Color.GreenYellow
                End If
                ' labelNumber and startAngle advance for every slot, active or not, so slot i
                ' always maps to label i and to the wedge starting at (270 + 30i) mod 360.
                labelNumber = labelNumber + 1
                startAngle = startAngle + 30
                If startAngle > 330 Then startAngle = 0
            Next slot
        End If
        ' The outline pass starts at 0 instead of 270. Because every boundary is a multiple of 30,
        ' the twelve outlines fall on the same lines as the fills.
        startAngle = 0
        For slot = 0 To 11
            g.DrawPie(myPen, x, y, width, height, startAngle, 30)
            startAngle = startAngle + 30
        Next slot
        ' The pen, the brushes and the Graphics object from CreateGraphics hold GDI resources, so
        ' they are released on every call. This matters because the Paint handler runs this
        ' routine on each repaint.
        myBrush2.Dispose()
        myBrush.Dispose()
        myPen.Dispose()
        g.Dispose()
    End Sub

    Private Sub 根拠地索敵ラインPictureBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 根拠地索敵ラインPictureBox.Paint
        Call 根拠地索敵ライン表示()
    End Sub
    ''' <summary>
    ''' Fills 81 aircraft names (0 to 80), then builds 航空機名インデックス for the same 81 entries. Row 0
    ''' holds the SaveData offset of the entry's 90-byte record, row 1 the first byte of that
    ''' record, and row 2 the entry's own number. SaveData and 航空機データ起点インデックス must already be set.
    ''' </summary>
    Private Sub 航空機名_Load()
        航空機名(0) = "96式艦戦"
        航空機名(1) = "零戦21型"
        航空機名(2) = "零戦32型"
        航空機名(3) = "零戦22型"
        航空機名(4) = "零戦52型"
        航空機名(5) = "零戦63型"
        航空機名(6) = "烈風"
        航空機名(7) = "烈風改"
        航空機名(8) = "紫電"
        航空機名(9) = "雷電21型"
        航空機名(10) = "紫電改"
        航空機名(11) = "雷電33型"
        航空機名(12) = "震電"
        航空機名(13) = "陣風"
        航空機名(14) = "秋水"
        航空機名(15) = "月光21型"
        航空機名(16) = "月光23型"
        航空機名(17) = "天雷"
        航空機名(18) = "電光"
        航空機名(19) = "99艦爆11型"
        航空機名(20) = "97艦攻"
        航空機名(21) = "99艦爆22型"
        航空機名(22) = "彗星11型"
        航空機名(23) = "天山"
        航空機名(24) = "流星改"
        航空機名(25) = "彗星33型"
        航空機名(26) = "彗星43型"
        航空機名(27) = "96式中攻23型"
        航空機名(28) = "1式陸攻11型"
        航空機名(29) = "深山"
        航空機名(30) = "1式陸攻22型"
        航空機名(31) = "銀河"
        航空機名(32) = "1式陸攻34型"
        航空機名(33) = "連山"
        航空機名(34) = "連山改"
        航空機名(35) = "泰山"
        航空機名(36) = "景雲改"
        航空機名(37) = "富嶽"
        航空機名(38) = "彩雲"
        航空機名(39) = "彩雲改"
        航空機名(40) = "東海"
        航空機名(41) = "零式三座水偵"
        航空機名(42) = "瑞雲"
        航空機名(43) = "零式小型水偵"
        航空機名(44) = "晴嵐"
        航空機名(45) = "97式飛行艇"
        航空機名(46) = "2式大艇"
        航空機名(47) = "零式輸送機"
        航空機名(48) = "97式戦"
        航空機名(49) = "隼"
        航空機名(50) = "鍾馗"
        航空機名(51) = "飛燕"
        航空機名(52) = "疾風"
        航空機名(53) = "飛燕2型"
        航空機名(54) = "5式戦"
        航空機名(55) = "5式戦2型"
        航空機名(56) = "ｷ64"
        航空機名(57) = "ｷ87"
        航空機名(58) = "ｷ94-2"
        航空機名(59) = "火龍"
        航空機名(60) = "屠龍"
        航空機名(61) = "ｷ96"
        航空機名(62) = "ｷ102丙"
        航空機名(63) = "ｷ108改"
        航空機名(64) = "ｷ83"
        航空機名(65) = "97式軽爆"
        航空機名(66) = "98式軽爆"
        航空機名(67) = "99式襲撃機"
        航空機名(68) = "99双軽"
        航空機名(69) = "ｷ66"
        航空機名(70) = "ｷ102乙"
        航空機名(71) = "ｷ93"
        航空機名(72) = "97式重爆"
        航空機名(73) = "呑龍"
        航空機名(74) = "飛龍"
        航空機名(75) = "ｷ74"
        航空機名(76) = "ｷ91"
        航空機名(77) = "百式司偵1型"
        航空機名(78) = "百式司偵2型"
        航空機名(79) = "百式司偵3型"
        航空機名(80) = "百式輸送機"
        Dim データリード1バイト As Byte
        Dim データブロック As Integer = 90
        Dim ｂ As Integer
        Dim k As Integer
        Dim x As Integer


        ' x is the entry count, 81, so b runs from 0 to 80 in step with the names. For example,
        ' entry 2's record starts at 航空機データ起点インデックス + 180.
        x = 80 + 1
        k = 航空機データ起点インデックス
        For ｂ = 0 To x - 1
            航空機名インデックス(0, ｂ) = k
            データリード1バイト = SaveData(k)
            航空機名インデックス(1, ｂ) = データリード1バイト
            航空機名インデックス(2, ｂ) = ｂ
            k = k + データブロック
        Next

    End Sub

    ''' <summary>
    ''' Clears the country list before refilling it, so a repeated call does not duplicate items.
    ''' The five names are added in array order, so a combo index equals the matching 支配国名 index.
    ''' </summary>
    Private Sub 支配国名セット()

        支配国名ComboBox.Items.Clear()
        支配国名ComboBox.DropDownStyle = ComboBoxStyle.Simple
        支配国名(0) = "日本"
        支配国名(1) = "米国"
        支配国名(2) = "英国"
        支配国名(3) = "ソ連"
        支配国名(4) = "支那"

        Dim i As Integer
        For i = 0 To 4
            支配国名ComboBox.Items.Add(支配国名(i))
        Next i

    End Sub
    ''' <summary>
    ''' Computes the SaveData offsets of the base and fleet records. Each record is a fixed block
    ''' plus 16 bytes per active search line, so offsets can only be found by walking the records in
    ''' order. The four growth totals are only added to here, so whatever they hold on entry carries
    ''' into every offset computed.
    ''' </summary>
    Private Sub 各アドレスの設定()
        Dim ｋ As Integer
        Dim ｉ As Integer

        ｋ = 根拠地起点インデックス
        ' When 太平洋マップ is 0, 132 Pacific bases are walked; otherwise 34 West-Coast bases (0 to 33)
        ' are walked. Row 0 gets each record's start and row 3 the next record's start. For
        ' example, a base at offset k with 3 active lines ends at k + 根拠地データブロック + 48, and the
        ' first total grows by 48.
        If 太平洋マップ = 0 Then
            For ｉ = 0 To 131
                索敵ライン数(ｋ, 0)
                根拠地名太平洋マップインデックス(0, ｉ) = ｋ
                ｋ = ｋ + 根拠地データブロック + (索敵ライン増加数回答 * 16)
                根拠地名太平洋マップインデックス(3, ｉ) = ｋ
                データ増加変動第1エリア = データ増加変動第1エリア + (索敵ライン増加数回答 * 16)
            Next ｉ
        Else
            For ｉ = 0 To 33
                索敵ライン数(ｋ, 0)
                根拠地名西海岸マップインデックス(0, ｉ) = ｋ
                ｋ = ｋ + 根拠地データブロック + (索敵ライン増加数回答 * 16)
                根拠地名西海岸マップインデックス(3, ｉ) = ｋ
                データ増加変動第1エリア = データ増加変動第1エリア + (索敵ライン増加数回答 * 16)
            Next ｉ
        End If

        ' Allied bases begin at a map-specific start offset, moved by all the base growth counted
        ' so far.
        If 太平洋マップ = 0 Then
            ｋ = 連合国5カ国根拠地起点インデックス + データ増加変動第1エリア
        Else
            ｋ = 連合国5カ国根拠地起点インデックス西海岸マップ + データ増加変動第1エリア
        End If

        ' The five allied-country base records are walked the same way, and their growth also goes
        ' into the first total. The message box then shows that total, which Option Strict Off
        ' lets the code assign as text.
        For ｉ = 0 To 4
            索敵ライン数(ｋ, 0)
            連合国5カ国根拠地マップインデックス(0, ｉ) = ｋ
            ｋ = ｋ + 根拠地データブロック + (索敵ライン増加数回答 * 16)
            連合国5カ国根拠地マップインデックス(3, ｉ) = ｋ
            データ増加変動第1エリア = データ増加変動第1エリア + (索敵ライン増加数回答 * 16)
        Next ｉ
        根拠地メッセージTextBox.Text = データ増加変動第1エリア

        ' On the West-Coast map only, entries 34 to 39 follow the allied bases at the plain block
        ' size. 索敵ライン数 is not called for them, so their size never includes search-line bytes.
        If 太平洋マップ = 1 Then
            ｋ = 西海岸マップ隠れ根拠地起点インデックス + データ増加変動第1エリア
            For ｉ = 34 To 39
                根拠地名西海岸マップインデックス(0, ｉ) = ｋ
                ｋ = ｋ + 根拠地データブロック
                根拠地名西海岸マップインデックス(3, ｉ) = ｋ
            Next ｉ

        End If


        ｋ = 日本軍艦隊データオリジナルアドレス + データ増加変動第1エリア


        ' Fifteen Japanese fleet records are read with the fleet layout (sign 1). Only their start
        ' offsets are stored, and their growth goes to the second total.
        For ｉ = 0 To 14
            Call 索敵ライン数(ｋ, 1)
            日本軍艦隊インデックスアドレス(0, ｉ) = ｋ
            ｋ = ｋ + 艦隊データブロック + (索敵ライン増加数回答 * 16)
            データ増加変動第2エリア = データ増加変動第2エリア + (索敵ライン増加数回答 * 16)
        Next ｉ
        ｋ = 連合軍艦隊データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア

        ' Fifteen allied fleet records are walked only to measure growth for the third total; no
        ' addresses are stored for them.
        For ｉ = 0 To 14
            Call 索敵ライン数(ｋ, 1)
            ｋ = ｋ + 艦隊データブロック + (索敵ライン増加数回答 * 16)
            データ増加変動第3エリア = データ増加変動第3エリア + (索敵ライン増加数回答 * 16)
        Next ｉ

        ｋ = 日本軍航空命令データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア
        ' Air-order records start after all three shifts. A nonzero first 2-byte value marks
        ' another record, and the 2-byte value at offset 9 gives the number of 16-byte entries
        ' appended to it. For example, a 4 at offset 9 puts the next record 日本軍航空命令データブロック + 64
        ' bytes later.
        Dim 航空基地数 As Integer
        Dim データリード2バイト As Integer


        航空基地数 = 数値２バイトリード(ｋ)
        ' A zero ends the walk. If the very first value is 0, the fourth total stays unchanged.
        While 航空基地数 <> 0
            データリード2バイト = 数値２バイトリード(ｋ + 9)
            データ増加変動第4エリア = データ増加変動第4エリア + (データリード2バイト * 16)
            ｋ = ｋ + 日本軍航空命令データブロック + (データリード2バイト * 16)
            航空基地数 = 数値２バイトリード(ｋ)
        End While
		
	End Sub

    ''' <summary>
    ''' Resets the base-editing screen. The colors are reset to white and the change flag is zeroed
    ''' before the text is cleared and 根拠地データセット runs. The dial is redrawn last, using whatever
    ''' selection 根拠地ComboBox holds at that point.
    ''' </summary>
    Private Sub 根拠地整備初期化()

        Call 支配国名セット()

        支配国識別フィルターCheckBox.Checked = False

        '支配国名
        支配国名ComboBox.ResetText()
        '根拠地ComboBox
        根拠地ComboBox.ResetText()

        '根拠地メッセージTextBox
        根拠地メッセージTextBox.Text = ""

        Call 根拠地整備バックカラー変更白()
        根拠地ComboBox.Enabled = True
        支配国識別フィルターCheckBox.Enabled = True
        支配国名ComboBox.Enabled = True
        Call 根拠地整備画面文字クリア()
        Call 根拠地データセット()
        Call 根拠地索敵ライン表示()

    End Sub

    ''' <summary>
    ''' Returns every value box to white and zeroes 根拠地整備表示数値変更フラッグ in the same step, so the colors
    ''' and the flag are always reset together.
    ''' </summary>
    Private Sub 根拠地整備バックカラー変更白()
        根拠地整備表示数値変更フラッグ = 0
        飛行場TextBox.BackColor = System.Drawing.Color.White
        平地TextBox.BackColor = System.Drawing.Color.White
        泊地TextBox.BackColor = System.Drawing.Color.White
        防御施設TextBox.BackColor = System.Drawing.Color.White
        工場種類TextBox.BackColor = System.Drawing.Color.White
        工場最大能力TextBox.BackColor = System.Drawing.Color.White
        工場現在能力TextBox.BackColor = System.Drawing.Color.White
        資源種類TextBox.BackColor = System.Drawing.Color.White
        資源生産TextBox.BackColor = System.Drawing.Color.White
        戦闘部隊TextBox.BackColor = System.Drawing.Color.White
        設営部隊TextBox.BackColor = System.Drawing.Color.White
        整備部隊TextBox.BackColor = System.Drawing.Color.White
        食料TextBox.BackColor = System.Drawing.Color.White
        原油TextBox.BackColor = System.Drawing.Color.White
        鉄鉱石TextBox.BackColor = System.Drawing.Color.White
        ボーキサイトTextBox.BackColor = System.Drawing.Color.White
        石炭TextBox.BackColor = System.Drawing.Color.White
        弾薬TextBox.BackColor = System.Drawing.Color.White
        重油TextBox.BackColor = System.Drawing.Color.White
        ガソリンTextBox.BackColor = System.Drawing.Color.White
        鉄TextBox.BackColor = System.Drawing.Color.White
        アルミTextBox.BackColor = System.Drawing.Color.White
        戦闘機練度４TextBox.BackColor = System.Drawing.Color.White
        戦闘機練度３TextBox.BackColor = System.Drawing.Color.White
        戦闘機練度２TextBox.BackColor = System.Drawing.Color.White
        戦闘機練度１TextBox.BackColor = System.Drawing.Color.White
        爆撃機練度４TextBox.BackColor = System.Drawing.Color.White
        爆撃機練度３TextBox.BackColor = System.Drawing.Color.White
        ' These two bomber boxes complete the same four-level set as 爆撃機練度４ and 爆撃機練度３ above.
        BomberProficiency2TextBox.BackColor = System.Drawing.Color.White
        BomberProficiency1TextBox.BackColor = System.Drawing.Color.White

    End Sub
    ''' <summary>
    ''' Clears the text of the same boxes that 根拠地整備バックカラー変更白 recolors, plus the index box, the
    ''' address box and the country text. Colors and the change flag are left as they are.
    ''' </summary>
    Private Sub 根拠地整備画面文字クリア()


        飛行場TextBox.Clear()
        平地TextBox.Clear()
        泊地TextBox.Clear()
        防御施設TextBox.Clear()
        工場種類TextBox.Clear()
        工場最大能力TextBox.Clear()
        工場現在能力TextBox.Clear()
        資源種類TextBox.Clear()
        資源生産TextBox.Clear()
        戦闘部隊TextBox.Clear()
        設営部隊TextBox.Clear()
        整備部隊TextBox.Clear()
        食料TextBox.Clear()
        原油TextBox.Clear()
        鉄鉱石TextBox.Clear()
        ボーキサイトTextBox.Clear()
        石炭TextBox.Clear()
        弾薬TextBox.Clear()
        重油TextBox.Clear()
        ガソリンTextBox.Clear()
        鉄TextBox.Clear()
        アルミTextBox.Clear()
        戦闘機練度４TextBox.Clear()
        戦闘機練度３TextBox.Clear()
        戦闘機練度２TextBox.Clear()
        戦闘機練度１TextBox.Clear()
        爆撃機練度４TextBox.Clear()
        爆撃機練度３TextBox.Clear()
        BomberProficiency2TextBox.Clear()
        BomberProficiency1TextBox.Clear()
        根拠地整備インデックスTextBox.Clear()
        根拠地整備アドレスTextBox.Clear()

        支配国名ComboBox.ResetText()
	End Sub

End Class
