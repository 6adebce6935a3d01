' Builds the ship-class lookup tables for the Japanese side and drives the class-selection
' controls on the ship performance tab, where a type radio button, an optional rank filter
' (CheckBox0) and two combo boxes decide which class blocks are listed. 艦艇クラス_Load must run first,
' because it fills the name tables and the address/ordinal index tables that every list builder
' copies from. Choosing a type clears the screen, fills ComboBox2 with rank names for carriers or
' combat ships, and fills ComboBox1 with class names. When CheckBox0 is ticked, the class list
' instead comes from a rank search that reads SaveData at the start of each class block and keeps
' the classes matching one of two numbers. Each ComboBox1 item position is paired with the same
' column of 艦艇性能変更インデックスバッファ, so item i's block address and ordinal are read from column i.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '商船クラスの位置データはわかるけど、そんなのはないみたい。
    '純粋に戦闘艦クラスだけなってるのかなん。

    'タイプを選択し、ランクの選択によって比較表示する。


    Public Sub 艦艇クラス_Load()
        '日本軍の艦艇クラス情報
        日本軍タイプ空母(0, 0) = "鳳翔"
        日本軍タイプ空母(0, 1) = "翔鶴"
        日本軍タイプ空母(0, 2) = "翔鶴（対空火力増強型）"
        日本軍タイプ空母(0, 3) = "赤城"
        日本軍タイプ空母(0, 4) = "赤城（対空火力増強型）"
        日本軍タイプ空母(0, 5) = "加賀"
        日本軍タイプ空母(0, 6) = "加賀（対空火力増強型）"
        日本軍タイプ空母(0, 7) = "龍驤"
        日本軍タイプ空母(0, 8) = "龍驤（対空火力増強型）"
        日本軍タイプ空母(0, 9) = "蒼龍"
        日本軍タイプ空母(0, 10) = "蒼龍（対空火力増強型）"
        日本軍タイプ空母(0, 11) = "飛龍"
        日本軍タイプ空母(0, 12) = "飛龍（対空火力増強型）"
        日本軍タイプ空母(0, 13) = "大鷹"
        日本軍タイプ空母(0, 14) = "大鷹（対空火力増強型）"
        日本軍タイプ空母(0, 15) = "瑞鳳"
        日本軍タイプ空母(0, 16) = "瑞鳳（対空火力増強型）"
        日本軍タイプ空母(0, 17) = "隼鷹"
        日本軍タイプ空母(0, 18) = "千歳"
        日本軍タイプ空母(0, 19) = "神鷹"
        日本軍タイプ空母(0, 20) = "海鷹"
        日本軍タイプ空母(0, 21) = "信濃"
        日本軍タイプ空母(0, 22) = "大鳳"
        日本軍タイプ空母(0, 23) = "伊吹"
        日本軍タイプ空母(0, 24) = "雲龍"

        日本軍タイプ戦闘艦(0, 0) = "大和"
        日本軍タイプ戦闘艦(0, 1) = "大和（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 2) = "長門"
        日本軍タイプ戦闘艦(0, 3) = "長門（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 4) = "伊勢"
        日本軍タイプ戦闘艦(0, 5) = "伊勢（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 6) = "伊勢（航空戦艦）"
        日本軍タイプ戦闘艦(0, 7) = "山城"
        日本軍タイプ戦闘艦(0, 8) = "山城（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 9) = "山城（航空戦艦）"
        日本軍タイプ戦闘艦(0, 10) = "比叡"
        日本軍タイプ戦闘艦(0, 11) = "比叡（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 12) = "金剛"
        日本軍タイプ戦闘艦(0, 13) = "金剛（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 14) = "筑波"
        日本軍タイプ戦闘艦(0, 15) = "古鷹"
        日本軍タイプ戦闘艦(0, 16) = "古鷹（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 17) = "妙高"
        日本軍タイプ戦闘艦(0, 18) = "妙高（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 19) = "高雄"
        日本軍タイプ戦闘艦(0, 20) = "高雄（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 21) = "最上"
        日本軍タイプ戦闘艦(0, 22) = "最上（航空巡洋艦）"
        日本軍タイプ戦闘艦(0, 23) = "利根"
        日本軍タイプ戦闘艦(0, 24) = "利根（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 25) = "球磨"
        日本軍タイプ戦闘艦(0, 26) = "球磨（重雷装艦）"
        日本軍タイプ戦闘艦(0, 27) = "長良"
        日本軍タイプ戦闘艦(0, 28) = "長良（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 29) = "川内"
        日本軍タイプ戦闘艦(0, 30) = "川内（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 31) = "夕張"
        日本軍タイプ戦闘艦(0, 32) = "夕張（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 33) = "阿賀野"
        日本軍タイプ戦闘艦(0, 34) = "香取"
        日本軍タイプ戦闘艦(0, 35) = "大淀"
        日本軍タイプ戦闘艦(0, 36) = "天龍"
        日本軍タイプ戦闘艦(0, 37) = "吹雪"
        日本軍タイプ戦闘艦(0, 38) = "吹雪（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 39) = "初春"
        日本軍タイプ戦闘艦(0, 40) = "初春（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 41) = "白露"
        日本軍タイプ戦闘艦(0, 42) = "白露（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 43) = "朝潮"
        日本軍タイプ戦闘艦(0, 44) = "朝潮（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 45) = "陽炎"
        日本軍タイプ戦闘艦(0, 46) = "陽炎（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 47) = "夕雲"
        日本軍タイプ戦闘艦(0, 48) = "夕雲（対空火力増強型）"
        日本軍タイプ戦闘艦(0, 49) = "水雷艇"
        日本軍タイプ戦闘艦(0, 50) = "睦月"
        日本軍タイプ戦闘艦(0, 51) = "峯風"
        日本軍タイプ戦闘艦(0, 52) = "神風"
        日本軍タイプ戦闘艦(0, 53) = "若竹"
        日本軍タイプ戦闘艦(0, 54) = "松"
        日本軍タイプ戦闘艦(0, 55) = "秋月"
        日本軍タイプ戦闘艦(0, 56) = "島風"
        日本軍タイプ戦闘艦(0, 57) = "占守"
        日本軍タイプ戦闘艦(0, 58) = "御蔵"
        日本軍タイプ戦闘艦(0, 59) = "１号"

        日本軍タイプ潜水艦(0, 0) = "巡潜型"
        日本軍タイプ潜水艦(0, 1) = "海大型"
        日本軍タイプ潜水艦(0, 2) = "海中型"
        日本軍タイプ潜水艦(0, 3) = "甲型"
        日本軍タイプ潜水艦(0, 4) = "乙型"
        日本軍タイプ潜水艦(0, 5) = "丙型"
        日本軍タイプ潜水艦(0, 6) = "中型"
        日本軍タイプ潜水艦(0, 7) = "小型"
        日本軍タイプ潜水艦(0, 8) = "特型"
        日本軍タイプ潜水艦(0, 9) = "高速型"
        日本軍タイプ潜水艦(0, 10) = "高速小型"

        日本軍タイプ商船(0, 0) = "高速輸送船"
        日本軍タイプ商船(0, 1) = "輸送船"
        日本軍タイプ商船(0, 2) = "高速タンカー"
        日本軍タイプ商船(0, 3) = "タンカー"

        日本軍タイプ空母(1, 0) = "１"
        日本軍タイプ空母(1, 1) = "２"
        日本軍タイプ空母(1, 2) = "２"
        日本軍タイプ空母(1, 3) = "１"
        日本軍タイプ空母(1, 4) = "１"
        日本軍タイプ空母(1, 5) = "１"
        日本軍タイプ空母(1, 6) = "１"
        日本軍タイプ空母(1, 7) = "１"
        日本軍タイプ空母(1, 8) = "１"
        日本軍タイプ空母(1, 9) = "１"
        日本軍タイプ空母(1, 10) = "１"
        日本軍タイプ空母(1, 11) = "１"
        日本軍タイプ空母(1, 12) = "１"
        日本軍タイプ空母(1, 13) = "３"
        日本軍タイプ空母(1, 14) = "３"
        日本軍タイプ空母(1, 15) = "３"
        日本軍タイプ空母(1, 16) = "３"
        日本軍タイプ空母(1, 17) = "２"
        日本軍タイプ空母(1, 18) = "２"
        日本軍タイプ空母(1, 19) = "１"
        日本軍タイプ空母(1, 20) = "１"
        日本軍タイプ空母(1, 21) = "２"
        日本軍タイプ空母(1, 22) = "１"
        日本軍タイプ空母(1, 23) = "２"
        日本軍タイプ空母(1, 24) = "９"

        日本軍タイプ戦闘艦(1, 0) = "４"
        日本軍タイプ戦闘艦(1, 1) = "４"
        日本軍タイプ戦闘艦(1, 2) = "２"
        日本軍タイプ戦闘艦(1, 3) = "２"
        日本軍タイプ戦闘艦(1, 4) = "２"
        日本軍タイプ戦闘艦(1, 5) = "２"
        日本軍タイプ戦闘艦(1, 6) = "２"
        日本軍タイプ戦闘艦(1, 7) = "２"
        日本軍タイプ戦闘艦(1, 8) = "２"
        日本軍タイプ戦闘艦(1, 9) = "２"
        日本軍タイプ戦闘艦(1, 10) = "１"
        日本軍タイプ戦闘艦(1, 11) = "１"
        日本軍タイプ戦闘艦(1, 12) = "３"
        日本軍タイプ戦闘艦(1, 13) = "３"
        日本軍タイプ戦闘艦(1, 14) = "２"
        日本軍タイプ戦闘艦(1, 15) = "４"
        日本軍タイプ戦闘艦(1, 16) = "４"
        日本軍タイプ戦闘艦(1, 17) = "４"
        日本軍タイプ戦闘艦(1, 18) = "４"
        日本軍タイプ戦闘艦(1, 19) = "４"
        日本軍タイプ戦闘艦(1, 20) = "４"
        日本軍タイプ戦闘艦(1, 21) = "６"
        日本軍タイプ戦闘艦(1, 22) = "６"
        日本軍タイプ戦闘艦(1, 23) = "２"
        日本軍タイプ戦闘艦(1, 24) = "２"
        日本軍タイプ戦闘艦(1, 25) = "５"
        日本軍タイプ戦闘艦(1, 26) = "５"
        日本軍タイプ戦闘艦(1, 27) = "６"
        日本軍タイプ戦闘艦(1, 28) = "６"
        日本軍タイプ戦闘艦(1, 29) = "３"
        日本軍タイプ戦闘艦(1, 30) = "３"
        日本軍タイプ戦闘艦(1, 31) = "１"
        日本軍タイプ戦闘艦(1, 32) = "１"
        日本軍タイプ戦闘艦(1, 33) = "４"
        日本軍タイプ戦闘艦(1, 34) = "４"
        日本軍タイプ戦闘艦(1, 35) = "２"
        日本軍タイプ戦闘艦(1, 36) = "２"
        日本軍タイプ戦闘艦(1, 37) = "２３"
        日本軍タイプ戦闘艦(1, 38) = "２３"
        日本軍タイプ戦闘艦(1, 39) = "６"
        日本軍タイプ戦闘艦(1, 40) = "６"
        日本軍タイプ戦闘艦(1, 41) = "１０"
        日本軍タイプ戦闘艦(1, 42) = "１０"
        日本軍タイプ戦闘艦(1, 43) = "１０"
        日本軍タイプ戦闘艦(1, 44) = "１０"
        日本軍タイプ戦闘艦(1, 45) = "１８"
        日本軍タイプ戦闘艦(1, 46) = "１８"
        日本軍タイプ戦闘艦(1, 47) = "２０"
        日本軍タイプ戦闘艦(1, 48) = "２０"
        日本軍タイプ戦闘艦(1, 49) = "１２"
        日本軍タイプ戦闘艦(1, 50) = "１２"
        日本軍タイプ戦闘艦(1, 51) = "１２"
        日本軍タイプ戦闘艦(1, 52) = "９"
        日本軍タイプ戦闘艦(1, 53) = "９"
        日本軍タイプ戦闘艦(1, 54) = "３８"
        日本軍タイプ戦闘艦(1, 55) = "２８"
        日本軍タイプ戦闘艦(1, 56) = "１"
        日本軍タイプ戦闘艦(1, 57) = "１８"
        日本軍タイプ戦闘艦(1, 58) = "１８"
        日本軍タイプ戦闘艦(1, 59) = "１２１"


        日本軍タイプ潜水艦(1, 0) = "８"
        日本軍タイプ潜水艦(1, 1) = "３０"
        日本軍タイプ潜水艦(1, 2) = "２"
        日本軍タイプ潜水艦(1, 3) = "７"
        日本軍タイプ潜水艦(1, 4) = "３２"
        日本軍タイプ潜水艦(1, 5) = "８"
        日本軍タイプ潜水艦(1, 6) = "１８"
        日本軍タイプ潜水艦(1, 7) = "１８"
        日本軍タイプ潜水艦(1, 8) = "８"
        日本軍タイプ潜水艦(1, 9) = "９"
        日本軍タイプ潜水艦(1, 10) = "２０"

        日本軍タイプ商船(1, 0) = "？"
        日本軍タイプ商船(1, 1) = "？"
        日本軍タイプ商船(1, 2) = "？"
        日本軍タイプ商船(1, 3) = "？"

        ' Row 0 of each index table receives the absolute SaveData address of a class's block, and
        ' row 1 receives its position in the matching name table. Carrier, combat and merchant
        ' blocks sit back to back because one running address is never reset between those three
        ' loops.
        Dim アドレスバッファ As Integer


        アドレスバッファ = 日本軍空母クラスデータオリジナルアドレス
        ' The bound must match the 25 carrier names (0–24), so the address left after this loop is
        ' the first combat block.
        For i = 0 To 24 Step 1
            空母クラスインデックス(0, i) = アドレスバッファ
            空母クラスインデックス(1, i) = i
            アドレスバッファ = アドレスバッファ + 日本軍艦型データ1ブロック31バイト
        Next

        ' With block size B, combat class n sits at carrier base + (25 + n) × B, and the first
        ' merchant block follows after these 60 classes.
        For i = 0 To 59 Step 1
            戦闘艦クラスインデックス(0, i) = アドレスバッファ
            戦闘艦クラスインデックス(1, i) = i
            アドレスバッファ = アドレスバッファ + 日本軍艦型データ1ブロック31バイト
        Next

        '商船クラスデータのarray_value(0～3)に旧来宇堀タイプをセットする。
        'This(0～3)
        For i = 0 To 3 Step 1
            商船クラスインデックス(0, i) = アドレスバッファ

            商船クラスインデックス(1, i) = i

            アドレスバッファ = アドレスバッファ + 日本軍艦型データ1ブロック31バイト

        Next

        アドレスバッファ = 日本軍潜水艦クラスデータオリジナルアドレス
        'This(0～10)
        For i = 0 To 10 Step 1
            潜水艦クラスインデックス(0, i) = アドレスバッファ
            潜水艦クラスインデックス(1, i) = i
            アドレスバッファ = アドレスバッファ + 日本軍潜水艦データ1ブロック21バイト
        Next
    End Sub

    ''' <summary>
    ''' Empties and whitens TextBox0–18 and drops the picture, disposing the old image before
    ''' clearing the reference so its resources are released at once. Each box is found by its built
    ''' name, so it must keep the 艦艇性能変更TextBoxN name and sit directly in TabPage6.Controls.
    ''' </summary>
    Private Sub 艦艇性能変更画面クリア()
        '画面クリア
        For i = 0 To 18 Step 1
            Page1ControlName = "艦艇性能変更TextBox" & i
            TabPage6.Controls(Page1ControlName).Text = ""
            TabPage6.Controls(Page1ControlName).BackColor = Color.White
        Next
        艦艇性能変更PictureBox.BackgroundImage?.Dispose()
        艦艇性能変更PictureBox.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Resets only background colours and keeps the text: TextBox0–14 by built name, and TextBox19
    ''' directly because it lies outside that loop range.
    ''' </summary>
    Private Sub 艦艇性能変更画面バックカラークリア()
        '画面クリア
        For i = 0 To 14 Step 1
            Page1ControlName = "艦艇性能変更TextBox" & i
            TabPage6.Controls(Page1ControlName).BackColor = Color.White
        Next
        Me.艦艇性能変更TextBox19.BackColor = Color.White

    End Sub


    '艦艇クラスのコンボボックス2に項目をセットする。
    Public Sub ランクセット(ByVal ランク As Integer)
        '比較対象となるコンボボックスをおしだす。
        Me.艦艇性能変更ComboBox2.Items.Clear()
        ' ResetText also clears the displayed text, which clearing Items alone can leave behind.
        Me.艦艇性能変更ComboBox2.ResetText()
        ' The item order is a contract with ランク名セット: SelectedIndex 0–3 for carriers and 0–6 for
        ' combat ships choose the comparison values there. Any other type leaves the list empty.
        Select Case ランク
            Case 0
                Me.艦艇性能変更ComboBox2.Items.Add("装甲空母")
                Me.艦艇性能変更ComboBox2.Items.Add("空母")
                Me.艦艇性能変更ComboBox2.Items.Add("軽空母")
                Me.艦艇性能変更ComboBox2.Items.Add("護衛空母")
            Case 1
                Me.艦艇性能変更ComboBox2.Items.Add("戦艦")
                Me.艦艇性能変更ComboBox2.Items.Add("航空戦艦")
                Me.艦艇性能変更ComboBox2.Items.Add("重巡洋艦")
                Me.艦艇性能変更ComboBox2.Items.Add("航空巡洋艦")
                Me.艦艇性能変更ComboBox2.Items.Add("軽巡洋艦")
                Me.艦艇性能変更ComboBox2.Items.Add("駆逐艦")
                Me.艦艇性能変更ComboBox2.Items.Add("海防艦")
        End Select

    End Sub


    '艦艇クラスのコンボボックス1に項目をセットする。
    Private Sub ランク名セット(ByVal ランク As Integer)
        ' TextBox16 is the message line; it is blanked so an old prompt does not linger.
        Me.艦艇性能変更TextBox16.Text = ""

        'コンボボックスにコンテンツを追加①
        If Me.艦艇性能変更RadioButton0.Checked = False AndAlso Me.艦艇性能変更RadioButton1.Checked = False AndAlso Me.艦艇性能変更RadioButton2.Checked = False AndAlso Me.艦艇性能変更RadioButton3.Checked = False Then
            Me.艦艇性能変更TextBox16.Text = "タイプを選択してください"
            ' With no type chosen, ComboBox1 is left as it was.
            Exit Sub
        End If

        ' These are the two numbers the leading value of a class block is compared against during
        ' a rank search.
        Dim 艦暗号バッファ As Integer
        Dim tempCount As Integer

        '比較対象となるコンボボックスをおしだす。
        Me.艦艇性能変更ComboBox1.Items.Clear()
        ' The list is cleared first so that repeated calls never duplicate items.
        Me.艦艇性能変更ComboBox1.ResetText()

        ' ランク is the type index, matching the radio buttons: 0 carriers, 1 combat ships, 2
        ' submarines, 3 merchant ships.
        Select Case ランク
            Case 0
                ' With CheckBox0 ticked, the list is built by a rank search; otherwise every class
                ' of the type is listed.
                If Me.艦艇性能変更CheckBox0.Checked = True Then
                    Select Case Me.艦艇性能変更ComboBox2.SelectedIndex
                        Case -1
                            Me.艦艇性能変更TextBox16.Text = "ランクを選択してください"
                        Case Else
                            ' Each rank maps to two comparison values, and a carrier is listed
                            ' when the value at its block start equals either one. For rank 0 both
                            ' values are 1.
                            Select Case Me.艦艇性能変更ComboBox2.SelectedIndex
                                Case 0
                                    艦暗号バッファ = 1
                                    tempCount = 1
                                Case 1
                                    艦暗号バッファ = 137
                                    tempCount = 9
                                Case 2
                                    艦暗号バッファ = 145
                                    tempCount = 17
                                Case 3
                                    艦暗号バッファ = 153
                                    tempCount = 25
                            End Select
                            空母ランク比較調査(艦暗号バッファ, tempCount)
                    End Select
                Else
                    '艦艇クラス_Load()でセットした日本軍タイプ空母を参照し、リストを作成する。
                    For i = 0 To 24 Step 1
                        ' Item i and buffer column i are filled together. Columns beyond the list
                        ' length keep whatever an earlier list stored, so only indices below
                        ' ComboBox1.Items.Count are meaningful.
                        Me.艦艇性能変更ComboBox1.Items.Add(日本軍タイプ空母(0, i))
                        艦艇性能変更インデックスバッファ(0, i) = 空母クラスインデックス(0, i)
                        艦艇性能変更インデックスバッファ(1, i) = 空母クラスインデックス(1, i)
                    Next
                End If
            Case 1
                ' The combat rank search also takes a start address and a class-index range for
                ' each rank.
                If Me.艦艇性能変更CheckBox0.Checked = True Then
                    Select Case Me.艦艇性能変更ComboBox2.SelectedIndex
                        ' The arguments are the start address, the exclusive end class index, the
                        ' two comparison values and the first class index. Here classes 0–14 are
                        ' checked, starting from address 18822.
                        Case 0
                            艦暗号バッファ = 163
                            tempCount = 35
                            戦闘艦ランク比較調査(18822, 15, 艦暗号バッファ, tempCount, 0)
                        ' Classes 6–9 are checked, and both comparison values are 43.
                        Case 1
                            艦暗号バッファ = 43
                            tempCount = 43
                            戦闘艦ランク比較調査(19008, 10, 艦暗号バッファ, tempCount, 6)
                        ' Classes 15–24 are checked against 179 or 51.
                        Case 2
                            艦暗号バッファ = 179
                            tempCount = 51
                            戦闘艦ランク比較調査(19287, 25, 艦暗号バッファ, tempCount, 15)
                        ' Classes 22–24 are checked against 67.
                        Case 3
                            艦暗号バッファ = 67
                            tempCount = 67
                            戦闘艦ランク比較調査(19504, 25, 艦暗号バッファ, tempCount, 22)
                        ' Classes 25–36 are checked against 187 or 59.
                        Case 4
                            艦暗号バッファ = 187
                            tempCount = 59
                            戦闘艦ランク比較調査(19597, 37, 艦暗号バッファ, tempCount, 25)
                        ' Classes 37–56 are checked against 203 or 75.
                        Case 5
                            艦暗号バッファ = 203
                            tempCount = 75
                            戦闘艦ランク比較調査(19969, 57, 艦暗号バッファ, tempCount, 37)
                        ' Classes 57–59 are checked against 83.
                        Case 6
                            艦暗号バッファ = 83
                            tempCount = 83
                            戦闘艦ランク比較調査(20589, 60, 艦暗号バッファ, tempCount, 57)
                        ' -1 arrives while no rank is picked, for example right after ランクセット
                        ' refilled the rank list.
                        Case -1
                            Me.艦艇性能変更TextBox16.Text = "ランクを選択してください"
                        Case Else
                    End Select
                Else
                    '艦艇クラス_Load()でセットした日本軍タイプ戦闘艦を参照し、リストを作成する。
                    For i = 0 To 59 Step 1
                        Me.艦艇性能変更ComboBox1.Items.Add(日本軍タイプ戦闘艦(0, i))
                        艦艇性能変更インデックスバッファ(0, i) = 戦闘艦クラスインデックス(0, i)
                        艦艇性能変更インデックスバッファ(1, i) = 戦闘艦クラスインデックス(1, i)
                    Next
                End If
            ' Submarines and merchant ships ignore CheckBox0 and always list every class, using
            ' the index tables built by 艦艇クラス_Load.
            Case 2
                '艦艇クラス_Load()でセットした日本軍タイプ潜水を参照し、リストを作成する。
                For i = 0 To 10 Step 1
                    Me.艦艇性能変更ComboBox1.Items.Add(日本軍タイプ潜水艦(0, i))
                    艦艇性能変更インデックスバッファ(0, i) = 潜水艦クラスインデックス(0, i)
                    艦艇性能変更インデックスバッファ(1, i) = 潜水艦クラスインデックス(1, i)
                Next
            Case 3
                '艦艇クラス_Load()でセットした日本軍タイプ商船を参照し、リストを作成する。
                For i = 0 To 3 Step 1
                    Me.艦艇性能変更ComboBox1.Items.Add(日本軍タイプ商船(0, i))
                    艦艇性能変更インデックスバッファ(0, i) = 商船クラスインデックス(0, i)
                    艦艇性能変更インデックスバッファ(1, i) = 商船クラスインデックス(1, i)
                Next
            Case Else
        End Select


    End Sub

    ''' <summary>
    ''' Lists the carriers whose block starts with 比較1 or 比較2 by walking all 25 carrier blocks from
    ''' the carrier base, one block per step. arrayCount is the class ordinal, while index counts
    ''' matches, so accepted classes fill ComboBox1 and the buffer from column 0 with no gaps. For
    ''' example, if only classes 3 and 5 match, they land in columns 0 and 1.
    ''' </summary>
    Private Sub 空母ランク比較調査(ByVal 比較1 As Integer, ByVal 比較2 As Integer)
        Dim address As Byte
        Dim input_address As Integer
        Dim arrayCount As Integer
        Dim tempCount As Integer
        Dim index As Object = 0

        arrayCount = 0

        input_address = 日本軍空母クラスデータオリジナルアドレス

        For tempCount = 0 To 24 Step 1

            ' Only the value at the block's first position is tested, and it is held as a Byte
            ' here.
            address = SaveData(input_address)
            If address = 比較1 OrElse address = 比較2 Then

                Me.艦艇性能変更ComboBox1.Items.Add(日本軍タイプ空母(0, arrayCount))
                艦艇性能変更インデックスバッファ(0, index) = 空母クラスインデックス(0, arrayCount)
                艦艇性能変更インデックスバッファ(1, index) = 空母クラスインデックス(1, arrayCount)
                index += 1

            End If
            ' The address and the ordinal advance together, so ordinal n always pairs with block
            ' n.
            input_address = input_address + 日本軍艦型データ1ブロック31バイト

            arrayCount += 1

        Next


    End Sub

    ''' <summary>
    ''' Runs the same search for combat ships over a class range. k runs from index to 調査数 − 1, so
    ''' 調査数 is an exclusive end index, not a count. アドレス must be the block address of class index,
    ''' because the address then steps one block per class.
    ''' </summary>
    Private Sub 戦闘艦ランク比較調査(ByVal アドレス As Integer, ByVal 調査数 As Integer, ByVal 比較1 As Integer, ByVal 比較2 As Integer, ByVal index As Integer)
        Dim address As Integer
        Dim input_address As Integer

        Dim k As Integer
        Dim tempCount As Object = 0
        Dim j As Integer

        j = index
        input_address = アドレス

        ' tempCount counts matches and places them from column 0. index stays equal to k and
        ' selects the matching index-table entry.
        For k = j To 調査数 - 1 Step 1
            address = SaveData(input_address)
            If address = 比較1 OrElse address = 比較2 Then
                ' The name is taken by k, the class ordinal, which keeps the name and the buffer
                ' column aligned.
                Me.艦艇性能変更ComboBox1.Items.Add(日本軍タイプ戦闘艦(0, k))
                艦艇性能変更インデックスバッファ(0, tempCount) = 戦闘艦クラスインデックス(0, index)
                艦艇性能変更インデックスバッファ(1, tempCount) = 戦闘艦クラスインデックス(1, index)
                tempCount += 1
            End If
            ' Address and index advance every pass, matched or not, so they stay in step with k.
            input_address = input_address + 日本軍艦型データ1ブロック31バイト
            index += 1
        Next


    End Sub

    ''' <summary>
    ''' This handler does not test Checked, so it repeats these steps when the button loses its
    ''' check as well. ランクセット runs before ランク名セット; with CheckBox0 ticked, ランク名セット then finds
    ''' SelectedIndex -1 and only shows the prompt.
    ''' </summary>
    Private Sub 艦艇性能変更RadioButton0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更RadioButton0.CheckedChanged

        ' TextBox15 is cleared whenever the type changes.
        Me.艦艇性能変更TextBox15.Clear()

        艦艇性能変更タイプセレクト = 0

        '画面情報を一通りクリア
        艦艇性能変更画面クリア()

        ランクセット(0)

        'ランク名に該当する艦艇クラス名をコンボボックス1にセットする
        ランク名セット(0)


    End Sub

    ''' <summary>
    ''' Runs the same sequence as RadioButton0, for combat ships.
    ''' </summary>
    Private Sub 艦艇性能変更RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更RadioButton1.CheckedChanged

        Me.艦艇性能変更TextBox15.Clear()

        艦艇性能変更タイプセレクト = 1

        '画面情報を一通りクリア
        艦艇性能変更画面クリア()

        ランクセット(1)

        'ランク名に該当する艦艇クラス名をコンボボックス1にセットする
        ランク名セット(1)

    End Sub

    ''' <summary>
    ''' Submarines have no ranks, so ComboBox2 is made Simple and emptied, and CheckBox0 is unticked
    ''' before all classes are listed.
    ''' </summary>
    Private Sub 艦艇性能変更RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更RadioButton2.CheckedChanged
        Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.Simple

        艦艇性能変更タイプセレクト = 2
        ' If the box was ticked, this raises CheckBox0_CheckedChanged before the clears below.
        ' With this button checked, that handler only sets the box to False again.
        Me.艦艇性能変更CheckBox0.Checked = False
        Me.艦艇性能変更ComboBox2.Items.Clear()
        Me.艦艇性能変更ComboBox2.ResetText()
        Me.艦艇性能変更TextBox15.Clear()

        '画面情報を一通りクリア
        艦艇性能変更画面クリア()

        ランク名セット(2)

    End Sub

    ''' <summary>
    ''' Runs the same steps as RadioButton2, for merchant ships.
    ''' </summary>
    Private Sub 艦艇性能変更RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更RadioButton3.CheckedChanged
        Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.Simple

        艦艇性能変更タイプセレクト = 3
        Me.艦艇性能変更CheckBox0.Checked = False
        Me.艦艇性能変更ComboBox2.Items.Clear()
        Me.艦艇性能変更ComboBox2.ResetText()
        Me.艦艇性能変更TextBox15.Clear()

        '画面情報を一通りクリア
        艦艇性能変更画面クリア()

        ランク名セット(3)

    End Sub


    ''' <summary>
    ''' Rank filtering applies only to carriers and combat ships. For submarines or merchant ships
    ''' the tick is undone at once, which re-enters this handler and takes the same branch without
    ''' further change.
    ''' </summary>
    Private Sub 艦艇性能変更CheckBox0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更CheckBox0.CheckedChanged

        'タイプが選択されていたら
        If Me.艦艇性能変更RadioButton2.Checked = True OrElse Me.艦艇性能変更RadioButton3.Checked = True Then
            Me.艦艇性能変更CheckBox0.Checked = False
        ElseIf Me.艦艇性能変更CheckBox0.Checked = True Then


            ' DropDown style lets the rank list open. The class list is emptied and waits for a
            ' rank choice, which ComboBox2_SelectedIndexChanged turns into a filtered list.
            Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.DropDown

            Me.艦艇性能変更ComboBox2.Items.Clear()

            Me.艦艇性能変更ComboBox2.ResetText()

            If Me.艦艇性能変更RadioButton0.Checked = False AndAlso Me.艦艇性能変更RadioButton1.Checked = False AndAlso Me.艦艇性能変更RadioButton2.Checked = False AndAlso Me.艦艇性能変更RadioButton3.Checked = False Then
                Exit Sub
            ElseIf Me.艦艇性能変更RadioButton0.Checked = True Then
                ランクセット(0)
                Me.艦艇性能変更ComboBox1.Items.Clear()
                Me.艦艇性能変更ComboBox1.ResetText()
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()

            ElseIf Me.艦艇性能変更RadioButton1.Checked = True Then
                ランクセット(1)
                Me.艦艇性能変更ComboBox1.Items.Clear()
                Me.艦艇性能変更ComboBox1.ResetText()
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()

            ElseIf Me.艦艇性能変更RadioButton2.Checked = True Then
                ランクセット(2)
                Me.艦艇性能変更CheckBox0.Checked = False
                Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.Simple
                Me.艦艇性能変更ComboBox1.Items.Clear()
                Me.艦艇性能変更ComboBox1.ResetText()
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
            Else
                ランクセット(3)
                Me.艦艇性能変更CheckBox0.Checked = False
                Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.Simple
                Me.艦艇性能変更ComboBox1.Items.Clear()
                Me.艦艇性能変更ComboBox1.ResetText()
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
            End If

        Else
            ' Unticking restores the Simple rank box and rebuilds the full class list for the
            ' chosen type, since ランク名セット lists every class while CheckBox0 is off.
            Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.Simple

            Me.艦艇性能変更ComboBox2.Items.Clear()

            Me.艦艇性能変更ComboBox2.ResetText()


            If Me.艦艇性能変更RadioButton0.Checked = False AndAlso Me.艦艇性能変更RadioButton1.Checked = False AndAlso Me.艦艇性能変更RadioButton2.Checked = False AndAlso Me.艦艇性能変更RadioButton3.Checked = False Then
                Exit Sub
            ElseIf Me.艦艇性能変更RadioButton0.Checked = True Then
                ランク名セット(0)
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()

            ElseIf Me.艦艇性能変更RadioButton1.Checked = True Then
                ランク名セット(1)

                '画面情報を一通りクリア
                艦艇性能変更画面クリア()

            ElseIf Me.艦艇性能変更RadioButton2.Checked = True Then
                ランク名セット(2)
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
            Else
                ランク名セット(3)
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Acts only while filtering. Clearing or resetting ComboBox2 raises this event with -1, which
    ''' is ignored, so no search starts before a rank is chosen.
    ''' </summary>
    Private Sub 艦艇性能変更ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更ComboBox2.SelectedIndexChanged
        If Me.艦艇性能変更CheckBox0.Checked = True Then
            If Me.艦艇性能変更ComboBox2.SelectedIndex = -1 Then
            ElseIf Me.艦艇性能変更RadioButton0.Checked = False AndAlso Me.艦艇性能変更RadioButton1.Checked = False AndAlso Me.艦艇性能変更RadioButton2.Checked = False AndAlso Me.艦艇性能変更RadioButton3.Checked = False Then
                ' The screen is cleared before the filtered list is rebuilt, so old values do not
                ' remain next to the new list.
                Exit Sub
            ElseIf Me.艦艇性能変更RadioButton0.Checked = True Then
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
                ランク名セット(0)

            ElseIf Me.艦艇性能変更RadioButton1.Checked = True Then
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
                ランク名セット(1)

            ElseIf Me.艦艇性能変更RadioButton2.Checked = True Then
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
                ランク名セット(2)
            Else
                '画面情報を一通りクリア
                艦艇性能変更画面クリア()
                ランク名セット(3)
            End If
        End If

    End Sub

End Class
