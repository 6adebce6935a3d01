<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both production buttons are declared WithEvents, so event handlers in other parts of this
    ''' partial class can attach to their Click and other events through Handles clauses instead of
    ''' AddHandler calls.
    ''' </summary>
    Friend WithEvents 航空機生産キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents 航空機生産決定Button As System.Windows.Forms.Button
    Friend WithEvents 航空機生産Line8Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line8Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line7Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line7Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line15Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line15Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line1Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line0Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line0Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line15Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line14Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line13Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line12Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line11Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line10Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line9Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line8Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line7Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line6Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line5Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line4Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line3Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line2Box2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The group boxes, label and standalone text boxes are Friend, so other code in the same
    ''' assembly can reach them as well as this form.
    ''' </summary>
    Friend WithEvents 航空機生産GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents 航空機生産TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents 航空機生産GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 航空機生産TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents 航空機生産TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label

    '太平洋の嵐３エディターver004

    'インスタンス定数宣言場所
    Public 目的ファイルのディレクトリ As String
    ''' <summary>
    ''' These path and name strings start as Nothing until some code assigns them, so a read before
    ''' a file is opened or saved gets Nothing.
    ''' </summary>
    Public 自身のパス As String
    Public シナリオ名 As String
    Public オープンファイル名 As String
    Public セーブファイル名 As String
    ''' <summary>
    ''' As an Integer field, this selection index starts at 0 until it is set, and 0 cannot be told
    ''' apart from a real first-item selection.
    ''' </summary>
    Public 根拠地セレクト_インデックス As Integer
    ''' <summary>
    ''' SaveData and the file size fields are Int32-based. Array indexes and these sizes cap at
    ''' 2,147,483,647 bytes.
    ''' </summary>
    Public SaveData() As Byte
    ''' <summary>
    ''' The open-file size is an Integer, matching the SaveData index type.
    ''' </summary>
    Public オープンファイルサイズ As Integer
    ''' <summary>
    ''' The size difference is a signed Integer, so it can hold a negative result. For example, 100
    ''' minus 120 gives -20.
    ''' </summary>
    Public ファイルサイズの差 As Integer
    ''' <summary>
    ''' These shared fields hold a control name and a dynamic index between calls. Any handler can
    ''' overwrite them, so a reader must not assume they still hold the value from an earlier step.
    ''' </summary>
    Public Page1ControlName As String
    Public 航空機名動的インデックス As Integer
    Public 索敵基地名回答 As String                '根拠地索敵ライン根拠地リスト用　根拠地名信頼データ
    Public 索敵ライン増加数回答 As Integer     '根拠地索敵ライン根拠地リスト用　根拠地増加数信頼データ
    Public ControlName As String             'フォーム上の発見タブ要素名
    Public PageName As String                'タブの名前が入っている
    ''' <summary>
    ''' There are 40 weather fields, 天候データ00 to 天候データ74. They use the same two-digit x,y suffix as
    ''' the 天候選択 labels, so 天候データ34 pairs with 天候選択34_Label.
    ''' </summary>
    Public 天候データ00 As Integer
    Public 天候データ10 As Integer
    Public 天候データ20 As Integer
    Public 天候データ30 As Integer
    Public 天候データ40 As Integer
    Public 天候データ50 As Integer
    Public 天候データ60 As Integer
    Public 天候データ70 As Integer
    Public 天候データ01 As Integer
    Public 天候データ11 As Integer
    Public 天候データ21 As Integer
    Public 天候データ31 As Integer
    Public 天候データ41 As Integer
    Public 天候データ51 As Integer
    Public 天候データ61 As Integer
    Public 天候データ71 As Integer
    Public 天候データ02 As Integer
    Public 天候データ12 As Integer
    Public 天候データ22 As Integer
    Public 天候データ32 As Integer
    Public 天候データ42 As Integer
    Public 天候データ52 As Integer
    Public 天候データ62 As Integer
    Public 天候データ72 As Integer
    Public 天候データ03 As Integer
    Public 天候データ13 As Integer
    Public 天候データ23 As Integer
    Public 天候データ33 As Integer
    Public 天候データ43 As Integer
    Public 天候データ53 As Integer
    Public 天候データ63 As Integer
    Public 天候データ73 As Integer
    Public 天候データ04 As Integer
    Public 天候データ14 As Integer
    Public 天候データ24 As Integer
    Public 天候データ34 As Integer
    Public 天候データ44 As Integer
    Public 天候データ54 As Integer
    Public 天候データ64 As Integer
    Public 天候データ74 As Integer
    ''' <summary>
    ''' Besides the forty grid cells, one address and one value field hold weather data. The two
    ''' switch fields keep an initial switch state as an Integer rather than a Boolean.
    ''' </summary>
    Public 天候アドレス As Integer
    Public 天候データ As Integer
    Public 天候表示スイッチ初期状態 As Integer
    Public 天候作動スイッチ初期状態 As Integer
    ''' <summary>
    ''' The three development addresses are Integers, the same type SaveData uses for its indexes,
    ''' so they can index the array with no conversion.
    ''' </summary>
    Public 科学技術開発基準アドレス As Integer
    Public 科学技術開発ポイントアドレス As Integer
    Public 科学技術開発残りポイントアドレス As Integer
    ''' <summary>
    ''' This field and the total below are Byte, so they hold only 0 to 255. Converting a larger or
    ''' negative Integer into either throws OverflowException.
    ''' </summary>
    Public 科学技術開発設定ポイント入力値 As Byte       '科学技術開発の設定値
    Public 科学技術開発設定ポイント合計値 As Byte       '科学技術開発に余裕を持って振り分けることのできるポイントの総計値
    ''' <summary>
    ''' Being a Byte, the remaining points cannot go below zero. Storing a negative difference here
    ''' throws OverflowException instead of leaving a negative balance.
    ''' </summary>
    Public 科学技術開発残りポイント As Byte             '科学技術開発ポイント振り分け後の　残りのポイント
    ''' <summary>
    ''' The display index and the class index are Integer fields that start at 0.
    ''' </summary>
    Public 航空機整備航空機名インデックスナンバー表示 As Integer
    Public 艦艇性能変更クラス名動的インデックス As Integer  '艦は艦種別で分け、さらにそこからクラス別に分ける。それぞれ何隻の艦が入っているか決まっている。
    Public 同型艦クラス建造スイッチ初期状態 As Integer
    ''' <summary>
    ''' The production-site selection and the two factory capacity figures are Integers, so they
    ''' range from -2,147,483,648 to 2,147,483,647.
    ''' </summary>
    Public 航空機生産地選択 As Integer
    Public 総生産力現在工場能力 As Integer
    Public 総生産力最大工場能力 As Integer
    ''' <summary>
    ''' The iron and aluminium stock values are also signed Integers, so unlike the Byte point
    ''' fields they can hold negative amounts.
    ''' </summary>
    Public 在庫鉄 As Integer
    Public 在庫アルミ As Integer
End Class
