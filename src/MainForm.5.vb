' Loads a .DAT save file into the shared SaveData byte buffer and checks its size and file name.
' It then reads the scenario name from the buffer and, once the name is recognized, enables the
' tabs and runs the load routine of whichever tab is selected. The tab handlers and the 決定 and
' キャンセル buttons work on that buffer, and the overwrite and save-as menu items write it back whole.
' Small helpers read and write 1, 2 and 4 byte little-endian numbers at buffer offsets, and two
' splitters put a value's bytes into the shared fields バイト１ to バイト４ for callers to store.
' 目的ファイルオープン gates saving and is set only when the scenario name matches a known one.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Publicな変数"
    ''' <summary>
    ''' Holds the form's BackColor as captured at load, boxed as an Object.
    ''' </summary>
    Public フォームバックカラー As Object

#End Region


    ''' <summary>
    ''' The tabs stay disabled here and are enabled only by the open handler, after a save file with
    ''' a known scenario name has been read.
    ''' </summary>
    Private Sub 太平洋の嵐３エディターver002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.Enabled = False '//コントロールタブ禁止
        TabControl1.SelectedIndex = 0 '//根拠地整備ＴＡＢ

        Dim inst As New Control
        Dim color As Color
        color = Me.BackColor
        フォームバックカラー = color
        自身のパス = My.Application.Info.DirectoryPath '//exeファイルの位置取得
        艦艇シルエットデータ確認()
        航空機シルエットデータ確認()
        マップ_Load()

    End Sub

    ''' <summary>
    ''' Each tab index runs its own load routine when that tab is shown. The open handler repeats
    ''' this same dispatch, so a new tab needs a case in both places.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        Select Case TabControl1.SelectedIndex
            Case 0
                根拠地整備初期化()
            Case 1
                天候選択ver001_Load()
            Case 2
                科学技術開発ver001_Load()
            Case 3
                航空機性能変更ver001_Load()
            Case 4
                根拠地航空機整備ver001_Load()
            Case 5
                艦艇性能変更ver001_Load()
            Case 6
                航空機生産ver001_load()


        End Select
    End Sub


