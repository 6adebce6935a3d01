Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub 天候選択72_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択72_Label.MouseLeave
        天候選択72_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択03_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択03_Label.MouseLeave
        天候選択03_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択13_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択13_Label.MouseLeave
        天候選択13_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択23_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択23_Label.MouseLeave
        天候選択23_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択33_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択33_Label.MouseLeave
        天候選択33_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択43_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択43_Label.MouseLeave
        天候選択43_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択53_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択53_Label.MouseLeave
        天候選択53_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択63_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択63_Label.MouseLeave
        天候選択63_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択73_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択73_Label.MouseLeave
        天候選択73_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択04_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択04_Label.MouseLeave
        天候選択04_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択14_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択14_Label.MouseLeave
        天候選択14_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択24_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択24_Label.MouseLeave
        天候選択24_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択34_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択34_Label.MouseLeave
        天候選択34_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択44_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択44_Label.MouseLeave
        天候選択44_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択54_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択54_Label.MouseLeave
        天候選択54_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択64_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択64_Label.MouseLeave
        天候選択64_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択74_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択74_Label.MouseLeave
        天候選択74_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候作動スイッチCheckBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候作動スイッチCheckBox.MouseLeave
        天候作動スイッチCheckBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候表示スイッチCheckBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候表示スイッチCheckBox.MouseLeave
        天候表示スイッチCheckBox.BackColor = TextBoxバックカラー1
    End Sub


    ''' <summary>
    ''' Resets the research screen and reloads it from the save. The background-change flags, the
    ''' texts and the colours are cleared before the read, so red marks from earlier edits do not
    ''' survive a reload. The loop covers indexes 0 to 6, one flag per technology.
    ''' </summary>
    Private Sub 科学技術開発ver001_Load()
        Dim i As Integer
        'データセットアップ
        i = 0
        Do
            科学技術開発ポイントバックカラー変更フラッグ(i) = 0
            i = i + 1
        Loop Until i > 6
        科学技術開発表示データクリア()
        科学技術開発表示クリアホワイト()
        科学技術開発データ及び入力値クリア()
        科学技術開発データ表示()
        科学技術開発メッセージTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Every research box is emptied, including the setting value, before new values are written,
    ''' so no stale number stays if a later step does not refill a box.
    ''' </summary>
    Private Sub 科学技術開発表示データクリア()
        日本磁気魚雷TextBox.Text = ""
        日本ＶＴヒューズTextBox.Text = ""
        日本レーダーTextBox.Text = ""
        日本液化石炭TextBox.Text = ""
        日本シュノーケルTextBox.Text = ""
        日本ソナーTextBox.Text = ""
        日本核兵器TextBox.Text = ""
        アメリカ磁気魚雷TextBox.Text = ""
        アメリカＶＴヒューズTextBox.Text = ""
        アメリカレーダーTextBox.Text = ""
        アメリカ液化石炭TextBox.Text = ""
        アメリカシュノーケルTextBox.Text = ""
        アメリカソナーTextBox.Text = ""
        アメリカ核兵器TextBox.Text = ""
        技術差磁気魚雷TextBox.Text = ""
        技術差ＶＴヒューズTextBox.Text = ""
        技術差レーダーTextBox.Text = ""
        技術差液化石炭TextBox.Text = ""
        技術差シュノーケルTextBox.Text = ""
        技術差ソナーTextBox.Text = ""
        技術差核兵器TextBox.Text = ""
        磁気魚雷技術ポイントTextBox.Text = ""
        ＶＴヒューズ技術ポイントTextBox.Text = ""
        レーダー技術ポイントTextBox.Text = ""
        液化石炭技術ポイントTextBox.Text = ""
        シュノーケル技術ポイントTextBox.Text = ""
        ソナー技術ポイントTextBox.Text = ""
        核兵器技術ポイントTextBox.Text = ""
        残りポイントTextBox.Text = ""
        設定値TextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Setting every box back to white is what removes the red that the click handlers put on
    ''' edited values and their differences.
    ''' </summary>
    Private Sub 科学技術開発表示クリアホワイト()
        日本磁気魚雷TextBox.BackColor = Color.White
        日本ＶＴヒューズTextBox.BackColor = Color.White
        日本レーダーTextBox.BackColor = Color.White
        日本液化石炭TextBox.BackColor = Color.White
        日本シュノーケルTextBox.BackColor = Color.White
        日本ソナーTextBox.BackColor = Color.White
        日本核兵器TextBox.BackColor = Color.White
        アメリカ磁気魚雷TextBox.BackColor = Color.White
        アメリカＶＴヒューズTextBox.BackColor = Color.White
        アメリカレーダーTextBox.BackColor = Color.White
        アメリカ液化石炭TextBox.BackColor = Color.White
        アメリカシュノーケルTextBox.BackColor = Color.White
        アメリカソナーTextBox.BackColor = Color.White
        アメリカ核兵器TextBox.BackColor = Color.White
        技術差磁気魚雷TextBox.BackColor = Color.White
        技術差ＶＴヒューズTextBox.BackColor = Color.White
        技術差レーダーTextBox.BackColor = Color.White
        技術差液化石炭TextBox.BackColor = Color.White
        技術差シュノーケルTextBox.BackColor = Color.White
        技術差ソナーTextBox.BackColor = Color.White
        技術差核兵器TextBox.BackColor = Color.White
        磁気魚雷技術ポイントTextBox.BackColor = Color.White
        ＶＴヒューズ技術ポイントTextBox.BackColor = Color.White
        レーダー技術ポイントTextBox.BackColor = Color.White
        液化石炭技術ポイントTextBox.BackColor = Color.White
        シュノーケル技術ポイントTextBox.BackColor = Color.White
        ソナー技術ポイントTextBox.BackColor = Color.White
        核兵器技術ポイントTextBox.BackColor = Color.White
        残りポイントTextBox.BackColor = Color.White
        設定値TextBox.BackColor = Color.White
    End Sub

    Private Sub 科学技術開発データ及び入力値クリア()
        Dim i%
        Dim j%
        i = 0
        Do
            j = 0
            Do
                科学技術開発データ(i, j) = 0
                科学技術開発データ入力値(i, j) = 0
                j = j + 1
            Loop Until j > 1
            i = i + 1
        Loop Until i > 6
    End Sub

    ''' <summary>
    ''' Reads both sides' technology levels, the setting value and the per-technology points from
    ''' SaveData and shows them. It also copies each level into the input-value array, so the click
    ''' handlers compare edits against what the save holds. Every address is rebuilt here from the
    ''' variable area offsets, so those offsets must be current before this runs.
    ''' </summary>
    Private Sub 科学技術開発データ表示()
        Dim i%
        Dim j%
        Dim k As Integer
        ' This is read from a single byte, so the setting value is always 0 to 255.
        Dim 残りポイント As Byte
        Dim offsetアドレス As Integer
        '科学技術開発基準アドレスセット
        科学技術開発基準アドレス = 科学技術データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア
        科学技術日本アドレスTextBox.Text = Hex$(科学技術開発基準アドレス)
        科学技術米国アドレスTextBox.Text = Hex$(科学技術開発基準アドレス + 14)
        'データセットアップ
        offsetアドレス = 科学技術開発基準アドレス
        ' The outer loop is the side and the inner loop the technology. The save holds seven Japan
        ' values and then seven US values, two bytes each. That is why the US address shown above
        ' is base + 14: with a base of 1000 hex the US block starts at 100E hex. Swapping the
        ' loops would mix the two sides.
        j = 0
        Do
            i = 0
            Do
                科学技術開発データ(i, j) = 数値２バイトリード(offsetアドレス)
                offsetアドレス = offsetアドレス + 2
                i = i + 1
            Loop Until i > 6
            j = j + 1
        Loop Until j > 1
        '日本データ表示
        日本磁気魚雷TextBox.Text = 科学技術開発データ(0, 0)
        科学技術開発データ入力値(0, 0) = 科学技術開発データ(0, 0)
        日本ＶＴヒューズTextBox.Text = 科学技術開発データ(1, 0)
        科学技術開発データ入力値(1, 0) = 科学技術開発データ(1, 0)
        日本レーダーTextBox.Text = 科学技術開発データ(2, 0)
        科学技術開発データ入力値(2, 0) = 科学技術開発データ(2, 0)
        日本液化石炭TextBox.Text = 科学技術開発データ(3, 0)
        科学技術開発データ入力値(3, 0) = 科学技術開発データ(3, 0)
        日本シュノーケルTextBox.Text = 科学技術開発データ(4, 0)
        科学技術開発データ入力値(4, 0) = 科学技術開発データ(4, 0)
        日本ソナーTextBox.Text = 科学技術開発データ(5, 0)
        科学技術開発データ入力値(5, 0) = 科学技術開発データ(5, 0)
        日本核兵器TextBox.Text = 科学技術開発データ(6, 0)
        科学技術開発データ入力値(6, 0) = 科学技術開発データ(6, 0)
        'アメリカデータ表示
        アメリカ磁気魚雷TextBox.Text = 科学技術開発データ(0, 1)
        科学技術開発データ入力値(0, 1) = 科学技術開発データ(0, 1)
        アメリカＶＴヒューズTextBox.Text = 科学技術開発データ(1, 1)
        科学技術開発データ入力値(1, 1) = 科学技術開発データ(1, 1)
        アメリカレーダーTextBox.Text = 科学技術開発データ(2, 1)
        科学技術開発データ入力値(2, 1) = 科学技術開発データ(2, 1)
        アメリカ液化石炭TextBox.Text = 科学技術開発データ(3, 1)
        科学技術開発データ入力値(3, 1) = 科学技術開発データ(3, 1)
        アメリカシュノーケルTextBox.Text = 科学技術開発データ(4, 1)
        科学技術開発データ入力値(4, 1) = 科学技術開発データ(4, 1)
        アメリカソナーTextBox.Text = 科学技術開発データ(5, 1)
        科学技術開発データ入力値(5, 1) = 科学技術開発データ(5, 1)
        アメリカ核兵器TextBox.Text = 科学技術開発データ(6, 1)
        科学技術開発データ入力値(6, 1) = 科学技術開発データ(6, 1)
        '技術差データ表示
        技術差磁気魚雷TextBox.Text = 科学技術開発データ(0, 0) - 科学技術開発データ(0, 1)
        技術差ＶＴヒューズTextBox.Text = 科学技術開発データ(1, 0) - 科学技術開発データ(1, 1)
        技術差レーダーTextBox.Text = 科学技術開発データ(2, 0) - 科学技術開発データ(2, 1)
        技術差液化石炭TextBox.Text = 科学技術開発データ(3, 0) - 科学技術開発データ(3, 1)
        技術差シュノーケルTextBox.Text = 科学技術開発データ(4, 0) - 科学技術開発データ(4, 1)
        技術差ソナーTextBox.Text = 科学技術開発データ(5, 0) - 科学技術開発データ(5, 1)
        技術差核兵器TextBox.Text = 科学技術開発データ(6, 0) - 科学技術開発データ(6, 1)

        '残りポイント基準アドレスセット
        科学技術開発残りポイントアドレス = 科学技術開発残りポイントオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        残りポイント = SaveData(科学技術開発残りポイントアドレス)
        設定値TextBox.Text = 残りポイント
        科学技術開発設定ポイント合計値 = 残りポイント
        科学技術開発設定ポイント入力値 = 残りポイント
        '科学技術ポイント基準アドレスセット
        科学技術開発ポイントアドレス = 科学技術開発ポイントオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア
        科学技術ポイントアドレスTextBox.Text = Hex$(科学技術開発ポイントアドレス)
        科学技術設定値アドレスTextBox.Text = Hex$(科学技術開発残りポイントアドレス)
        '科学技術開発ポイントセット
        offsetアドレス = 科学技術開発ポイントアドレス
        ' The seven technology points are one byte each and follow one another, so the offset
        ' steps by 1 here, unlike the two-byte levels above.
        i = 0
        Do
            科学技術開発ポイント(i) = SaveData(offsetアドレス)
            offsetアドレス = offsetアドレス + 1
            i = i + 1
        Loop Until i > 6
        磁気魚雷技術ポイントTextBox.Text = 科学技術開発ポイント(0)
        ＶＴヒューズ技術ポイントTextBox.Text = 科学技術開発ポイント(1)
        レーダー技術ポイントTextBox.Text = 科学技術開発ポイント(2)
        液化石炭技術ポイントTextBox.Text = 科学技術開発ポイント(3)
        シュノーケル技術ポイントTextBox.Text = 科学技術開発ポイント(4)
        ソナー技術ポイントTextBox.Text = 科学技術開発ポイント(5)
        核兵器技術ポイントTextBox.Text = 科学技術開発ポイント(6)
        ' Remaining points are the setting value minus the sum of the seven technology points.
        ' Example: a setting of 50 and points 5, 5, 10, 0, 0, 0, 0 give 30. The result is kept in
        ' 科学技術開発残りポイント as well as shown.
        k = 残りポイント - (科学技術開発ポイント(0) + 科学技術開発ポイント(1) + 科学技術開発ポイント(2) + 科学技術開発ポイント(3) + 科学技術開発ポイント(4) + 科学技術開発ポイント(5) + 科学技術開発ポイント(6))
        残りポイントTextBox.Text = k
        科学技術開発残りポイント = k

    End Sub

    ''' <summary>
    ''' Every technology box has a handler of this shape; only the array index and the box names
    ''' change. The current input value, not the value first read, goes into the shared 入力数字 field
    ''' and is also kept as the previous value. After the dialog closes the handler reads 入力数字
    ''' again, so the dialog's result must come back through that field. The difference is rebuilt
    ''' from the two input values, Japan minus US, so it reflects edits on either side: Japan 3 and
    ''' US 5 show -2.
    ''' </summary>
    Private Sub 日本磁気魚雷TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本磁気魚雷TextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(0, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        ' Entries are capped at 9999 for a technology level, which is held in two bytes in the
        ' save.
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A cancelled dialog or an unchanged number leaves the colours, the arrays and the
            ' change flag as they were, so only real edits turn red.
            If 入力数字 <> 入力以前の数値 Then
                日本磁気魚雷TextBox.BackColor = Color.Red
                日本磁気魚雷TextBox.Text = 入力数字
                科学技術開発データ入力値(0, 0) = 入力数字
                '日米差
                技術差磁気魚雷TextBox.Text = 科学技術開発データ入力値(0, 0) - 科学技術開発データ入力値(0, 1)
                技術差磁気魚雷TextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

    Private Sub 日本ＶＴヒューズTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本ＶＴヒューズTextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(1, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                日本ＶＴヒューズTextBox.BackColor = Color.Red
                日本ＶＴヒューズTextBox.Text = 入力数字
                科学技術開発データ入力値(1, 0) = 入力数字
                '日米差
                技術差ＶＴヒューズTextBox.Text = 科学技術開発データ入力値(1, 0) - 科学技術開発データ入力値(1, 1)
                技術差ＶＴヒューズTextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub


    Private Sub 日本レーダーTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本レーダーTextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(2, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                日本レーダーTextBox.BackColor = Color.Red
                日本レーダーTextBox.Text = 入力数字
                科学技術開発データ入力値(2, 0) = 入力数字
                '日米差
                技術差レーダーTextBox.Text = 科学技術開発データ入力値(2, 0) - 科学技術開発データ入力値(2, 1)
                技術差レーダーTextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

    Private Sub 日本液化石炭TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本液化石炭TextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(3, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                日本液化石炭TextBox.BackColor = Color.Red
                日本液化石炭TextBox.Text = 入力数字
                科学技術開発データ入力値(3, 0) = 入力数字
                '日米差
                技術差液化石炭TextBox.Text = 科学技術開発データ入力値(3, 0) - 科学技術開発データ入力値(3, 1)
                技術差液化石炭TextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

    Private Sub 日本シュノーケルTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本シュノーケルTextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(4, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                日本シュノーケルTextBox.BackColor = Color.Red
                日本シュノーケルTextBox.Text = 入力数字
                科学技術開発データ入力値(4, 0) = 入力数字
                '日米差
                技術差シュノーケルTextBox.Text = 科学技術開発データ入力値(4, 0) - 科学技術開発データ入力値(4, 1)
                技術差シュノーケルTextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

    Private Sub 日本ソナーTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本ソナーTextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(5, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                日本ソナーTextBox.BackColor = Color.Red
                日本ソナーTextBox.Text = 入力数字
                科学技術開発データ入力値(5, 0) = 入力数字
                '日米差
                技術差ソナーTextBox.Text = 科学技術開発データ入力値(5, 0) - 科学技術開発データ入力値(5, 1)
                技術差ソナーTextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

    Private Sub 日本核兵器TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 日本核兵器TextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(6, 0)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                日本核兵器TextBox.BackColor = Color.Red
                日本核兵器TextBox.Text = 入力数字
                科学技術開発データ入力値(6, 0) = 入力数字
                '日米差
                技術差核兵器TextBox.Text = 科学技術開発データ入力値(6, 0) - 科学技術開発データ入力値(6, 1)
                技術差核兵器TextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' The US handler writes column 1 of the input array, but the difference keeps the same Japan
    ''' minus US order, so raising a US level lowers the difference.
    ''' </summary>
    Private Sub アメリカ磁気魚雷TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカ磁気魚雷TextBox.MouseClick
        Dim 入力以前の数値 As Integer
        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(0, 1)
        入力以前の数値 = 入力数字
        Dim Form As New 数値入力フォームver003()
        Form.Opener = Me
        FormNumber = 2
        Form.FormNumber = FormNumber
        Form.ＭＡＸ入力数字 = 9999
        Form.入力以前の数値 = 入力以前の数値
        Form.泊地無限フラッグ = 0
        If Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 入力以前の数値 Then
                アメリカ磁気魚雷TextBox.BackColor = Color.Red
                アメリカ磁気魚雷TextBox.Text = 入力数字
                科学技術開発データ入力値(0, 1) = 入力数字
                '日米差
                技術差磁気魚雷TextBox.Text = 科学技術開発データ入力値(0, 0) - 科学技術開発データ入力値(0, 1)
                技術差磁気魚雷TextBox.BackColor = Color.Red
                '科学技術の数値が変更された時のみ　科学技術開発表示数値変更フラッグが１に成り科学開発ページが開かれた時にポインターの再計算を行う
                '新しい、科学技術開発は　再計算を行う場合　科学技術開発表示数値変更フラッグをチェックする　そして科学技術開発表示数値変更フラッグをクリアされる
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        Form.Dispose()
    End Sub

End Class
