Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.天候選択74_Label = New System.Windows.Forms.Label
        Me.天候選択64_Label = New System.Windows.Forms.Label
        Me.天候選択54_Label = New System.Windows.Forms.Label
        Me.天候選択44_Label = New System.Windows.Forms.Label
        Me.天候選択34_Label = New System.Windows.Forms.Label
        Me.天候選択24_Label = New System.Windows.Forms.Label
        Me.天候選択14_Label = New System.Windows.Forms.Label
        Me.天候選択04_Label = New System.Windows.Forms.Label
        Me.天候選択73_Label = New System.Windows.Forms.Label
        Me.天候選択63_Label = New System.Windows.Forms.Label
        Me.天候選択53_Label = New System.Windows.Forms.Label
        Me.天候選択43_Label = New System.Windows.Forms.Label
        Me.天候選択33_Label = New System.Windows.Forms.Label
        Me.天候選択23_Label = New System.Windows.Forms.Label
        Me.天候選択13_Label = New System.Windows.Forms.Label
        Me.天候選択03_Label = New System.Windows.Forms.Label
        Me.天候選択72_Label = New System.Windows.Forms.Label
        Me.天候選択62_Label = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.天候選択52_Label = New System.Windows.Forms.Label
        Me.天候選択42_Label = New System.Windows.Forms.Label
        Me.天候選択32_Label = New System.Windows.Forms.Label
        Me.天候選択22_Label = New System.Windows.Forms.Label
        Me.天候選択12_Label = New System.Windows.Forms.Label
        Me.天候選択02_Label = New System.Windows.Forms.Label
        Me.天候選択71_Label = New System.Windows.Forms.Label
        Me.天候選択61_Label = New System.Windows.Forms.Label
        Me.天候選択51_Label = New System.Windows.Forms.Label
        Me.天候選択41_Label = New System.Windows.Forms.Label
        Me.天候選択31_Label = New System.Windows.Forms.Label
        Me.天候選択21_Label = New System.Windows.Forms.Label
        Me.天候選択11_Label = New System.Windows.Forms.Label
        Me.天候選択01_Label = New System.Windows.Forms.Label
        Me.天候選択70_Label = New System.Windows.Forms.Label
        Me.天候選択60_Label = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.天候選択50_Label = New System.Windows.Forms.Label
        Me.天候選択40_Label = New System.Windows.Forms.Label
        Me.天候選択30_Label = New System.Windows.Forms.Label
        Me.天候選択20_Label = New System.Windows.Forms.Label
        Me.天候選択10_Label = New System.Windows.Forms.Label
        Me.天候選択00_Label = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.天候選択アドレスTextBox3 = New System.Windows.Forms.TextBox
        Me.天候選択アドレスTextBox2 = New System.Windows.Forms.TextBox
        Me.天候表示スイッチCheckBox = New System.Windows.Forms.CheckBox
        Me.天候作動スイッチCheckBox = New System.Windows.Forms.CheckBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.天候選択アドレスTextBox1 = New System.Windows.Forms.TextBox
        Me.天候選択キャンセルButton = New System.Windows.Forms.Button
        Me.天候選択ＯＫButton = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.根拠地索敵ラインLabel10 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel9 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel8 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel7 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel6 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel11 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel0 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel1 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel2 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel3 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel4 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel5 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel = New System.Windows.Forms.Label
        Me.根拠地索敵ラインPictureBox = New System.Windows.Forms.PictureBox
        Me.根拠地メッセージTextBox = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.爆撃機練度３TextBox = New System.Windows.Forms.TextBox
        Me.爆撃機練度４TextBox = New System.Windows.Forms.TextBox
        Me.爆撃機練度１ = New System.Windows.Forms.Label
        Me.爆撃機練度２ = New System.Windows.Forms.Label
        Me.爆撃機練度３ = New System.Windows.Forms.Label
        Me.爆撃機練度４ = New System.Windows.Forms.Label
        Me.爆撃機搭乗員 = New System.Windows.Forms.Label
        Me.戦闘機練度１TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度２TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度３TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度４TextBox = New System.Windows.Forms.TextBox
        Me.FighterProficiency1Label = New System.Windows.Forms.Label
        Me.FighterProficiency2Label = New System.Windows.Forms.Label
        Me.FighterProficiency3Label = New System.Windows.Forms.Label
        Me.FighterProficiency4Label = New System.Windows.Forms.Label
        Me.整備部隊TextBox = New System.Windows.Forms.TextBox
        Me.設営部隊TextBox = New System.Windows.Forms.TextBox
        Me.戦闘部隊TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機搭乗員 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ディレクトリTextBox = New System.Windows.Forms.TextBox
        Me.ファイル名TextBox = New System.Windows.Forms.TextBox
        Me.根拠地整備インデックスTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.決定Button = New System.Windows.Forms.Button
        Me.キャンセルButton = New System.Windows.Forms.Button
        Me.BomberProficiency1TextBox = New System.Windows.Forms.TextBox
        Me.BomberProficiency2TextBox = New System.Windows.Forms.TextBox
        Me.整備部隊 = New System.Windows.Forms.Label
        Me.設営部隊 = New System.Windows.Forms.Label
        Me.戦闘部隊 = New System.Windows.Forms.Label
        Me.陸上部隊 = New System.Windows.Forms.Label
        Me.アルミTextBox = New System.Windows.Forms.TextBox
        Me.鉄TextBox = New System.Windows.Forms.TextBox
        Me.ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.重油TextBox = New System.Windows.Forms.TextBox
        Me.弾薬TextBox = New System.Windows.Forms.TextBox
        Me.石炭TextBox = New System.Windows.Forms.TextBox
        Me.ボーキサイトTextBox = New System.Windows.Forms.TextBox
        Me.鉄鉱石TextBox = New System.Windows.Forms.TextBox
        Me.原油TextBox = New System.Windows.Forms.TextBox
        Me.食料TextBox = New System.Windows.Forms.TextBox
        Me.アルミ = New System.Windows.Forms.Label
        Me.鉄 = New System.Windows.Forms.Label
        Me.ガソリン = New System.Windows.Forms.Label
        Me.重油 = New System.Windows.Forms.Label
        Me.弾薬 = New System.Windows.Forms.Label
        Me.石炭 = New System.Windows.Forms.Label
        Me.ボーキサイト = New System.Windows.Forms.Label
        Me.鉄鉱石 = New System.Windows.Forms.Label
        Me.原油 = New System.Windows.Forms.Label
        Me.食料 = New System.Windows.Forms.Label
        Me.資材 = New System.Windows.Forms.Label
        Me.資源生産TextBox = New System.Windows.Forms.TextBox
        Me.資源種類TextBox = New System.Windows.Forms.TextBox
        Me.工場現在能力TextBox = New System.Windows.Forms.TextBox
        Me.工場最大能力TextBox = New System.Windows.Forms.TextBox
        Me.工場種類TextBox = New System.Windows.Forms.TextBox
        Me.資源生産 = New System.Windows.Forms.Label
        Me.資源種類 = New System.Windows.Forms.Label
        Me.対空火力 = New System.Windows.Forms.Label
        Me.工場能力 = New System.Windows.Forms.Label
        Me.工場種類 = New System.Windows.Forms.Label
        Me.生産加工 = New System.Windows.Forms.Label
        Me.防御施設TextBox = New System.Windows.Forms.TextBox
        Me.泊地TextBox = New System.Windows.Forms.TextBox
        Me.平地TextBox = New System.Windows.Forms.TextBox
        Me.飛行場TextBox = New System.Windows.Forms.TextBox
        Me.防御施設 = New System.Windows.Forms.Label
        Me.泊地 = New System.Windows.Forms.Label
        Me.平地 = New System.Windows.Forms.Label
        Me.飛行場 = New System.Windows.Forms.Label
        Me.支配国識別フィルターCheckBox = New System.Windows.Forms.CheckBox
        Me.支配国名ComboBox = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.根拠地整備アドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.根拠地整備データバイト数TextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.根拠地ComboBox = New System.Windows.Forms.ComboBox
        Me.根拠地 = New System.Windows.Forms.Label
        Me.シナリオ名Box = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.日本磁気魚雷TextBox = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.科学技術開発メッセージTextBox = New System.Windows.Forms.TextBox
        Me.核兵器技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.ソナー技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.シュノーケル技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.液化石炭技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.レーダー技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.ＶＴヒューズ技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.磁気魚雷技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.設定値TextBox = New System.Windows.Forms.TextBox
        Me.残りポイントTextBox = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.科学技術開発キャンセルButton = New System.Windows.Forms.Button
        Me.科学技術開発決定Button = New System.Windows.Forms.Button
        Me.技術差核兵器TextBox = New System.Windows.Forms.TextBox
        Me.技術差ソナーTextBox = New System.Windows.Forms.TextBox
        Me.技術差シュノーケルTextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更鉄TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更速度TextBox = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.航空機性能変更機種フィルターCheckBox = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.技術差液化石炭TextBox = New System.Windows.Forms.TextBox
        Me.技術差レーダーTextBox = New System.Windows.Forms.TextBox
        Me.技術差ＶＴヒューズTextBox = New System.Windows.Forms.TextBox
        Me.技術差磁気魚雷TextBox = New System.Windows.Forms.TextBox
        Me.アメリカ核兵器TextBox = New System.Windows.Forms.TextBox
        Me.アメリカソナーTextBox = New System.Windows.Forms.TextBox
        Me.アメリカシュノーケルTextBox = New System.Windows.Forms.TextBox
        Me.アメリカ液化石炭TextBox = New System.Windows.Forms.TextBox
        Me.アメリカレーダーTextBox = New System.Windows.Forms.TextBox
        Me.アメリカＶＴヒューズTextBox = New System.Windows.Forms.TextBox
        Me.アメリカ磁気魚雷TextBox = New System.Windows.Forms.TextBox
        Me.日本核兵器TextBox = New System.Windows.Forms.TextBox
        Me.日本ソナーTextBox = New System.Windows.Forms.TextBox
        Me.日本シュノーケルTextBox = New System.Windows.Forms.TextBox
        Me.日本液化石炭TextBox = New System.Windows.Forms.TextBox
        Me.日本レーダーTextBox = New System.Windows.Forms.TextBox
        Me.日本ＶＴヒューズTextBox = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label71 = New System.Windows.Forms.Label
        Me.科学技術設定値アドレスTextBox = New System.Windows.Forms.TextBox
        Me.科学技術米国アドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.科学技術日本アドレスTextBox = New System.Windows.Forms.TextBox
        Me.科学技術ポイントアドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.航空機性能変更軍フィルターCheckBox = New System.Windows.Forms.CheckBox
        Me.航空機性能変更軍ComboBox = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.航空機性能変更航空機名称ComboBox = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.航空機性能変更設計TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更PictureBox = New System.Windows.Forms.PictureBox
        Me.航空機性能変更メッセージTextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更機種ComboBox = New System.Windows.Forms.ComboBox
        Me.航空機性能変更キャンセルButton = New System.Windows.Forms.Button
        Me.航空機性能変更ＯＫButton = New System.Windows.Forms.Button
        Me.航空機性能変更攻爆TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更防戦TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更防爆TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更攻戦TextBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.哨戒高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.哨戒ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.哨戒航続距離TextBox = New System.Windows.Forms.TextBox
        Me.哨戒命中TextBox = New System.Windows.Forms.TextBox
        Me.哨戒弾数TextBox = New System.Windows.Forms.TextBox
        Me.哨戒爆弾TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更哨戒Label = New System.Windows.Forms.Label
        Me.装備２高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.装備２ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.装備２航続距離TextBox = New System.Windows.Forms.TextBox
        Me.装備２命中TextBox = New System.Windows.Forms.TextBox
        Me.装備２弾数TextBox = New System.Windows.Forms.TextBox
        Me.装備２爆弾TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更装備２Label = New System.Windows.Forms.Label
        Me.装備１高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.装備１ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.装備１航続距離TextBox = New System.Windows.Forms.TextBox
        Me.装備１命中TextBox = New System.Windows.Forms.TextBox
        Me.装備１弾数TextBox = New System.Windows.Forms.TextBox
        Me.装備１爆弾TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更装備１Label = New System.Windows.Forms.Label
        Me.偵察高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.偵察ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.偵察航続距離TextBox = New System.Windows.Forms.TextBox
        Me.偵察命中TextBox = New System.Windows.Forms.TextBox
        Me.偵察弾数TextBox = New System.Windows.Forms.TextBox
        Me.偵察爆弾TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更偵察Label = New System.Windows.Forms.Label
        Me.移動高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.移動ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.移動航続距離TextBox = New System.Windows.Forms.TextBox
        Me.移動命中TextBox = New System.Windows.Forms.TextBox
        Me.移動弾数TextBox = New System.Windows.Forms.TextBox
        Me.移動爆弾TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更移動Label = New System.Windows.Forms.Label
        Me.航空機性能変更高々度性能Label = New System.Windows.Forms.Label
        Me.航空機性能変更ガソリンLabel = New System.Windows.Forms.Label
        Me.航空機性能変更航続距離Label = New System.Windows.Forms.Label
        Me.航空機性能変更命中Label = New System.Windows.Forms.Label
        Me.航空機性能変更弾数Label = New System.Windows.Forms.Label
        Me.航空機性能変更爆弾Label = New System.Windows.Forms.Label
        Me.航空機性能変更インデックスTextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更アドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.航空機性能変更必要完成度TextBox = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.航空機性能変更整備TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更生産TextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.航空機性能変更アルミTextBox = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.航空機整備ラインGroupBox = New System.Windows.Forms.GroupBox
        Me.整備ライン廃棄Button = New System.Windows.Forms.Button
        Me.整備ライン整備完了Button = New System.Windows.Forms.Button
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.航空機整備ライン整備5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備1TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備メッセージTextBox = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.航空機整備軍CheckBox = New System.Windows.Forms.CheckBox
        Me.航空機整備軍ComboBox = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.航空機整備機種CheckBox = New System.Windows.Forms.CheckBox
        Me.航空機整備機種ComboBox = New System.Windows.Forms.ComboBox
        Me.航空機整備インデックスTextBox = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.航空機整備配置Button = New System.Windows.Forms.Button
        Me.航空機整備廃棄Button = New System.Windows.Forms.Button
        Me.航空機整備航空機名ComboBox = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.航空機整備アドレスTextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数14TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数13TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数12TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数14TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数11TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数10TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数9TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数13TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数12TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数11TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数10TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数9TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数6TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数6TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数1TextBox = New System.Windows.Forms.TextBox
        Me.ライン15Label = New System.Windows.Forms.Label
        Me.ライン14Label = New System.Windows.Forms.Label
        Me.ライン13Label = New System.Windows.Forms.Label
        Me.ライン12Label = New System.Windows.Forms.Label
        Me.ライン11Label = New System.Windows.Forms.Label
        Me.ライン10Label = New System.Windows.Forms.Label
        Me.ライン9Label = New System.Windows.Forms.Label
        Me.ライン8Label = New System.Windows.Forms.Label
        Me.ライン7Label = New System.Windows.Forms.Label
        Me.ライン6Label = New System.Windows.Forms.Label
        Me.ライン5Label = New System.Windows.Forms.Label
        Me.ライン4Label = New System.Windows.Forms.Label
        Me.ライン3Label = New System.Windows.Forms.Label
        Me.ライン2Label = New System.Windows.Forms.Label
        Me.ライン1Label = New System.Windows.Forms.Label
        Me.ライン0Label = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.航空機整備キャンセルButton = New System.Windows.Forms.Button
        Me.航空機整備決定Button = New System.Windows.Forms.Button
        Me.航空機整備要整備機数8TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数8TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数7TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数7TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数15TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数15TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数1TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名15TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名14TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名13TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名12TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名11TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名10TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名9TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名8TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名7TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名6TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名1TextBox = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.航空機整備根拠地名ComboBox = New System.Windows.Forms.ComboBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.艦艇性能変更CheckBox1 = New System.Windows.Forms.CheckBox
        Me.艦艇性能変更TextBox21 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.艦艇性能変更TextBox19 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.艦艇性能変更TextBox20 = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.艦艇性能変更GroupBox0 = New System.Windows.Forms.GroupBox
        Me.艦艇性能変更RadioButton0 = New System.Windows.Forms.RadioButton
        Me.艦艇性能変更RadioButton3 = New System.Windows.Forms.RadioButton
        Me.艦艇性能変更RadioButton1 = New System.Windows.Forms.RadioButton
        Me.艦艇性能変更RadioButton2 = New System.Windows.Forms.RadioButton
        Me.艦艇性能変更TextBox15 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更PictureBox = New System.Windows.Forms.PictureBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.艦艇性能変更TextBox16 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox18 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox17 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更Button1 = New System.Windows.Forms.Button
        Me.艦艇性能変更Button0 = New System.Windows.Forms.Button
        Me.艦艇性能変更CheckBox0 = New System.Windows.Forms.CheckBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.艦艇性能変更TextBox14 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox13 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox12 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox11 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox10 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox9 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox8 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox7 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox6 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox5 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox4 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox3 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox2 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox1 = New System.Windows.Forms.TextBox
        Me.艦艇性能変更TextBox0 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.艦艇性能変更ComboBox2 = New System.Windows.Forms.ComboBox
        Me.艦艇性能変更ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.航空機生産GroupBox1 = New System.Windows.Forms.GroupBox
        Me.航空機生産TextBox10 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.航空機生産TextBox9 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.航空機生産TextBox11 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.航空機生産TextBox12 = New System.Windows.Forms.TextBox
        Me.航空機生産GroupBox3 = New System.Windows.Forms.GroupBox
        Me.航空機生産TextBox13 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox15 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.航空機生産GroupBox0 = New System.Windows.Forms.GroupBox
        Me.航空機生産TextBox0 = New System.Windows.Forms.TextBox
        Me.航空機生産地選択RadioButton2 = New System.Windows.Forms.RadioButton
        Me.航空機生産地選択RadioButton1 = New System.Windows.Forms.RadioButton
        Me.航空機生産Line15Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line14Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line13Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line12Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line11Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line10Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line9Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line7Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line6Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line5Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line4Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line3Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line2Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line1Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line15Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line14Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line13Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line12Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line11Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line10Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line9Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line7Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line6Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line5Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line4Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line3Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line2Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line1Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line8Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line0Box1 = New System.Windows.Forms.TextBox
        Me.航空機生産Line0Box0 = New System.Windows.Forms.TextBox
        Me.航空機生産Line8Box0 = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.航空機生産GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.航空機生産TextBox1 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox2 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.航空機生産TextBox8 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox6 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox4 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.航空機生産TextBox5 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox7 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line0Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産TextBox17 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.航空機生産TextBox16 = New System.Windows.Forms.TextBox
        Me.航空機生産Line14Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line13Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line12Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line14Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line11Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line10Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line9Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line13Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line12Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line11Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line10Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line9Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line6Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line5Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line4Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line3Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line2Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line6Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line5Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line4Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line3Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line2Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line1Box3 = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.航空機生産キャンセルButton = New System.Windows.Forms.Button
        Me.航空機生産決定Button = New System.Windows.Forms.Button
        Me.航空機生産Line8Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line8Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line7Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line7Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line15Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line15Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line1Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line0Box4 = New System.Windows.Forms.TextBox
        Me.航空機生産Line0Box3 = New System.Windows.Forms.TextBox
        Me.航空機生産Line15Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line14Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line13Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line12Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line11Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line10Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line9Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line8Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line7Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line6Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line5Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line4Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line3Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line2Box2 = New System.Windows.Forms.TextBox
        Me.航空機生産Line1Box2 = New System.Windows.Forms.TextBox
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.名前を付けて保存AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.上書き保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.検索SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.インデックスIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.内容CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.カスタマイズCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.オプションOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.開くOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.上書き保存SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.名前を付けて保存AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.終了XToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.潜水艦設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.対潜設定offToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.魚雷設定offToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.航空機搭載機数設定offToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.航空機性能変更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WildSettingOnMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.内容CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.インデックスIToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.検索SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.バージョン情報AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.根拠地索敵ラインPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.航空機性能変更PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.航空機整備ラインGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.艦艇性能変更GroupBox0.SuspendLayout()
        CType(Me.艦艇性能変更PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.航空機生産GroupBox1.SuspendLayout()
        Me.航空機生産GroupBox3.SuspendLayout()
        Me.航空機生産GroupBox0.SuspendLayout()
        Me.航空機生産GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        '天候選択74_Label
        '
        Me.天候選択74_Label.AutoSize = True
        Me.天候選択74_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択74_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択74_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択74_Label.Location = New System.Drawing.Point(572, 337)
        Me.天候選択74_Label.Name = "天候選択74_Label"
        Me.天候選択74_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択74_Label.TabIndex = 40
        Me.天候選択74_Label.Text = "晴天"
        '
        '天候選択64_Label
        '
        Me.天候選択64_Label.AutoSize = True
        Me.天候選択64_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択64_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択64_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択64_Label.Location = New System.Drawing.Point(493, 337)
        Me.天候選択64_Label.Name = "天候選択64_Label"
        Me.天候選択64_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択64_Label.TabIndex = 39
        Me.天候選択64_Label.Text = "晴天"
        '
        '天候選択54_Label
        '
        Me.天候選択54_Label.AutoSize = True
        Me.天候選択54_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択54_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択54_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択54_Label.Location = New System.Drawing.Point(411, 337)
        Me.天候選択54_Label.Name = "天候選択54_Label"
        Me.天候選択54_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択54_Label.TabIndex = 38
        Me.天候選択54_Label.Text = "晴天"
        '
        '天候選択44_Label
        '
        Me.天候選択44_Label.AutoSize = True
        Me.天候選択44_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択44_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択44_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択44_Label.Location = New System.Drawing.Point(332, 337)
        Me.天候選択44_Label.Name = "天候選択44_Label"
        Me.天候選択44_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択44_Label.TabIndex = 37
        Me.天候選択44_Label.Text = "晴天"
        '
        '天候選択34_Label
        '
        Me.天候選択34_Label.AutoSize = True
        Me.天候選択34_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択34_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択34_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択34_Label.Location = New System.Drawing.Point(253, 337)
        Me.天候選択34_Label.Name = "天候選択34_Label"
        Me.天候選択34_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択34_Label.TabIndex = 36
        Me.天候選択34_Label.Text = "晴天"
        '
        '天候選択24_Label
        '
        Me.天候選択24_Label.AutoSize = True
        Me.天候選択24_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択24_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択24_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択24_Label.Location = New System.Drawing.Point(174, 337)
        Me.天候選択24_Label.Name = "天候選択24_Label"
        Me.天候選択24_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択24_Label.TabIndex = 35
        Me.天候選択24_Label.Text = "晴天"
        '
        '天候選択14_Label
        '
        Me.天候選択14_Label.AutoSize = True
        Me.天候選択14_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択14_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択14_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択14_Label.Location = New System.Drawing.Point(95, 337)
        Me.天候選択14_Label.Name = "天候選択14_Label"
        Me.天候選択14_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択14_Label.TabIndex = 34
        Me.天候選択14_Label.Text = "晴天"
        '
        '天候選択04_Label
        '
        Me.天候選択04_Label.AutoSize = True
        Me.天候選択04_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択04_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択04_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択04_Label.Location = New System.Drawing.Point(16, 337)
        Me.天候選択04_Label.Name = "天候選択04_Label"
        Me.天候選択04_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択04_Label.TabIndex = 33
        Me.天候選択04_Label.Text = "晴天"
        '
        '天候選択73_Label
        '
        Me.天候選択73_Label.AutoSize = True
        Me.天候選択73_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択73_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択73_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択73_Label.Location = New System.Drawing.Point(572, 258)
        Me.天候選択73_Label.Name = "天候選択73_Label"
        Me.天候選択73_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択73_Label.TabIndex = 32
        Me.天候選択73_Label.Text = "晴天"
        '
        '天候選択63_Label
        '
        Me.天候選択63_Label.AutoSize = True
        Me.天候選択63_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択63_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択63_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択63_Label.Location = New System.Drawing.Point(493, 258)
        Me.天候選択63_Label.Name = "天候選択63_Label"
        Me.天候選択63_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択63_Label.TabIndex = 31
        Me.天候選択63_Label.Text = "晴天"
        '
        '天候選択53_Label
        '
        Me.天候選択53_Label.AutoSize = True
        Me.天候選択53_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択53_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択53_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択53_Label.Location = New System.Drawing.Point(411, 258)
        Me.天候選択53_Label.Name = "天候選択53_Label"
        Me.天候選択53_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択53_Label.TabIndex = 30
        Me.天候選択53_Label.Text = "晴天"
        '
        '天候選択43_Label
        '
        Me.天候選択43_Label.AutoSize = True
        Me.天候選択43_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択43_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択43_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択43_Label.Location = New System.Drawing.Point(332, 258)
        Me.天候選択43_Label.Name = "天候選択43_Label"
        Me.天候選択43_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択43_Label.TabIndex = 29
        Me.天候選択43_Label.Text = "晴天"
        '
        '天候選択33_Label
        '
        Me.天候選択33_Label.AutoSize = True
        Me.天候選択33_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択33_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択33_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択33_Label.Location = New System.Drawing.Point(253, 258)
        Me.天候選択33_Label.Name = "天候選択33_Label"
        Me.天候選択33_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択33_Label.TabIndex = 28
        Me.天候選択33_Label.Text = "晴天"
        '
        '天候選択23_Label
        '
        Me.天候選択23_Label.AutoSize = True
        Me.天候選択23_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択23_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択23_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択23_Label.Location = New System.Drawing.Point(174, 258)
        Me.天候選択23_Label.Name = "天候選択23_Label"
        Me.天候選択23_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択23_Label.TabIndex = 27
        Me.天候選択23_Label.Text = "晴天"
        '
        '天候選択13_Label
        '
        Me.天候選択13_Label.AutoSize = True
        Me.天候選択13_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択13_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択13_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択13_Label.Location = New System.Drawing.Point(95, 258)
        Me.天候選択13_Label.Name = "天候選択13_Label"
        Me.天候選択13_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択13_Label.TabIndex = 26
        Me.天候選択13_Label.Text = "晴天"
        '
        '天候選択03_Label
        '
        Me.天候選択03_Label.AutoSize = True
        Me.天候選択03_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択03_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択03_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択03_Label.Location = New System.Drawing.Point(16, 258)
        Me.天候選択03_Label.Name = "天候選択03_Label"
        Me.天候選択03_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択03_Label.TabIndex = 25
        Me.天候選択03_Label.Text = "晴天"
        '
        '天候選択72_Label
        '
        Me.天候選択72_Label.AutoSize = True
        Me.天候選択72_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択72_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択72_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択72_Label.Location = New System.Drawing.Point(572, 183)
        Me.天候選択72_Label.Name = "天候選択72_Label"
        Me.天候選択72_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択72_Label.TabIndex = 24
        Me.天候選択72_Label.Text = "晴天"
        '
        '天候選択62_Label
        '
        Me.天候選択62_Label.AutoSize = True
        Me.天候選択62_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択62_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択62_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択62_Label.Location = New System.Drawing.Point(493, 183)
        Me.天候選択62_Label.Name = "天候選択62_Label"
        Me.天候選択62_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択62_Label.TabIndex = 23
        Me.天候選択62_Label.Text = "晴天"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(335, 28)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 15)
        Me.Label51.TabIndex = 88
        Me.Label51.Text = "米国"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(240, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(37, 15)
        Me.Label52.TabIndex = 87
        Me.Label52.Text = "日本"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(140, 305)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 15)
        Me.Label53.TabIndex = 86
        Me.Label53.Text = "残り"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(120, 238)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 15)
        Me.Label54.TabIndex = 85
        Me.Label54.Text = "核兵器"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(130, 208)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(42, 15)
        Me.Label55.TabIndex = 84
        Me.Label55.Text = "ソナー"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(110, 178)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(75, 15)
        Me.Label56.TabIndex = 83
        Me.Label56.Text = "シュノーケル"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(115, 148)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 15)
        Me.Label57.TabIndex = 82
        Me.Label57.Text = "液化石炭"
        '
        '天候選択52_Label
        '
        Me.天候選択52_Label.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