#Region "メニュー"
    ''' <summary>
    ''' The flags and the four データ増加変動 counters are reset at the start of every attempt so values
    ''' from an earlier file do not carry over.
    ''' </summary>
    Private Sub 開くOToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripMenuItem1.Click
        ファイルサイズの差フラッグ = 0
        このデータは扱えないフラッグ = 0
        データ増加変動第1エリア = 0
        データ増加変動第2エリア = 0
        データ増加変動第3エリア = 0
        データ増加変動第4エリア = 0
        Dim OpenFd1 As New OpenFileDialog
        '起動時のディレクトリを設定する（マイドキュメント,デスク.."TOP"を指定,無指定の場合はカレントディレクトリ）
        If ファーストファイルオープン = 0 Then
            OpenFd1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments '//ファーストファイルオープン時　マイドキュメントを表示
        Else
            OpenFd1.InitialDirectory = 目的ファイルのディレクトリ '//選択済みのディレクトリを表示
        End If
        'フィルタ名と拡張子を｜で区切る
        OpenFd1.Filter = "SAVE Files (*.DAT)|*.DAT"

        ' Cancelling sets flag 1, which skips loading and, further down, shows a prompt and
        ' disables the tabs.
        If OpenFd1.ShowDialog(Me) = DialogResult.OK Then   '//OK に対応
            '//ファイルサイズ確認
            Dim cInfo As System.IO.FileInfo = New System.IO.FileInfo(OpenFd1.FileName)

            オープンファイルサイズ = CInt(cInfo.Length)
            ファイルサイズの差 = 0
            ' A file must be at least the reference size, and a larger one is accepted only if it
            ' grows by whole 16-byte steps. For example, 32 extra bytes give 32 Mod 16 = 0 and
            ' pass, while 20 extra bytes give 4 and set flag 3.
            If オープンファイルサイズ <> オリジナルファイルサイズ Then
                ファイルサイズの差フラッグ = 1
                If オープンファイルサイズ < オリジナルファイルサイズ Then
                    このデータは扱えないフラッグ = 2
                Else
                    ファイルサイズの差 = オープンファイルサイズ - オリジナルファイルサイズ
                    Dim Num1 As Integer
                    Num1 = ファイルサイズの差 Mod 16
                    If Num1 <> 0 Then
                        このデータは扱えないフラッグ = 3
                    End If
                End If
            End If

        Else
            このデータは扱えないフラッグ = 1
        End If


        If このデータは扱えないフラッグ = 0 Then
            Dim FileNameMOData As String

            Dim FileNameMNOData1 As String
            Dim FileNameMNOData2 As String

            ' The last 10 characters of the path must start with SAVE and end with .DAT, so a name
            ' such as SAVE01.DAT passes. The check covers only those 10 characters, not the whole
            ' name.
            FileNameMOData = Microsoft.VisualBasic.Right(OpenFd1.FileName, 10)

            FileNameMNOData1 = Microsoft.VisualBasic.Left(FileNameMOData, 4)
            FileNameMNOData2 = Microsoft.VisualBasic.Right(FileNameMOData, 4)

            If FileNameMNOData1 = "SAVE" Then
                If FileNameMNOData2 = ".DAT" Then
                    オープンファイル名 = OpenFd1.FileName
                    ' The whole file becomes SaveData, the buffer every read and write helper
                    ' indexes. It is replaced before the scenario check, and 目的ファイルオープン is cleared
                    ' first, so saving stays refused unless シナリオ名確認 recognizes the name.
                    SaveData = My.Computer.FileSystem.ReadAllBytes(オープンファイル名)
                    目的ファイルオープン = 0
                    シナリオ名確認()
                    If 目的ファイルオープン = 1 Then
                        ファーストファイルオープン = 1
                        目的ファイルのディレクトリ = System.IO.Path.GetDirectoryName(オープンファイル名)
                        ToolStripTextBox4.Text = "シナリオ名 ： " & シナリオ名
                        ToolStripTextBox3.Text = "セーブファイル名 ： " & FileNameMOData
                        根拠地整備データバイト数TextBox.Text = SaveData.Length & "(+" & ファイルサイズの差 & ")"
                        ディレクトリTextBox.Text = 目的ファイルのディレクトリ
                        ファイル名TextBox.Text = FileNameMOData
                        シナリオ名Box.Text = シナリオ名

                        ' Enabling the tabs does not raise SelectedIndexChanged. That is why
                        ' addresses and aircraft names are prepared here and the current tab is
                        ' reloaded explicitly below.
                        TabControl1.Enabled = True

                        各アドレスの設定()


                        航空機名_Load()

                        Select Case TabControl1.SelectedIndex
                            Case 0
                                根拠地整備初期化()
                            Case 1
                                天候選択ver001_Load()
                            Case 2
                                科学技術開発ver001_Load()
                            Case 3
                                航空機性能変更ver001_Load()
                            Case 4
                                根拠地航空機整備ver001_Load()
                            Case 5
                                艦艇性能変更ver001_Load()
                            Case 6
                                航空機生産ver001_load()


                        End Select

                    Else
                        MsgBox("ゲームのシナリオ名が確認できません")
                    End If
                Else
                    MsgBox("ゲームのセーブデータとは違うようです")
                End If
            Else
                MsgBox("ゲームのセーブデータとは違うようです")
            End If
        Else
            ' Flag 1 is a cancelled dialog, 2 a file smaller than the reference size, and 3 growth
            ' that is not a multiple of 16.
            Select Case このデータは扱えないフラッグ
                Case 1
                    MsgBox("まずファイルを開いてね♪♪")
                    TabControl1.Enabled = False '//コントロールタブ禁止
                Case 2
                    MsgBox("ファイルサイズが小さいのでこのプログラムでは扱えない")
                Case 3
                    MsgBox("データの増加サイズが16バイトの倍数ではないのでこのプログラムでは扱えない")

            End Select

        End If

    End Sub
    ''' <summary>
    ''' Writes the whole buffer over the opened file, replacing it rather than appending. It is
    ''' refused until a scenario name has been recognized.
    ''' </summary>
    Private Sub 上書き保存SToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存SToolStripMenuItem1.Click
        If 目的ファイルオープン > 0 Then
            My.Computer.FileSystem.WriteAllBytes(オープンファイル名, SaveData, False)
        Else
            MsgBox("ファイルを開いていないので、セーブできるデータがありません")
        End If
    End Sub

    ''' <summary>
    ''' Unlike opening, this dialog always starts in Documents, not in the last used directory.
    ''' </summary>
    Private Sub 名前を付けて保存AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存AToolStripMenuItem1.Click
        Dim SaveDataMOData As String
        Dim SaveDataMNOData1 As String
        Dim SaveDataMNOData2 As String
        Dim SaveDataOData As Integer
        根拠地メッセージTextBox.Text = ""
        Dim SaveFD1 As New SaveFileDialog

        '起動時のディレクトリを設定する（マイドキュメント,デスク.."TOP"を指定,無指定の場合はカレントディレクトリ）
        SaveFD1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFD1.Filter = "SAVE Files (*.DAT)|*.DAT"

        If SaveFD1.ShowDialog(Me) = DialogResult.OK Then
            セーブファイル名 = SaveFD1.FileName

            SaveDataOData = Len(セーブファイル名)
            ' An empty name only shows a message and writes nothing.
            If SaveDataOData <> 0 Then
                SaveDataMOData = Microsoft.VisualBasic.Right(セーブファイル名, 10)


                SaveDataMNOData1 = Microsoft.VisualBasic.Left(SaveDataMOData, 4)
                SaveDataMNOData2 = Microsoft.VisualBasic.Right(SaveDataMOData, 4)
                ' Only the extension is checked here, so any name ending in .DAT is written once a
                ' file has been opened.
                If SaveDataMNOData2 = ".DAT" Then
                    If 目的ファイルオープン > 0 Then
                        My.Computer.FileSystem.WriteAllBytes(セーブファイル名, SaveData, False)
                    Else
                        MsgBox("ファイルを開いていないので、セーブできるデータがありません")
                    End If
                Else
                    MsgBox("拡張子がＤＡＴではない")
                End If

            Else
                MsgBox("エラー？")
            End If
        Else
            MsgBox("キャンセルされた")
        End If

    End Sub
    Private Sub 終了XToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem1.Click
        Me.Close()
    End Sub
#End Region

    Private Sub キャンセルButton_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles キャンセルButton.MouseClick
        根拠地メッセージTextBox.Text = ""

        ' Both branches re-enable the selectors. With edits pending, it repaints the fields
        ' through 画面再表示 but leaves 根拠地整備表示数値変更フラッグ set; without edits, it also clears the texts
        ' and selections. Only 決定Button resets the flag.
        If 根拠地整備表示数値変更フラッグ = 1 Then
            '前段階でデータ変更なしの場合等は　根拠地整備表示数値変更フラッグ　0のためここは選択されない
            '前段階でデータ変更があったがキャンセルされた（データ戻りは不可）
            根拠地整備バックカラー変更白() '//データ表示エリアの背景色　白
            画面再表示() '//変更後のデータを再度表示
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
        Else
            '前段階でデータ変更がなかった（初期化すべきデータは無い）
            根拠地整備バックカラー変更白() '//データ表示エリアの背景色　白
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
            根拠地ComboBox.ResetText()
            支配国名ComboBox.ResetText()
            根拠地整備画面文字クリア() '//文字クリア
        End If

    End Sub
    Private Sub 決定Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 決定Button.Click

        根拠地メッセージTextBox.Text = ""
        ' データ変更 runs before 画面再表示, so the repaint follows the change. The flag then returns to 0
        ' in both branches.
        If 根拠地整備表示数値変更フラッグ = 1 Then
            'アドレスを更新
            データ変更()
            根拠地メッセージTextBox.Text = "データを修正しました"

            根拠地整備バックカラー変更白() '//データ表示エリアの背景色　白

            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
            画面再表示()
            根拠地整備表示数値変更フラッグ = 0
        Else
            '変更がなかったので初期化
            根拠地整備バックカラー変更白() '//データ表示エリアの背景色　白
            根拠地整備画面文字クリア() '//文字クリア
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
            根拠地ComboBox.ResetText()
            支配国名ComboBox.ResetText()
            根拠地整備表示数値変更フラッグ = 0

        End If

    End Sub
    ''' <summary>
    ''' Reads the name from byte offset 20, up to 12 characters, and sets 目的ファイルオープン to 1 only on an
    ''' exact match with one of the 14 names listed below. Otherwise シナリオ名 ends up empty, including
    ''' when the first byte is zero.
    ''' </summary>
    Private Sub シナリオ名確認()

        Dim FileNameDate As Integer
        Dim FileNameStart As Integer
        Dim ScenarioJudgeData As Integer
        FileNameDate = 20
        FileNameStart = 12
        シナリオ名 = 文字列作成(FileNameDate, FileNameStart)
        If シナリオ名.Length <> 0 Then '文字列にシナリオ名格納
            シナリオ(0) = "グランドキャンペーン"
            シナリオ(1) = "バーチャルキャンペーン"
            シナリオ(2) = "北方侵攻作戦"
            シナリオ(3) = "ボックスフォーメーション"
            シナリオ(4) = "ソロモンの悪夢"
            シナリオ(5) = "絶対国防圏"
            シナリオ(6) = "米本土爆撃戦"
            シナリオ(7) = "パナマ運河攻撃作戦"
            シナリオ(8) = "帝国崩壊点"
            シナリオ(9) = "捷一号作戦"
            シナリオ(10) = "真菊水作戦"
            シナリオ(11) = "帝都防空戦"
            シナリオ(12) = "成層圏１９４６"
            シナリオ(13) = "コロネット作戦"
            For ScenarioJudgeData = 0 To 13 'シナリオ名と今どのシナリオ名なのか判断
                If シナリオ名 = シナリオ(ScenarioJudgeData) Then
                    目的ファイルオープン = 1
                    Exit For
                End If
            Next ScenarioJudgeData


            If 目的ファイルオープン = 1 Then
                太平洋マップ = 0
                ' Only names whose first character is 米 or パ set 太平洋マップ to 1. Of the listed names,
                ' that is entries 6 and 7.
                If Microsoft.VisualBasic.Left(シナリオ名, 1) = "米" OrElse Microsoft.VisualBasic.Left(シナリオ名, 1) = "パ" Then
                    太平洋マップ = 1
                End If

            Else
                シナリオ名 = ""

            End If

        Else
            シナリオ名 = ""

        End If


    End Sub

    ''' <summary>
    ''' Decodes 文字数 characters from SaveData starting at オフセット and stops early at a zero byte.
    ''' Because double-byte characters take two bytes, 12 characters span 12 to 24 bytes.
    ''' </summary>
    Private Function 文字列作成(ByVal オフセット As Integer, ByVal 文字数 As Integer) As String '漢字判別機能付き

        Dim count As Integer
        Dim data1 As Byte
        Dim data3 As Integer
        Dim x_index As Integer
        Dim data2 As Byte
        文字列作成 = ""
        x_index = オフセット
        For count = 0 To 文字数 - 1
            data1 = SaveData(x_index)
            ' These are the Shift_JIS lead-byte ranges 0x81-0x9F and 0xE0-0xEF, where such a byte
            ' and the next one form one character.
            If ((data1 >= 129 AndAlso data1 <= 159) OrElse (data1 >= 224 AndAlso data1 <= 239)) Then  ' 全角文字は2バイト保存されている
                data2 = SaveData(x_index + 1)
                x_index = x_index + 2
            Else
                If data1 = 0 Then
                    Exit For
                Else
                    ' A single byte becomes the low half with a zero high half, so its code is the
                    ' byte itself.
                    data2 = data1
                    data1 = 0
                    x_index = x_index + 1
                End If
            End If
            ' Example: lead 130 and trail 160 give 130 * 256 + 160 = 33440, which Chr turns into a
            ' character through the system's ANSI code page.
            data3 = data1 * 256 + data2
            文字列作成 = 文字列作成 & Chr(data3).ToString
        Next

    End Function
    ''' <summary>
    ''' Splits data into バイト１ (low byte) and バイト２ (high byte); for example, 300 gives 300 Mod 256 =
    ''' 44 and (300 - 44) / 256 = 1. Subtracting the remainder first makes the division exact, and
    ''' data must be 0 to 65535 for バイト２ to fit a byte.
    ''' </summary>
    Private Sub リトルエンディアン化(ByVal data As Integer) '//データ頭リトルエンディアン化
        Dim Mod_Tyousei As UInt32
        Dim Div_Tyousei1 As UInt32

        Mod_Tyousei = data Mod 256
        バイト１ = Mod_Tyousei
        Div_Tyousei1 = data - Mod_Tyousei
        Mod_Tyousei = CUInt(Div_Tyousei1 / 256)
        バイト２ = Mod_Tyousei

    End Sub
    ''' <summary>
    ''' Returns the byte at x_index as a value from 0 to 255.
    ''' </summary>
    Private Function 数値１バイトリード(ByVal x_index As Integer) As Integer     ' 8bitの数値の取得


        Dim tempU32 As Byte
        tempU32 = SaveData(x_index)
        数値１バイトリード = tempU32

    End Function
    Public Function 数値２バイトリード(ByVal index As Integer) As Integer    ' 16bitのリトルエンディアンでの数値の取得
        Dim tempU32 As UInt32 = 0
        Dim tempU8_1 As Byte = 0
        Dim tempU8_2 As Byte = 0
        tempU8_1 = SaveData(index)
        tempU8_2 = SaveData(index + 1)
        ' The byte at index is the low half, so bytes 44 and 1 give 1 * 256 + 44 = 300.
        tempU32 = tempU8_2 * 256 + tempU8_1
        Return tempU32
    End Function
    Public Function 数値４バイトリード(ByVal index As Integer) As UInt32    ' 32bitのリトルエンディアンでの数値の取得
        Dim tempU32 As UInt32 = 0
        Dim tempU8_1 As Byte = 0
        Dim tempU8_2 As Byte = 0
        Dim tempU8_3 As Byte = 0
        Dim tempU8_4 As UInt32 = 0
        tempU8_1 = SaveData(index)
        tempU8_2 = SaveData(index + 1)
        tempU8_3 = SaveData(index + 2)
        tempU8_4 = SaveData(index + 3)
        ' tempU8_4 is a UInt32, so the top byte's product stays unsigned. For example, bytes 4, 3,
        ' 2, 1 give 16777216 + 131072 + 768 + 4 = 16909060.
        tempU32 = tempU8_4 * 256 * 256 * 256 + tempU8_3 * 256 * 256 + tempU8_2 * 256 + tempU8_1
        Return tempU32

    End Function
    Private Sub データ１バイトライト(ByVal x_index As Integer, ByVal data As Integer)   ' 8bitの数値の設定

        Dim tempU8 As Byte

        ' data must be 0 to 255 to fit the Byte.
        tempU8 = data
        SaveData(x_index) = tempU8
    End Sub
    ''' <summary>
    ''' Relies on リトルエンディアン化 filling the shared バイト１ and バイト２, then stores the low byte at x_index
    ''' and the high byte at x_index + 1, the layout 数値２バイトリード reads back.
    ''' </summary>
    Private Sub データ２バイトライト(ByVal x_index As Integer, ByVal data As Integer)   ' 16bitのリトルエンディアンでの数値の設定
        Dim tempU8 As Byte

        リトルエンディアン化(data)

        tempU8 = バイト１
        SaveData(x_index) = tempU8
        tempU8 = バイト２
        SaveData(x_index + 1) = tempU8
    End Sub

    ''' <summary>
    ''' Puts the bytes of データ into the shared fields with バイト１ as the most significant: a バイト数 above
    ''' 0 fills four bytes, otherwise two. The two-byte branch orders them high-first, the reverse
    ''' of リトルエンディアン化.
    ''' </summary>
    Private Sub バイト分解(ByVal バイト数 As Integer, ByVal データ As Integer)
        Dim Original As UInt32
        Dim ans1 As UInt32
        Dim Ans4 As UInt32
        Dim ans2 As UInt32
        Dim ans3 As UInt32
        Dim ans5 As UInt32

        Original = データ '//修正するデータ
        If バイト数 > 0 Then
            '２．２バイト以上の場合
            ans3 = CUInt(Original Mod 65536)
            ans1 = Original - ans3
            ans2 = CUInt(ans3 Mod 256)
            バイト４ = ans2
            Ans4 = ans3 - ans2
            ans5 = CUInt(Ans4 / 256)
            バイト３ = ans5
            Ans4 = CUInt(ans1 / 65536)
            ans2 = CUInt(Ans4 Mod 256)
            バイト２ = ans2
            ans3 = Ans4 - ans2
            ans5 = CUInt(ans3 / 256)
            バイト１ = ans5
        Else
            '１．指定バイトが１のとき
            ans2 = CInt(Original Mod 256)
            バイト２ = ans2
            Ans4 = Original - ans2
            ans1 = Ans4 / 256
            バイト１ = ans1

        End If


    End Sub


End Class
