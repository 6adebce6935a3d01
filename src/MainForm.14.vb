' Runs two parts of the main form: mouse-leave handlers that restore the background colour of the
' technology point boxes, and the aircraft performance editor. The editor's load routine fills the
' army and type combo boxes from the 軍, 機種 and 機種コード tables, clears every field and lists aircraft
' names. Name lists come from walking records 90 positions apart in SaveData from a start offset,
' either taking every record or only those whose first value equals a type code. Each listed
' name's three index values go to 航空機名インデックスバッファ in the same order as the combo items. A separate
' check sets 航空機シルエットデータ確認フラッグ to 1 only when the silhouette folder holds the expected image
' files.
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Drawing.Text
Imports System.IO
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region "日本技術ポイント設定ver001"

#Region "TextBfrバイナリマウスレフト"
    ''' <summary>
    ''' Every handler in this region does the same for its own box: when the pointer leaves, the
    ''' background is set from TextBoxバックカラー1 through CType, whatever colour the box had before. A
    ''' new box in this group needs its own handler of this shape.
    ''' </summary>
    Private Sub 日本レーダーTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本レーダーTextBox.MouseLeave
        Me.日本レーダーTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 日本液化石炭TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本液化石炭TextBox.MouseLeave
        Me.日本液化石炭TextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 日本シュノーケルTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本シュノーケルTextBox.MouseLeave
        Me.日本シュノーケルTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 日本ソナーTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本ソナーTextBox.MouseLeave
        Me.日本ソナーTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 日本核兵器TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本核兵器TextBox.MouseLeave
        Me.日本核兵器TextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    ''' <summary>
    ''' The アメリカ boxes repeat the 日本 pattern above, one handler per box.
    ''' </summary>
    Private Sub アメリカ磁気魚雷TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカ磁気魚雷TextBox.MouseLeave
        Me.アメリカ磁気魚雷TextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub アメリカＶＴヒューズTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカＶＴヒューズTextBox.MouseLeave
        Me.アメリカＶＴヒューズTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub アメリカレーダーTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカレーダーTextBox.MouseLeave
        Me.アメリカレーダーTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub アメリカ液化石炭TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカ液化石炭TextBox.MouseLeave
        Me.アメリカ液化石炭TextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub アメリカシュノーケルTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカシュノーケルTextBox.MouseLeave
        Me.アメリカシュノーケルTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub アメリカソナーTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカソナーTextBox.MouseLeave
        Me.アメリカソナーTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub アメリカ核兵器TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカ核兵器TextBox.MouseLeave
        Me.アメリカ核兵器TextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 設定値TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 設定値TextBox.MouseLeave
        Me.設定値TextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    ''' <summary>
    ''' The per-technology point boxes follow the same one-handler-per-box pattern.
    ''' </summary>
    Private Sub 磁気魚雷技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 磁気魚雷技術ポイントTextBox.MouseLeave
        Me.磁気魚雷技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub ＶＴヒューズ技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ＶＴヒューズ技術ポイントTextBox.MouseLeave
        Me.ＶＴヒューズ技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub レーダー技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles レーダー技術ポイントTextBox.MouseLeave
        Me.レーダー技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 液化石炭技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 液化石炭技術ポイントTextBox.MouseLeave
        Me.液化石炭技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub シュノーケル技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles シュノーケル技術ポイントTextBox.MouseLeave
        Me.シュノーケル技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub ソナー技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ソナー技術ポイントTextBox.MouseLeave
        Me.ソナー技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

    Private Sub 核兵器技術ポイントTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 核兵器技術ポイントTextBox.MouseLeave
        Me.核兵器技術ポイントTextBox.BackColor = CType(Me.TextBoxバックカラー1, Color)
    End Sub

#End Region

#End Region
#Region "航空機性能変更ver001"
    ''' <summary>
    ''' Assigning Checked = False raises CheckedChanged only when the box was checked, so the army
    ''' filter handler may run here in its unchecked branch; the screen clear, name fill and resets
    ''' that follow then overwrite whatever lists and fields it left.
    ''' </summary>
    Private Sub 航空機性能変更ver001_Load()
        航空機性能変更軍セット()
        航空機性能変更軍フィルターCheckBox.Checked = False
        航空機性能変更機種セット()
        航空機性能変更機種フィルターCheckBox.Checked = False
        航空機性能変更画面クリア()
        航空機名データセット(0, 0, 0)
        ' ResetText only empties the visible text; the items just loaded stay in each list.
        Me.航空機性能変更軍comboBox.ResetText()
        Me.航空機性能変更機種comboBox.ResetText()
        Me.航空機性能変更航空機名称combobox.ResetText()
        ' All selectors are re-enabled here, so any earlier disabled state is undone by a reload.
        Me.航空機性能変更航空機名称combobox.Enabled = True
        Me.航空機性能変更機種フィルターCheckBox.Enabled = True
        Me.航空機性能変更軍フィルターCheckBox.Enabled = True
        Me.航空機性能変更機種comboBox.Enabled = True
        Me.航空機性能変更軍comboBox.Enabled = True
        Me.WildSettingOnMenuItem.CheckState = CheckState.Unchecked

    End Sub
    ''' <summary>
    ''' The flag becomes 1 only if the folder exists, every file 航空機0.jpg to 航空機80.jpg is present
    ''' and the 航空機* count is exactly 81; every other outcome gives 0.
    ''' </summary>
    Private Sub 航空機シルエットデータ確認()
        ' Creating DirectoryInfo does not fail for a missing folder, and GetFiles is reached only
        ' after Dir has found it.
        Dim info As New IO.DirectoryInfo(自身のパス & "\航空機シルエット")
        Dim fdata As Integer

        ' Dir with FileAttribute.Directory returns the folder's name when it exists, so the
        ' equality test below serves as the existence check.
        Dim d As String = Dir(自身のパス & "\航空機シルエット", FileAttribute.Directory)

        If d = "航空機シルエット" Then
            Dim 欠けたファイル As Integer = 0

            Dim arr As New ArrayList()

            ' This search covers only the silhouette folder itself, not its subfolders.
            ' Any other file there whose name starts with 航空機 raises the count and makes the
            ' 81 test fail.
            For Each f As IO.FileInfo In info.GetFiles("航空機*", System.IO.SearchOption.TopDirectoryOnly)
                'ArrayListに追加
                arr.Add(System.IO.Path.GetFileName(f.FullName))

            Next
            fdata = arr.Count
            Dim k As Integer
            ' Names are built without padding, so k = 7 looks for 航空機7.jpg, not 航空機07.jpg, and
            ' ArrayList.Contains compares strings exactly, so 航空機7.JPG counts as missing. The
            ' first gap ends the loop, e.g. a missing 航空機5.jpg stops it at k = 5.
            For k = 0 To 80
                If arr.Contains("航空機" & k & ".jpg") = False Then
                    欠けたファイル = 1

                    Exit For
                End If
            Next
            arr.Clear()
            If 欠けたファイル = 0 Then
                If fdata = 81 Then
                    航空機シルエットデータ確認フラッグ = 1
                Else
                    航空機シルエットデータ確認フラッグ = 0
                End If
            Else
                航空機シルエットデータ確認フラッグ = 0
            End If
        Else
            航空機シルエットデータ確認フラッグ = 0
        End If

    End Sub
    ''' <summary>
    ''' The 軍 array and the combo are filled in the same order, so combo positions 0 and 1 line up
    ''' with 軍(0) and 軍(1).
    ''' </summary>
    Private Sub 航空機性能変更軍セット()
        Me.航空機性能変更軍comboBox.DropDownStyle = ComboBoxStyle.Simple

        Me.航空機性能変更軍comboBox.Items.Clear()
        Me.航空機性能変更軍comboBox.ResetText()
        軍(0) = "海軍機"
        軍(1) = "陸軍機"

        Me.航空機性能変更軍comboBox.Items.Insert(0, "海軍機")
        Me.航空機性能変更軍comboBox.Items.Insert(1, "陸軍機")
        Me.航空機性能変更軍comboBox.ResetText()


    End Sub
    ''' <summary>
    ''' Each name in 機種 and its code in 機種コード share row and column, and that column is the 機種選択
    ''' value 航空機名データセット reads. Row 0 has 14 real entries, row 1 has 12 and row 2 has 6; the
    ''' remaining columns are padded with empty names and code 0.
    ''' </summary>
    Private Sub 航空機性能変更機種セット()
        機種(0, 0) = "陸上戦闘機"
        機種(0, 1) = "重戦闘機"
        機種(0, 2) = "艦上戦闘機"
        機種(0, 3) = "軽爆撃機"
        機種(0, 4) = "重爆撃機"
        機種(0, 5) = "艦上爆撃機"
        機種(0, 6) = "艦上攻撃機"
        機種(0, 7) = "対潜哨戒機"
        機種(0, 8) = "陸上偵察機"
        機種(0, 9) = "艦上偵察機"
        機種(0, 10) = "水上偵察機"
        機種(0, 11) = "水上偵察機(潜水艦搭載)"
        機種(0, 12) = "飛行艇"
        機種(0, 13) = "陸上輸送機"

        機種(1, 0) = "陸上戦闘機"
        機種(1, 1) = "重戦闘機"
        機種(1, 2) = "艦上戦闘機"
        機種(1, 3) = "重爆撃機"
        機種(1, 4) = "艦上爆撃機"
        機種(1, 5) = "艦上攻撃機"
        機種(1, 6) = "対潜哨戒機"
        機種(1, 7) = "艦上偵察機"
        機種(1, 8) = "水上偵察機"
        機種(1, 9) = "水上偵察機(潜水艦搭載)"
        機種(1, 10) = "飛行艇"
        機種(1, 11) = "陸上輸送機"
        機種(1, 12) = ""
        機種(1, 13) = ""

        機種(2, 0) = "陸上戦闘機"
        機種(2, 1) = "重戦闘機"
        機種(2, 2) = "軽爆撃機"
        機種(2, 3) = "重爆撃機"
        機種(2, 4) = "陸上偵察機"
        機種(2, 5) = "陸上輸送機"
        機種(2, 6) = ""
        機種(2, 7) = ""
        機種(2, 8) = ""
        機種(2, 9) = ""
        機種(2, 10) = ""
        機種(2, 11) = ""
        機種(2, 12) = ""
        機種(2, 13) = ""


        機種コード(0, 0) = 1    '陸上戦闘機
        機種コード(0, 1) = 17   '重戦闘機
        機種コード(0, 2) = 33   '艦上戦闘機
        機種コード(0, 3) = 51   '軽爆撃機
        機種コード(0, 4) = 67   '重爆撃機
        機種コード(0, 5) = 83   '艦上爆撃機
        機種コード(0, 6) = 195  '艦上攻撃機
        機種コード(0, 7) = 99   '対潜哨戒機
        機種コード(0, 8) = 99   '陸上偵察機
        機種コード(0, 9) = 115  '艦上偵察機
        機種コード(0, 10) = 131 '水上偵察機
        機種コード(0, 11) = 147 '水上偵察機(潜水艦搭載)
        機種コード(0, 12) = 163 '飛行艇
        機種コード(0, 13) = 179 '陸上輸送機

        機種コード(1, 0) = 1    '陸上戦闘機
        機種コード(1, 1) = 17   '重戦闘機
        機種コード(1, 2) = 33   '艦上戦闘機
        機種コード(1, 3) = 67   '重爆撃機
        機種コード(1, 4) = 83   '艦上爆撃機
        機種コード(1, 5) = 195  '艦上攻撃機
        機種コード(1, 6) = 99   '対潜哨戒機
        機種コード(1, 7) = 115  '艦上偵察機
        機種コード(1, 8) = 131  '水上偵察機
        機種コード(1, 9) = 147  '水上偵察機(潜水艦搭載)
        機種コード(1, 10) = 163 '飛行艇
        機種コード(1, 11) = 179 '陸上輸送機
        機種コード(1, 12) = 0
        機種コード(1, 13) = 0

        機種コード(2, 0) = 1    '陸上戦闘機
        機種コード(2, 1) = 17   '重戦闘機
        機種コード(2, 2) = 51   '軽爆撃機
        機種コード(2, 3) = 67   '重爆撃機
        機種コード(2, 4) = 99   '陸上偵察機
        機種コード(2, 5) = 179   '陸上輸送機
        機種コード(2, 6) = 0
        機種コード(2, 7) = 0
        機種コード(2, 8) = 0
        機種コード(2, 9) = 0
        機種コード(2, 10) = 0
        機種コード(2, 11) = 0
        機種コード(2, 12) = 0
        機種コード(2, 13) = 0


        ' Row 0 gives both 対潜哨戒機 and 陸上偵察機 code 99, so a plain code match cannot tell them apart;
        ' 航空機名データセット scans fixed record ranges for columns 7 and 8 instead.
        Me.航空機性能変更機種comboBox.DropDownStyle = ComboBoxStyle.Simple
        Call 航空機機種セット(0)

    End Sub
    ''' <summary>
    ''' The loop bounds stop at each row's last real entry (13, 11, 5), so padding never reaches the
    ''' list. An index outside 0 to 2 leaves the combo empty.
    ''' </summary>
    Private Sub 航空機機種セット(ByVal index As Integer)
        Dim j As Integer
        Me.航空機性能変更機種comboBox.ResetText()
        Me.航空機性能変更機種comboBox.Items.Clear()

        Select Case index
            Case 0
                For j = 0 To 13
                    Me.航空機性能変更機種comboBox.Items.Add(機種(0, j))
                Next
            Case 1
                For j = 0 To 11
                    Me.航空機性能変更機種comboBox.Items.Add(機種(1, j))
                Next
            Case 2
                For j = 0 To 5
                    Me.航空機性能変更機種comboBox.Items.Add(機種(2, j))
                Next
        End Select

    End Sub
    ''' <summary>
    ''' Empties every performance and loadout box, sets each back to white and drops the aircraft
    ''' picture.
    ''' </summary>
    Private Sub 航空機性能変更画面クリア()
        Me.航空機性能変更速度TextBox.Clear()
        Me.航空機性能変更鉄TextBox.Clear()
        Me.航空機性能変更アルミTextBox.Clear()
        Me.航空機性能変更生産TextBox.Clear()
        Me.航空機性能変更整備TextBox.Clear()
        Me.航空機性能変更設計TextBox.Clear()
        Me.航空機性能変更攻爆TextBox.Clear()
        Me.航空機性能変更攻戦TextBox.Clear()
        Me.航空機性能変更防爆TextBox.Clear()
        Me.航空機性能変更防戦TextBox.Clear()
        Me.航空機性能変更アドレスTextBox.Clear()
        Me.航空機性能変更インデックスTextBox.Clear()

        Me.移動爆弾TextBox.Clear()
        Me.移動弾数TextBox.Clear()
        Me.移動命中TextBox.Clear()
        Me.移動航続距離TextBox.Clear()
        Me.移動ガソリンTextBox.Clear()
        Me.移動高々度性能TextBox.Clear()

        Me.偵察爆弾TextBox.Clear()
        Me.偵察弾数TextBox.Clear()
        Me.偵察命中TextBox.Clear()
        Me.偵察航続距離TextBox.Clear()
        Me.偵察ガソリンTextBox.Clear()
        Me.偵察高々度性能TextBox.Clear()

        Me.装備１爆弾TextBox.Clear()
        Me.装備１弾数TextBox.Clear()
        Me.装備１命中TextBox.Clear()
        Me.装備１航続距離TextBox.Clear()
        Me.装備１ガソリンTextBox.Clear()
        Me.装備１高々度性能TextBox.Clear()

        Me.装備２爆弾TextBox.Clear()
        Me.装備２弾数TextBox.Clear()
        Me.装備２命中TextBox.Clear()
        Me.装備２航続距離TextBox.Clear()
        Me.装備２ガソリンTextBox.Clear()
        Me.装備２高々度性能TextBox.Clear()

        Me.哨戒爆弾TextBox.Clear()
        Me.哨戒弾数TextBox.Clear()
        Me.哨戒命中TextBox.Clear()
        Me.哨戒航続距離TextBox.Clear()
        Me.哨戒ガソリンTextBox.Clear()
        Me.哨戒高々度性能TextBox.Clear()

        Me.航空機性能変更必要完成度TextBox.Clear()

        Me.航空機性能変更速度TextBox.BackColor = Color.White
        Me.航空機性能変更鉄TextBox.BackColor = Color.White
        Me.航空機性能変更アルミTextBox.BackColor = Color.White
        Me.航空機性能変更生産TextBox.BackColor = Color.White
        Me.航空機性能変更整備TextBox.BackColor = Color.White
        Me.航空機性能変更設計TextBox.BackColor = Color.White
        Me.航空機性能変更攻爆TextBox.BackColor = Color.White
        Me.航空機性能変更攻戦TextBox.BackColor = Color.White
        Me.航空機性能変更防爆TextBox.BackColor = Color.White
        Me.航空機性能変更防戦TextBox.BackColor = Color.White
        Me.航空機性能変更アドレスTextBox.BackColor = Color.White
        Me.航空機性能変更インデックスTextBox.BackColor = Color.White

        Me.移動爆弾TextBox.BackColor = Color.White
        Me.移動弾数TextBox.BackColor = Color.White
        Me.移動命中TextBox.BackColor = Color.White
        Me.移動航続距離TextBox.BackColor = Color.White
        Me.移動ガソリンTextBox.BackColor = Color.White
        Me.移動高々度性能TextBox.BackColor = Color.White

        Me.偵察爆弾TextBox.BackColor = Color.White
        Me.偵察弾数TextBox.BackColor = Color.White
        Me.偵察命中TextBox.BackColor = Color.White
        Me.偵察航続距離TextBox.BackColor = Color.White
        Me.偵察ガソリンTextBox.BackColor = Color.White
        Me.偵察高々度性能TextBox.BackColor = Color.White

        Me.装備１爆弾TextBox.BackColor = Color.White
        Me.装備１弾数TextBox.BackColor = Color.White
        Me.装備１命中TextBox.BackColor = Color.White
        Me.装備１航続距離TextBox.BackColor = Color.White
        Me.装備１ガソリンTextBox.BackColor = Color.White
        Me.装備１高々度性能TextBox.BackColor = Color.White

        Me.装備２爆弾TextBox.BackColor = Color.White
        Me.装備２弾数TextBox.BackColor = Color.White
        Me.装備２命中TextBox.BackColor = Color.White
        Me.装備２航続距離TextBox.BackColor = Color.White
        Me.装備２ガソリンTextBox.BackColor = Color.White
        Me.装備２高々度性能TextBox.BackColor = Color.White

        Me.哨戒爆弾TextBox.BackColor = Color.White
        Me.哨戒弾数TextBox.BackColor = Color.White
        Me.哨戒命中TextBox.BackColor = Color.White
        Me.哨戒航続距離TextBox.BackColor = Color.White
        Me.哨戒ガソリンTextBox.BackColor = Color.White
        Me.哨戒高々度性能TextBox.BackColor = Color.White

        Me.航空機性能変更必要完成度TextBox.BackColor = Color.White

        ' Disposing before clearing releases the image's resources; the ?. skips the call when no
        ' image is set.
        Me.航空機性能変更pictureBox.BackgroundImage?.Dispose()
        Me.航空機性能変更pictureBox.BackgroundImage = Nothing
    End Sub
    ''' <summary>
    ''' Resets only the background colours of the boxes 航空機性能変更画面クリア handles, keeping their text and
    ''' the picture; the two lists of boxes must be changed together.
    ''' </summary>
    Private Sub 航空機性能変更フラッグ_クリア()
        Me.航空機性能変更速度TextBox.BackColor = Color.White
        Me.航空機性能変更鉄TextBox.BackColor = Color.White
        Me.航空機性能変更アルミTextBox.BackColor = Color.White
        Me.航空機性能変更生産TextBox.BackColor = Color.White
        Me.航空機性能変更整備TextBox.BackColor = Color.White
        Me.航空機性能変更設計TextBox.BackColor = Color.White
        Me.航空機性能変更攻爆TextBox.BackColor = Color.White
        Me.航空機性能変更攻戦TextBox.BackColor = Color.White
        Me.航空機性能変更防爆TextBox.BackColor = Color.White
        Me.航空機性能変更防戦TextBox.BackColor = Color.White
        Me.航空機性能変更アドレスTextBox.BackColor = Color.White
        Me.航空機性能変更インデックスTextBox.BackColor = Color.White
        Me.移動爆弾TextBox.BackColor = Color.White
        Me.移動弾数TextBox.BackColor = Color.White
        Me.移動命中TextBox.BackColor = Color.White
        Me.移動航続距離TextBox.BackColor = Color.White
        Me.移動ガソリンTextBox.BackColor = Color.White
        Me.移動高々度性能TextBox.BackColor = Color.White

        Me.偵察爆弾TextBox.BackColor = Color.White
        Me.偵察弾数TextBox.BackColor = Color.White
        Me.偵察命中TextBox.BackColor = Color.White
        Me.偵察航続距離TextBox.BackColor = Color.White
        Me.偵察ガソリンTextBox.BackColor = Color.White
        Me.偵察高々度性能TextBox.BackColor = Color.White

        Me.装備１爆弾TextBox.BackColor = Color.White
        Me.装備１弾数TextBox.BackColor = Color.White
        Me.装備１命中TextBox.BackColor = Color.White
        Me.装備１航続距離TextBox.BackColor = Color.White
        Me.装備１ガソリンTextBox.BackColor = Color.White
        Me.装備１高々度性能TextBox.BackColor = Color.White

        Me.装備２爆弾TextBox.BackColor = Color.White
        Me.装備２弾数TextBox.BackColor = Color.White
        Me.装備２命中TextBox.BackColor = Color.White
        Me.装備２航続距離TextBox.BackColor = Color.White
        Me.装備２ガソリンTextBox.BackColor = Color.White
        Me.装備２高々度性能TextBox.BackColor = Color.White

        Me.哨戒爆弾TextBox.BackColor = Color.White
        Me.哨戒弾数TextBox.BackColor = Color.White
        Me.哨戒命中TextBox.BackColor = Color.White
        Me.哨戒航続距離TextBox.BackColor = Color.White
        Me.哨戒ガソリンTextBox.BackColor = Color.White
        Me.哨戒高々度性能TextBox.BackColor = Color.White

        Me.航空機性能変更必要完成度TextBox.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' セットナンバー picks the mode: 0 lists records 0 to 80, 2 records 0 to 47, 4 records 48 to 80, and
    ''' 1, 3 and 5 cover those same ranges filtered by a type code. Record n sits 90 × n after the
    ''' start, and the literal offsets fit a base of 47, e.g. 4367 = 47 + 48 × 90. Any other セットナンバー
    ''' leaves the combo empty.
    ''' </summary>
    Private Sub 航空機名データセット(ByVal セットナンバー As Integer, ByVal 軍選択 As Integer, ByVal 機種選択 As Integer)
        Dim index_1 As Integer
        Dim 比較 As UInteger
        Dim 調査数 As Integer
        Me.航空機性能変更航空機名称comboBox.Items.Clear()
        Select Case セットナンバー
            Case 0
                '全機空名データセット
                index_1 = 0
                調査数 = 81
                ' 調査数 is an end bound, not a count: the callee loops from index_1 to 調査数 − 1.
                Call 航空機全調査(航空機データ起点インデックス, 調査数, index_1)
                Me.航空機性能変更航空機名称comboBox.ResetText()
            Case 1
                ' Mode 1 always takes the code from row 0 of 機種コード, whatever 軍選択 is.
                If 機種選択 = 7 Then '対潜哨戒機
                    index_1 = 40
                    調査数 = 41
                    ' With index_1 = 40 and end bound 41 only record 40 is tested, starting at
                    ' 3647 = 47 + 40 × 90.
                    Call 航空機機種別比較調査(3647, 調査数, 99, index_1)
                    Me.航空機性能変更航空機名称comboBox.ResetText()
                ElseIf 機種選択 = 8 Then 'OS2U、SB2Cカートナンバー
                    index_1 = 77
                    調査数 = 80
                    ' Tests only records 77, 78 and 79; 6977 = 47 + 77 × 90.
                    Call 航空機機種別比較調査(6977, 調査数, 99, index_1)
                    Me.航空機性能変更航空機名称comboBox.ResetText()
                Else
                    index_1 = 0
                    調査数 = 81
                    比較 = 機種コード(0, 機種選択)
                    Call 航空機機種別比較調査(航空機データ起点インデックス, 調査数, 比較, index_1)
                    Me.航空機性能変更航空機名称comboBox.ResetText()
                End If
            Case 2
                '全機空名データセット(旧版航空機を包含させる）
                index_1 = 0
                調査数 = 48
                Call 航空機全調査(航空機データ起点インデックス, 調査数, index_1)
                Me.航空機性能変更航空機名称comboBox.ResetText()

            Case 3
                '機種名データセット(旧版航空機を包含させる）
                index_1 = 0
                調査数 = 48
                比較 = 機種コード(軍選択, 機種選択)
                ' Unlike mode 1, the code comes from the row picked by 軍選択; a padding column gives
                ' code 0, so only records whose first value is 0 are listed.
                Call 航空機機種別比較調査(航空機データ起点インデックス, 調査数, 比較, index_1)
                Me.航空機性能変更航空機名称comboBox.ResetText()
            Case 4
                '追加機の全機空名データセット
                index_1 = 48
                調査数 = 81
                ' In this mode buffer column 0 holds record 48, not record 0.
                Call 航空機全調査(4367, 調査数, index_1)
                Me.航空機性能変更航空機名称comboBox.ResetText()


            Case 5
                '追加機の機種名データセット
                index_1 = 48
                調査数 = 81
                比較 = 機種コード(軍選択, 機種選択)
                Call 航空機機種別比較調査(4367, 調査数, 比較, index_1)
                Me.航空機性能変更航空機名称comboBox.ResetText()

        End Select
    End Sub
    ''' <summary>
    ''' Lists every record from index_1 up to 調査数 − 1 without reading SaveData. count starts at 0 on
    ''' each call, so buffer column k belongs to combo item k; columns past the last one written
    ''' keep values from an earlier fill, and only the first Items.Count columns are meaningful.
    ''' </summary>
    Private Sub 航空機全調査(ByVal x_index As Integer, ByVal 調査数 As Integer, ByVal index_1 As Integer)
        Dim i, j As Integer
        Dim count As Object = 0
        i = index_1
        For j = i To 調査数 - 1

            Me.航空機性能変更航空機名称comboBox.Items.Add(航空機名(index_1))

            航空機名インデックスバッファ(0, count) = 航空機名インデックス(0, index_1)
            航空機名インデックスバッファ(1, count) = 航空機名インデックス(1, index_1)
            航空機名インデックスバッファ(2, count) = 航空機名インデックス(2, index_1)
            count += 1
            x_index += 90
            index_1 += 1
        Next

    End Sub
    ''' <summary>
    ''' Reads SaveData at the start of each record and lists the record only when that value equals
    ''' 比較; count advances only on a match, keeping the buffer packed in combo order. Example: 比較 =
    ''' 99, index_1 = 77, end bound 80 reads offsets 6977, 7067 and 7157.
    ''' </summary>
    Private Sub 航空機機種別比較調査(ByVal x_index As Integer, ByVal 調査数 As Integer, ByVal 比較 As Integer, ByVal index_1 As Integer)
        Dim i, j As Integer
        Dim temp As Integer
        Dim count As Object = 0
        i = index_1
        For j = i To 調査数 - 1
            temp = SaveData(x_index)
            If temp = 比較 Then
                Me.航空機性能変更航空機名称comboBox.Items.Add(航空機名(index_1))

                航空機名インデックスバッファ(0, count) = 航空機名インデックス(0, index_1)
                航空機名インデックスバッファ(1, count) = 航空機名インデックス(1, index_1)
                航空機名インデックスバッファ(2, count) = 航空機名インデックス(2, index_1)
                count += 1

            End If
            ' x_index and index_1 advance on every pass, matched or not, so the offset stays tied
            ' to the record number.
            x_index += +90
            index_1 += 1
        Next

    End Sub
    ''' <summary>
    ''' Checking makes the army combo a DropDown box and empties the type list; it stays empty when
    ''' the type filter flag is 1, otherwise it is refilled from row 0, and the name list is emptied
    ''' either way. Unchecking returns the army combo to Simple and refills types from row 0; all
    ''' names are relisted only when the type filter flag is 0, otherwise the name list is emptied.
    ''' </summary>
    Private Sub 航空機性能変更軍フィルターCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更軍フィルターCheckBox.CheckedChanged
        If 航空機性能変更軍フィルターCheckBox.Checked = True Then
            航空機性能変更軍フィルターチェック = 1

            Me.航空機性能変更軍comboBox.DropDownStyle = ComboBoxStyle.DropDown
            Me.航空機性能変更機種comboBox.Items.Clear()

            Me.航空機性能変更航空機名称comboBox.ResetText()
            ' 航空機性能変更機種フィルターチェック is only read in this handler, so the outcome also depends on how
            ' the type filter last set it.
            If 航空機性能変更機種フィルターチェック = 1 Then
                Me.航空機性能変更航空機名称comboBox.Items.Clear()
                Me.航空機性能変更機種comboBox.ResetText()
                Me.航空機性能変更軍comboBox.ResetText()

            Else
                Call 航空機機種セット(0)
                Me.航空機性能変更航空機名称comboBox.Items.Clear()
                Me.航空機性能変更機種comboBox.ResetText()
                Me.航空機性能変更軍comboBox.ResetText()
            End If
            ' The screen clear runs last in both branches so no values from the previously chosen
            ' aircraft stay visible after the lists change.
            Call 航空機性能変更画面クリア()
        Else
            航空機性能変更軍フィルターチェック = 0
            Me.航空機性能変更軍comboBox.DropDownStyle = ComboBoxStyle.Simple
            If 航空機性能変更機種フィルターチェック = 1 Then
                Call 航空機機種セット(0)
                Me.航空機性能変更航空機名称comboBox.Items.Clear()
                Me.航空機性能変更機種comboBox.ResetText()
                Me.航空機性能変更軍comboBox.ResetText()
                Me.航空機性能変更航空機名称comboBox.ResetText()

            Else
                Call 航空機機種セット(0)
                ' Mode 0 relists every record and resets the name combo text.
                Call 航空機名データセット(0, 0, 0)
                Me.航空機性能変更軍comboBox.ResetText()
                Me.航空機性能変更機種comboBox.ResetText()
            End If
            Call 航空機性能変更画面クリア()
        End If

    End Sub

#End Region

End Class
