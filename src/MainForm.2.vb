' Holds the main form's shared state: integer flags, selection indices, user input values,
' fixed-size lookup arrays, and fixed numbers named as addresses and block sizes. All of it is
' instance fields set when the form is built. Every field is Public and none is ReadOnly or Const,
' so any code holding the form can read or overwrite any of them. Field initializers run in
' declaration order before the body of New, so InitializeComponent already sees these values.
' Dispose releases the components container only when disposing is True, and then always calls the
' base Form's Dispose.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '現在の Windows フォーム デザイナーで必要です。

    Public 目的ファイルオープン As Int32 = 0
    Public ファーストファイルオープン As Int32 = 0

    ''' <summary>
    ''' VB array bounds are upper indices, so (13) gives 14 slots, 0 through 13; the same rule
    ''' applies to every array below.
    ''' </summary>
    Public シナリオ(13) As String

    ''' <summary>
    ''' Each of the four Byte fields carries its own As clause and starts at 0; a value above 255
    ''' cannot be stored in them.
    ''' </summary>
    Public バイト１ As Byte = 0, バイト２ As Byte = 0, バイト３ As Byte = 0, バイト４ As Byte = 0


    ''' <summary>
    ''' These flags are plain Int32 values starting at 0, not Booleans, so any nonzero value is
    ''' possible.
    ''' </summary>
    Public 根拠地整備表示数値変更フラッグ As Int32 = 0
    Public 天候選択表示数値変更フラッグ As Int32 = 0
    Public 科学技術開発表示数値変更フラッグ As Int32 = 0
    Public 航空機性能変更表示数値変更フラッグ As Int32 = 0
    Public 根拠地航空機整備表示数値変更フラッグ As Int32 = 0

    Public 太平洋マップ As Int32 = 0

    Public 支配国名(4) As String
    ''' <summary>
    ''' The 132 names here line up with the second dimension of the index array below, which has 4
    ''' rows per name, (3, 131); 根拠地バッファ has the same 4 by 132 shape.
    ''' </summary>
    Public 根拠地名太平洋マップ(131) As String
    Public 根拠地名西海岸マップ(39) As String
    Public 根拠地名太平洋マップインデックス(3, 131) As Int32
    Public 根拠地名西海岸マップインデックス(3, 39) As Int32
    ''' <summary>
    ''' Its 5 columns, 0 to 4, match the 5 slots of 支配国名.
    ''' </summary>
    Public 連合国5カ国根拠地マップインデックス(3, 4) As Int32
    Public 支配国フィルターチェック As Int32 = 0
    Public 根拠地バッファ(3, 131) As Int32


    Public 入力数字 As Int32 = 0
    Public FormNumber As Int32 = 0

    Public 入力文字 As String = ""

    Public ナシカラあり As Int32 = 0
    Public オリジナルファイルサイズ As Int32 = 989625
    Public ファイルサイズの差フラッグ As Int32 = 0

    Public このデータは扱えないフラッグ As Int32 = 0

    Public データ増加変動第1エリア As Int32 = 0
    Public データ増加変動第2エリア As Int32 = 0
    Public データ増加変動第3エリア As Int32 = 0
    Public データ増加変動第4エリア As Int32 = 0

    Public 航空機データ起点インデックス As Int32 = 47

    Public 航空機名(80) As String
    ''' <summary>
    ''' Holds 3 UInt32 rows for each of the 81 names in 航空機名; the buffer on the next line has the
    ''' identical 3 by 81 shape.
    ''' </summary>
    Public 航空機名インデックス(2, 80) As UInt32
    Public 航空機名インデックスバッファ(2, 80) As UInt32

    Public 根拠地起点インデックス As Int32 = 27310
    Public 根拠地インデックス As UInt32 = 根拠地起点インデックス

    Public 根拠地データブロック As Int32 = 482

    Public 連合国5カ国根拠地起点インデックス As Int32 = 90934
    Public 連合国5カ国根拠地起点インデックス西海岸マップ As Int32 = 43698

    Public 西海岸マップ隠れ根拠地起点インデックス As Int32 = 46108

    ''' <summary>
    ''' These fields are declared As Object, so they hold boxed Integer values and any arithmetic on
    ''' them is bound at run time; under Option Strict On such arithmetic would not compile without
    ''' a conversion.
    ''' </summary>
    Public 日本軍艦艇データオリジナルアドレス As Object = 157924, 日本軍同型艦データオリジナルアドレス As Object = 450216, 連合軍艦艇データオリジナルアドレス As Object = 450515
    Public 日本軍艦隊データオリジナルアドレス As Object = 897136, 連合軍艦隊データオリジナルアドレス As Object = 905476


    Public 日本軍艦隊インデックスアドレス(1, 14) As Int32
    Public 日本軍艦隊名(14) As String

    Public 艦隊データブロック As Int32 = 256

    Public 日本軍潜水艦隊データオリジナルアドレス As Object = 913816, 連合軍潜水艦隊データオリジナルアドレス As Object = 915076

    Public 造船所データオリジナルアドレス As Object = 916336

    Public 航空機開発終了フラッグデータエリア海軍機オリジナルアドレス As Object = 919803, 航空機開発終了フラッグデータエリア陸軍機オリジナルアドレス As Object = 920970
    Public 航空機開発終了フラッグデータブロック As Int32 = 25

    Public 航空機生産ラインデータオリジナルアドレス As Object = 920130

    Public 日本軍航空命令データオリジナルアドレス As Object = 927996
    Public 日本軍航空命令データブロック As Int32 = 89

    ''' <summary>
    ''' Being UInt32, these inputs reject negatives: converting a negative Int32 into one throws
    ''' OverflowException under default overflow checking.
    ''' </summary>
    Public 飛行場入力値 As UInt32 = 0
    Public 平地入力値 As UInt32 = 0
    Public 泊地入力値 As UInt32 = 0
    Public 泊地表示値ストリング As String = ""
    Public 防御施設入力値 As UInt32 = 0
    Public 工場種類入力値 As UInt32 = 0
    Public 工場種類入力値ストリング As String = ""
    Public 工場最大能力入力値 As UInt32 = 0
    Public 工場現在能力入力値 As UInt32 = 0
    Public 資源種類入力値 As UInt32 = 0
    Public 資源種類入力値ストリング As String = ""
    Public 資源生産入力値 As UInt32 = 0
    Public 戦闘部隊入力値 As UInt32 = 0
    Public 設営部隊入力値 As UInt32 = 0
    Public 整備部隊入力値 As UInt32 = 0
    Public 食料入力値 As UInt32 = 0
    Public 原油入力値 As UInt32 = 0
    Public 鉄鉱石入力値 As UInt32 = 0
    Public ボーキサイト入力値 As UInt32 = 0
    Public 石炭入力値 As UInt32 = 0
    Public 弾薬入力値 As UInt32 = 0
    Public 重油入力値 As UInt32 = 0
    Public ガソリン入力値 As UInt32 = 0
    Public 鉄入力値 As UInt32 = 0
    Public アルミ入力値 As UInt32 = 0
    Public 戦闘機練度４入力値 As UInt32 = 0
    Public 戦闘機練度３入力値 As UInt32 = 0
    Public 戦闘機練度２入力値 As UInt32 = 0
    Public 戦闘機練度１入力値 As UInt32 = 0
    Public 爆撃機練度４入力値 As UInt32 = 0
    Public 爆撃機練度３入力値 As UInt32 = 0
    Public 爆撃機練度２入力値 As UInt32 = 0
    Public 爆撃機練度１入力値 As UInt32 = 0

    Public 根拠地索敵ライン(11) As Int32

    Public 天候晴天 As Int32 = 0
    ''' <summary>
    ''' The weather values rise in steps of 8, from 0 for 晴天 to 64 for しけ, nine values in all.
    ''' </summary>
    Public 天候雨 As Int32 = 8
    Public 天候豪雨 As Int32 = 16
    Public 天候スコール As Int32 = 24
    Public 天候霧 As Int32 = 32
    Public 天候雪 As Int32 = 40
    Public 天候吹雪 As Int32 = 48
    Public 天候台風 As Int32 = 56
    Public 天候しけ As Int32 = 64

    Public 天候データオリジナルアドレス As Object = 951952
    Public 天候作動スイッチオリジナルアドレス As Object = 951840
    Public 天候表示スイッチオリジナルアドレス As Object = 951904

    ''' <summary>
    ''' Its first dimension has nine slots, 0 through 8, the same count as the nine weather values
    ''' above, with 5 columns each.
    ''' </summary>
    Public 天候レベル(8, 4) As Int32
    Public 天候文字変更フラッグ格納庫(39) As Int32
    Public 天候Ｘ座標格納庫(8) As Int32

    Public 天候表示スイッチ As Int32 = 0
    Public 天候作動スイッチ As Int32 = 0

    ''' <summary>
    ''' Unlike the Object-typed addresses, these are Int32, so expressions using them are
    ''' type-checked at compile time.
    ''' </summary>
    Public 科学技術データオリジナルアドレス As Int32 = 917134
    Public 科学技術開発ポイントオリジナルアドレス As Int32 = 917162
    Public 科学技術開発残りポイントオリジナルアドレス As Int32 = 951868

    Public 科学技術開発データ(6, 1), 科学技術開発データ入力値(6, 1) As Int32
    ''' <summary>
    ''' Byte slots limit each of the 7 points to 0–255.
    ''' </summary>
    Public 科学技術開発ポイント(6) As Byte
    Public 科学技術開発ポイントバックカラー変更フラッグ(6) As Int32

    Public 軍(1) As String
    Public 機種(2, 13) As String
    Public 機種コード(2, 13) As Int32
    ''' <summary>
    ''' Starts at -1, which is outside every array index, so it can be told apart from a selection
    ''' of the first item at index 0.
    ''' </summary>
    Public 軍選択 As Int32 = -1
    Public 機種選択 As Int32 = -1

    Public 航空機性能変更軍フィルターチェック As Int32 = 0
    Public 航空機性能変更機種フィルターチェック As Int32 = 0
    Public 航空機性能変更機種入力値 As Int32 = 0
    Public 航空機性能変更軍入力値 As Int32 = 0
    Public 航空機性能変更速度入力値 As Int32 = 0
    Public 航空機性能変更鉄入力値 As Int32 = 0
    Public 航空機性能変更アルミ入力値 As Int32 = 0
    Public 航空機性能変更生産入力値 As Int32 = 0
    Public 航空機性能変更整備入力値 As Int32 = 0
    Public 航空機性能変更攻爆入力値 As Int32 = 0
    Public 航空機性能変更攻戦入力値 As Int32 = 0
    Public 航空機性能変更防爆入力値 As Int32 = 0
    Public 航空機性能変更防戦入力値 As Int32 = 0

    Public 移動爆弾入力値 As Int32 = 0
    Public 移動弾数入力値 As Int32 = 0
    Public 移動命中入力値 As Int32 = 0
    Public 移動航続距離入力値 As Int32 = 0
    Public 移動ガソリン入力値 As Int32 = 0
    Public 移動高々度性能入力値 As Int32 = 0

    Public 偵察爆弾入力値 As Int32 = 0
    Public 偵察弾数入力値 As Int32 = 0
    Public 偵察命中入力値 As Int32 = 0
    Public 偵察航続距離入力値 As Int32 = 0
    Public 偵察ガソリン入力値 As Int32 = 0
    Public 偵察高々度性能入力値 As Int32 = 0

    Public 装備１爆弾入力値 As Int32 = 0
    Public 装備１弾数入力値 As Int32 = 0
    Public 装備１命中入力値 As Int32 = 0
    Public 装備１航続距離入力値 As Int32 = 0
    Public 装備１ガソリン入力値 As Int32 = 0
    Public 装備１高々度性能入力値 As Int32 = 0
    Public 装備２爆弾入力値 As Int32 = 0
    Public 装備２弾数入力値 As Int32 = 0
    Public 装備２命中入力値 As Int32 = 0
    Public 装備２航続距離入力値 As Int32 = 0
    Public 装備２ガソリン入力値 As Int32 = 0
    Public 装備２高々度性能入力値 As Int32 = 0

    Public 哨戒爆弾入力値 As Int32 = 0
    Public 哨戒弾数入力値 As Int32 = 0
    Public 哨戒命中入力値 As Int32 = 0
    Public 哨戒航続距離入力値 As Int32 = 0
    Public 哨戒ガソリン入力値 As Int32 = 0
    Public 哨戒高々度性能入力値 As Int32 = 0


    Public 航空機性能変更必要完成度入力値 As Int32 = 0

    Public 航空機シルエットデータ確認フラッグ As Int32 = 0


    Public 整備ライン表示数値変更フラッグ As Int32 = 0

    Public 航空機整備ラインモードフラッグ As Int32 = 0
    Public 航空機整備軍フィルターチェック As Int32 = 0
    Public 航空機整備機種フィルターチェック As Int32 = 0

    Public 航空機整備軍(1) As String

    Public 選択TextBoxラインカラーbox(3, 15) As Int32
    Public 選択フェイズBoxラインカラーbox(5) As Int32

    Public CursorX As Int32 = 0
    Public CursorY As Int32 = 0

    Public 選択航空機ライン入力フラッグ As Int32 = 0
    Public 選択フェイズライン入力フラッグ As Int32 = 0

    Public 航空機整備ライン(7, 15) As Int32
    ''' <summary>
    ''' Has 11 rows of 16, one row more than... and its 11-row first dimension matches the 11 slots
    ''' of 仮保存整備ライン.
    ''' </summary>
    Public 航空機整備バッファライン(10, 15) As Int32

    Public 整備ライン航空機名(15) As String

    Public 要整備機数(15) As Int32

    Public 仮保存航空機ラインカラー As Int32 = 0
    Public 仮保存稼動機数ラインカラー As Int32 = 0
    Public 仮保存要整備機数ラインカラー As Int32 = 0

    Public 仮保存稼動機数 As Int32 = 0
    Public 仮保存要整備機数 As Int32 = 0
    Public SavedAircraftId As Int32 = 0

    Public AircraftLineMaxInputCount As Int32 = 1000

    Public 仮保存整備ライン(10) As Int32

    Public 日本軍空母クラスデータオリジナルアドレス As Object = 18047
    Public 日本軍戦闘艦クラスデータオリジナルアドレス As Object = 18822
    Public 日本軍商船クラスデータオリジナルアドレス As Object = 20682
    Public 日本軍潜水艦クラスデータオリジナルアドレス As Object = 23627

    ''' <summary>
    ''' The type-name arrays hold 25, 60, 11 and 4 entries in 2 rows; each has a matching class
    ''' index array of the same shape below.
    ''' </summary>
    Public 日本軍タイプ空母(1, 24) As String
    Public 日本軍タイプ戦闘艦(1, 59) As String
    Public 日本軍タイプ潜水艦(1, 10) As String
    Public 日本軍タイプ商船(1, 3) As String

    Public 空母クラスインデックス(1, 24) As Int32
    Public 戦闘艦クラスインデックス(1, 59) As Int32
    Public 潜水艦クラスインデックス(1, 10) As Int32
    Public 商船クラスインデックス(1, 3) As Int32

    Public 日本軍艦型データ1ブロック31バイト As Int32 = 31
    Public 日本軍潜水艦データ1ブロック21バイト As Int32 = 21

    ''' <summary>
    ''' Its 2 by 60 shape equals the largest type array, 戦闘艦, so it can hold any of the four.
    ''' </summary>
    Public 艦艇性能変更インデックスバッファ(1, 59) As Int32
    Public 艦艇性能変更タイプセレクト As Int32 = -1
    Public 艦艇性能変更重油入力値 As Int32 = 0
    Public 艦艇性能変更燃費入力値 As Int32 = 0
    Public 艦艇性能変更航続距離入力値 As Int32 = 0
    Public 艦艇性能変更移動入力値 As Int32 = 0
    Public 艦艇性能変更速力入力値 As Int32 = 0
    Public 艦艇性能変更規模入力値 As Int32 = 0
    Public 艦艇性能変更対艦攻入力値 As Int32 = 0
    Public 艦艇性能変更対艦防入力値 As Int32 = 0
    Public 艦艇性能変更対空攻入力値 As Int32 = 0
    Public 艦艇性能変更対潜対空防入力値 As Int32 = 0
    Public 艦艇性能変更魚雷対潜入力値 As Int32 = 0
    Public 艦艇性能変更魚雷入力値 As Int32 = 0
    Public 艦艇性能変更整備力入力値 As Int32 = 0
    Public 艦艇性能変更ガソリン入力値 As Int32 = 0
    Public 艦艇性能変更航空機搭載機数1入力値 As Int32 = 0
    Public 艦艇性能変更航空機搭載機数2入力値 As Int32 = 0
    Public 艦艇性能変更艦船建造速度入力値 As Int32 = 0
    Public 艦艇性能変更表示数値変更フラッグ As Int32 = 0

    Public 同型艦クラス建造スイッチオリジナルアドレス As Int32 = 951852
    Public 同型艦クラス建造スイッチ As Int32 = 0

    Public 艦船建造速度スイッチオリジナルアドレス As Int32 = 951876
    Public 艦艇シルエットデータ確認フラッグ As Int32 = 0

    Public 航空機生産表示数値変更フラッグ As Int32 = 0

    ''' <summary>
    ''' Holds the same number as 航空機生産ラインデータオリジナルアドレス; they are separate fields, so changing one
    ''' leaves the other as it was.
    ''' </summary>
    Public 航空機生産名古屋工場オリジナルアドレス As Int32 = 920130
    Public 航空機生産前橋工場オリジナルアドレス As Int32 = 921297
    Public 航空機工場能力増加ポイントオリジナルアドレス As Int32 = 951880

    ''' <summary>
    ''' Each factory uses three 9 by 16 arrays of the same shape: live indices, a buffer, and a
    ''' change area.
    ''' </summary>
    Public 航空機生産名古屋工場ラインインデックス(8, 15) As Int32
    Public 航空機生産前橋工場ラインインデックス(8, 15) As Int32

    Public 航空機生産名古屋工場ラインインデックスバッファ(8, 15) As Int32
    Public 航空機生産前橋工場ラインインデックスバッファ(8, 15) As Int32

    Public 航空機生産名古屋工場ライン変更エリア(8, 15) As Int32
    Public 航空機生産前橋工場ライン変更エリア(8, 15) As Int32

    Public 航空機生産数値変更フラッグ As Int32 = 0
    Public 航空機生産工場ラインデータ1ブロック35バイト As Int32 = 35
    Public 航空機生産工場数 As Int32 = 0
    Public 航空機工場能力増加ポイント入力値 As Int32 = 0

    ''' <summary>
    ''' Field initializers have already run when InitializeComponent starts, so designer code sees
    ''' the values set above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, hence the check; with disposing False, managed objects are
        ' left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on both paths so the base Form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
