' Drives the aircraft-maintenance page of the main form. It resets a grid of 16 rows, each with
' three text boxes (the 航空機名, 稼動機数 and 要整備機数 columns), and six maintenance-line boxes. It switches
' which of those two areas accepts input, colours cells and labels by number, and fills the base
' and branch lists. Controls are found by building a name string into the shared Page1ControlName
' field and indexing TabPage5.Controls or the line GroupBox's Controls, so every generated name
' must exist in that exact container. The two input-mode routines set 航空機整備ラインモードフラッグ to 0 or 1,
' and the count functions read columns 1 to 7 of one 航空機整備バッファライン row.
Option Explicit On

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Each MouseLeave handler here sets only its own control's background back to TextBoxバックカラー1.
    ''' </summary>
    Private Sub 装備１ガソリンTextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備１ガソリンTextBox.MouseLeave

        装備１ガソリンTextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備１高々度性能TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備１高々度性能TextBox.MouseLeave

        装備１高々度性能TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備２爆弾TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備２爆弾TextBox.MouseLeave

        装備２爆弾TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備２弾数TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備２弾数TextBox.MouseLeave

        装備２弾数TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備２命中TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備２命中TextBox.MouseLeave

        装備２命中TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備２航続距離TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備２航続距離TextBox.MouseLeave

        装備２航続距離TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備２ガソリンTextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備２ガソリンTextBox.MouseLeave

        装備２ガソリンTextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 装備２高々度性能TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 装備２高々度性能TextBox.MouseLeave

        装備２高々度性能TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 哨戒爆弾TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 哨戒爆弾TextBox.MouseLeave

        哨戒爆弾TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 哨戒弾数TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 哨戒弾数TextBox.MouseLeave

        哨戒弾数TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 哨戒命中TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 哨戒命中TextBox.MouseLeave

        哨戒命中TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 哨戒航続距離TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 哨戒航続距離TextBox.MouseLeave

        哨戒航続距離TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 哨戒ガソリンTextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 哨戒ガソリンTextBox.MouseLeave

        哨戒ガソリンTextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 哨戒高々度性能TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 哨戒高々度性能TextBox.MouseLeave

        哨戒高々度性能TextBox.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更必要完成度TextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更必要完成度TextBox.MouseLeave

        航空機性能変更必要完成度TextBox.BackColor = TextBoxバックカラー1

    End Sub

    ''' <summary>
    ''' The 航空機性能変更 labels are reset with the same TextBox colour value, so labels and text boxes
    ''' share one resting background.
    ''' </summary>
    Private Sub 航空機性能変更移動Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更移動Label.MouseLeave

        航空機性能変更移動Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更偵察Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更偵察Label.MouseLeave

        航空機性能変更偵察Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更装備１Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更装備１Label.MouseLeave

        航空機性能変更装備１Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更装備２Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更装備２Label.MouseLeave

        航空機性能変更装備２Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更哨戒Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更哨戒Label.MouseLeave

        航空機性能変更哨戒Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更爆弾Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更爆弾Label.MouseLeave

        航空機性能変更爆弾Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更弾数Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更弾数Label.MouseLeave

        航空機性能変更弾数Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更命中Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更命中Label.MouseLeave

        航空機性能変更命中Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更航続距離Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更航続距離Label.MouseLeave

        航空機性能変更航続距離Label.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更ガソリンLabel_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更ガソリンLabel.MouseLeave

        航空機性能変更ガソリンLabel.BackColor = TextBoxバックカラー1

    End Sub

    Private Sub 航空機性能変更高々度性能Label_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更高々度性能Label.MouseLeave

        航空機性能変更高々度性能Label.BackColor = TextBoxバックカラー1

    End Sub

    ''' <summary>
    ''' Resets the page in a fixed order: row-entry mode first (mode flag 0), then the base list,
    ''' then the two option lists with their checkboxes held disabled while they are refilled and
    ''' unchecked. Only after that come colours, text, the selection grids and the cursor. The combo
    ''' boxes are emptied with ResetText after their lists are built, and the prompt text is set
    ''' near the end.
    ''' </summary>
    Private Sub 根拠地航空機整備ver001_Load()

        整備ライン入力不可()         '  航空機バッファライン　ラインモード入力不可
        航空機整備根拠地データセット()

        航空機整備軍CheckBox.Enabled = False
        航空機整備機種CheckBox.Enabled = False

        航空機整備軍セット()
        航空機整備軍CheckBox.Checked = False
        航空機整備機種セット()
        航空機整備機種CheckBox.Checked = False

        航空機整備軍CheckBox.Enabled = True
        航空機整備機種CheckBox.Enabled = True

        航空機整備画面クリア()
        選択TextBoxラインカラーbox初期化()
        選択カーソルの位置初期化()

        選択フェイズBoxラインカラー初期化()
        航空機整備アドレスTextBox.Clear()
        航空機整備インデックスTextBox.Clear()

        航空機整備航空機名データセット(0, 0, 0)

        航空機整備航空機名ComboBox.DropDownStyle = ComboBoxStyle.Simple
        航空機整備根拠地名ComboBox.ResetText()
        航空機整備航空機名ComboBox.ResetText()
        航空機整備軍ComboBox.ResetText()
        航空機整備機種ComboBox.ResetText()
        航空機整備メッセージTextBox.Text = "←まず根拠地名を選んでください"
        まず根拠地を選んでね4_2(1)

    End Sub

    ''' <summary>
    ''' スイッチ 0 disables and 1 enables the three text boxes of all 16 rows; any other value changes
    ''' nothing. The mode flag and the maintenance-line boxes are left untouched.
    ''' </summary>
    Private Sub まず根拠地を選んでね4_1(ByVal スイッチ As Integer)

        Dim index As Integer

        Select Case スイッチ

            Case 0

                For index = 0 To 15

                    Page1ControlName = "航空機整備航空機名" & index & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = False
                    Page1ControlName = "航空機整備稼動機数" & index & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = False
                    Page1ControlName = "航空機整備要整備機数" & index & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = False

                Next

            Case 1

                For index = 0 To 15

                    Page1ControlName = "航空機整備航空機名" & index & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = True
                    Page1ControlName = "航空機整備稼動機数" & index & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = True
                    Page1ControlName = "航空機整備要整備機数" & index & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = True

                Next

        End Select

    End Sub

    ''' <summary>
    ''' Same 0/1 switch pattern for the 決定, キャンセル, 配置 and 廃棄 buttons; other values leave them
    ''' unchanged.
    ''' </summary>
    Private Sub まず根拠地を選んでね4_2(ByVal スイッチ As Integer)

        Select Case スイッチ

            Case 0

                航空機整備決定Button.Enabled = False
                航空機整備キャンセルButton.Enabled = False
                航空機整備配置Button.Enabled = False
                航空機整備廃棄Button.Enabled = False

            Case 1

                航空機整備決定Button.Enabled = True
                航空機整備キャンセルButton.Enabled = True
                航空機整備配置Button.Enabled = True
                航空機整備廃棄Button.Enabled = True

        End Select

    End Sub

    ''' <summary>
    ''' Locks out base selection and sets 根拠地航空機整備表示数値変更フラッグ to 1 in one step.
    ''' </summary>
    Private Sub 航空機整備受付拒否()

        航空機整備根拠地名ComboBox.Enabled = False
        根拠地航空機整備表示数値変更フラッグ = 1

    End Sub

    ''' <summary>
    ''' Row-entry mode, whatever the name suggests: it enables all 16 rows and the list, checkbox,
    ''' 配置 and 廃棄 controls, disables the six line boxes and the two line buttons, and sets the mode
    ''' flag to 0 last. It does not touch 航空機整備根拠地名ComboBox, which 整備ライン以外入力不可 disables.
    ''' </summary>
    Private Sub 整備ライン入力不可()

        Dim index As Integer

        For index = 0 To 15

            Page1ControlName = "航空機整備航空機名" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = True
            Page1ControlName = "航空機整備稼動機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = True
            Page1ControlName = "航空機整備要整備機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = True

        Next

        ' The line boxes sit inside 航空機整備ラインGroupBox rather than directly on TabPage5, so they are
        ' looked up in the group box's own Controls collection; Controls(name) returns Nothing for
        ' a name not held by that container.
        For index = 0 To 5

            Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).Enabled = False

        Next
        航空機整備航空機名ComboBox.Enabled = True
        航空機整備軍ComboBox.Enabled = True
        航空機整備機種ComboBox.Enabled = True
        航空機整備機種CheckBox.Enabled = True
        航空機整備軍CheckBox.Enabled = True
        航空機整備配置Button.Enabled = True
        航空機整備廃棄Button.Enabled = True
        整備ライン整備完了Button.Enabled = False
        整備ライン廃棄Button.Enabled = False
        航空機整備ラインモードフラッグ = 0

    End Sub

    ''' <summary>
    ''' Line-entry mode, the mirror of 整備ライン入力不可: rows and every selector including the base combo
    ''' are disabled, while the six line boxes and the two line buttons are enabled. Here the mode
    ''' flag is set to 1 before the selectors change, whereas the opposite routine sets it last.
    ''' </summary>
    Private Sub 整備ライン以外入力不可()

        Dim index As Integer

        For index = 0 To 15

            Page1ControlName = "航空機整備航空機名" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = False
            Page1ControlName = "航空機整備稼動機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = False
            Page1ControlName = "航空機整備要整備機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = False

        Next

        For index = 0 To 5

            Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).Enabled = True

        Next

        航空機整備ラインモードフラッグ = 1
        航空機整備根拠地名ComboBox.Enabled = False
        航空機整備航空機名ComboBox.Enabled = False
        航空機整備軍ComboBox.Enabled = False
        航空機整備機種ComboBox.Enabled = False
        航空機整備機種CheckBox.Enabled = False
        航空機整備軍CheckBox.Enabled = False
        航空機整備配置Button.Enabled = False
        航空機整備廃棄Button.Enabled = False
        整備ライン整備完了Button.Enabled = True
        整備ライン廃棄Button.Enabled = True

    End Sub

    ''' <summary>
    ''' Clears the page in two passes over 16×3 row boxes and 6 line boxes: all backgrounds to
    ''' フォームバックカラー first, then all text. Enabled state is left as it is.
    ''' </summary>
    Private Sub 航空機整備画面クリア()

        Dim index As Integer

        For index = 0 To 15

            Page1ControlName = "航空機整備航空機名" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).BackColor = フォームバックカラー
            Page1ControlName = "航空機整備稼動機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).BackColor = フォームバックカラー
            Page1ControlName = "航空機整備要整備機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).BackColor = フォームバックカラー

        Next

        For index = 0 To 5

            Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = フォームバックカラー

        Next

        For index = 0 To 15

            Page1ControlName = "航空機整備航空機名" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Text = ""
            Page1ControlName = "航空機整備稼動機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Text = ""
            Page1ControlName = "航空機整備要整備機数" & index & "TextBox"
            TabPage5.Controls(Page1ControlName).Text = ""

        Next

        For index = 0 To 5

            Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).Text = ""

        Next

    End Sub

    ''' <summary>
    ''' Empties only the six line boxes through their direct field names; backgrounds, enabled state
    ''' and the rows are not touched.
    ''' </summary>
    Private Sub 航空機各整備ライン数値表示クリア()

        航空機整備ライン整備0TextBox.Clear()
        航空機整備ライン整備1TextBox.Clear()
        航空機整備ライン整備2TextBox.Clear()
        航空機整備ライン整備3TextBox.Clear()
        航空機整備ライン整備4TextBox.Clear()
        航空機整備ライン整備5TextBox.Clear()

    End Sub


    ''' <summary>
    ''' Marks all 3 columns × 16 rows with 1, the same number that TextBox１ラインバックカラー表示 maps to
    ''' フォームバックカラー.
    ''' </summary>
    Private Sub 選択TextBoxラインカラーbox初期化()

        Dim index1 As Integer
        Dim index2 As Integer

        For index1 = 0 To 2

            For index2 = 0 To 15

                選択TextBoxラインカラーbox(index1, index2) = 1

            Next

        Next

    End Sub

    ''' <summary>
    ''' Puts the selection back on column 0, row 0 and clears 選択航空機ライン入力フラッグ.
    ''' </summary>
    Private Sub 選択カーソルの位置初期化()

        CursorX = 0
        CursorY = 0
        選択航空機ライン入力フラッグ = 0

    End Sub

    ''' <summary>
    ''' Sets all six entries to 2, the number both colour tables below map to white.
    ''' </summary>
    Private Sub 選択フェイズBoxラインカラー初期化()

        Dim index As Integer

        For index = 0 To 5

            選択フェイズBoxラインカラーbox(index) = 2

        Next

    End Sub

    ''' <summary>
    ''' line is put into the control name as given, so it must be 0 to 15 for the box to exist.
    ''' </summary>
    Private Sub 航空機名TextBox１ライン表示(ByVal line As Integer, ByVal aircraftName As String)

        Page1ControlName = "航空機整備航空機名" & line & "TextBox"
        TabPage5.Controls(Page1ControlName).Text = aircraftName

    End Sub

    ''' <summary>
    ''' Empties one row's 稼動機数 box; the 要整備機数 routine below does the same for the third column.
    ''' </summary>
    Private Sub 稼動機数TextBox１ライン数値クリア(ByVal line As Integer)

        Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
        TabPage5.Controls(Page1ControlName).Text = ""

    End Sub

    Private Sub 要整備機数TextBox１ライン数値クリア(ByVal line As Integer)

        Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
        TabPage5.Controls(Page1ControlName).Text = ""

    End Sub

    ''' <summary>
    ''' Works in two steps: カラーナンバー picks the colour (1 or any unlisted number gives フォームバックカラー, 2
    ''' white, 3 red, 4 GreenYellow, 5 LightSkyBlue), then x1 picks the column within row line.
    ''' Example: x1 = 2, line = 4, カラーナンバー = 3 turns 航空機整備要整備機数4TextBox red.
    ''' </summary>
    Private Sub TextBox１ラインバックカラー表示(ByVal x1 As Integer, ByVal line As Integer, ByVal カラーナンバー As Integer)

        Dim col As Object = New Object

        Select Case カラーナンバー

            Case 1
                col = フォームバックカラー
            Case 2

                col = Color.White

            Case 3

                col = Color.Red

            Case 4

                col = Color.GreenYellow

            Case 5

                col = Color.LightSkyBlue

            Case Else

                col = フォームバックカラー

        End Select

        ' An x1 outside 0 to 2 matches no case, so the colour is chosen but nothing is painted.
        Select Case x1

            Case 0

                Page1ControlName = "航空機整備航空機名" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = col

            Case 1

                Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = col

            Case 2

                Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = col

        End Select

    End Sub

    ''' <summary>
    ''' sign 0 writes to the 稼動機数 column and 1 to the 要整備機数 column, with the integer turned into the
    ''' box text by implicit conversion, so 7 shows as "7". Any other sign writes nothing.
    ''' </summary>
    Private Sub TextBox１ライン数値表示(ByVal line As Integer, ByVal 数値 As Integer, ByVal sign As Integer)

        Select Case sign

            Case 0

                Page1ControlName = "航空機整備稼動機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = 数値

            Case 1

                Page1ControlName = "航空機整備要整備機数" & line & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = 数値

        End Select

    End Sub

    ''' <summary>
    ''' Same number-to-colour table as TextBox１ラインバックカラー表示, except that 5 gives DarkSlateBlue here
    ''' instead of LightSkyBlue.
    ''' </summary>
    Private Sub ラベルラインバックカラー表示(ByVal line As Integer, ByVal カラーナンバー As Integer)

        Dim col As Object = New Object

        Select Case カラーナンバー

            Case 1
                col = フォームバックカラー
            Case 2

                col = Color.White

            Case 3

                col = Color.Red

            Case 4

                col = Color.GreenYellow

            Case 5
                col = Color.DarkSlateBlue

            Case Else

                col = フォームバックカラー

        End Select

        ' Row labels are looked up directly on TabPage5 as ライン0Label, ライン1Label and so on.
        Page1ControlName = "ライン" & line & "Label"
        TabPage5.Controls(Page1ControlName).BackColor = col

    End Sub

    ''' <summary>
    ''' Paints all six line boxes together: 0 white, 1 フォームバックカラー, 2 red. Unlike the numbered tables
    ''' above, any other value leaves them as they are.
    ''' </summary>
    Private Sub 航空機各整備ラインバックカラー表示(ByVal カラー As Integer)

        Dim index As Integer

        Select Case カラー

            Case 0

                For index = 0 To 5

                    Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
                    航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = Color.White

                Next

            Case 1

                For index = 0 To 5

                    Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
                    航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = フォームバックカラー

                Next

            Case 2

                For index = 0 To 5

                    Page1ControlName = "航空機整備ライン整備" & index & "TextBox"
                    航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = Color.Red

                Next

        End Select

    End Sub

    Private Function 航空機整備ライン要整備機数ＭＡＸ入力数字計算(ByVal カーソルの位置_ｙ As Integer, ByVal 自身のライン As Integer) As Integer

        Dim 機数1 As Integer
        Dim 機数2 As Integer
        Dim 機数3 As Integer
        Dim 機数4 As Integer
        Dim 機数5 As Integer
        Dim 機数6 As Integer
        Dim 機数7 As Integer

        機数1 = 航空機整備バッファライン(1, カーソルの位置_ｙ)
        機数2 = 航空機整備バッファライン(2, カーソルの位置_ｙ)
        機数3 = 航空機整備バッファライン(3, カーソルの位置_ｙ)
        機数4 = 航空機整備バッファライン(4, カーソルの位置_ｙ)
        機数5 = 航空機整備バッファライン(5, カーソルの位置_ｙ)
        機数6 = 航空機整備バッファライン(6, カーソルの位置_ｙ)
        機数7 = 航空機整備バッファライン(7, カーソルの位置_ｙ)

        ' Example: with row values 4, 2, 1, 0, 0, 0, 0 in columns 1 to 7 and 自身のライン = 0, column 2
        ' is dropped, giving AircraftLineMaxInputCount − 4 − 1. A value outside 0 to 6 drops
        ' nothing, and the result goes negative once the other columns exceed the limit.
        Select Case 自身のライン

            Case 0

                機数2 = 0

            Case 1

                機数3 = 0

            Case 2

                機数4 = 0

            Case 3

                機数5 = 0

            Case 4

                機数6 = 0

            Case 5

                機数7 = 0

            Case 6

                機数1 = 0

        End Select

        航空機整備ライン要整備機数ＭＡＸ入力数字計算 = AircraftLineMaxInputCount - 機数1 - 機数2 - 機数3 - 機数4 - 機数5 - 機数6 - 機数7

    End Function

    Private Function 航空機整備ライン要整備機数合計計算(ByVal カーソルの位置_ｙ As Integer) As Integer

        Dim 合計 As Integer

        合計 = 航空機整備バッファライン(2, カーソルの位置_ｙ) + _
            航空機整備バッファライン(3, カーソルの位置_ｙ) + _
            航空機整備バッファライン(4, カーソルの位置_ｙ) + _
            航空機整備バッファライン(5, カーソルの位置_ｙ) + _
            航空機整備バッファライン(6, カーソルの位置_ｙ) + _
            航空機整備バッファライン(7, カーソルの位置_ｙ)

        航空機整備ライン要整備機数合計計算 = 合計

    End Function

    Private Function 航空機整備航空機名取得(ByVal ＩＤ As Integer) As String

        航空機整備航空機名取得 = 航空機名(ＩＤ)

    End Function

    ''' <summary>
    ''' Fills the base combo box and 根拠地バッファ together. seq grows only for entries that pass the
    ''' SaveData check, so combo item n and 根拠地バッファ(*, n) describe the same base. Every entry of the
    ''' chosen map's table is visited in order.
    ''' </summary>
    Private Sub 航空機整備根拠地データセット()

        Dim index As Integer
        Dim limit As Integer
        Dim bashoindex As Integer
        Dim seq As Integer

        seq = 0
        航空機整備根拠地名ComboBox.ResetText()
        航空機整備根拠地名ComboBox.Items.Clear() '最初に一度だけコンボボックステキストセット

        ' bashoindex is a SaveData offset that starts at 根拠地起点インデックス and afterwards takes each
        ' entry's column 3 value.
        bashoindex = 根拠地起点インデックス

        ' 太平洋マップ = 0 selects the 132-entry 太平洋 table; any other value selects the 34-entry 西海岸
        ' table, and limit has to match the table used.
        If 太平洋マップ = 0 Then

            limit = 132

            For index = 0 To limit - 1

                ' An entry is listed only when its SaveData slot is 0. Example: with start offset
                ' S, entry 0 is checked at SaveData(S + 1); if entry 0's column 3 holds T, entry 1
                ' is then checked at SaveData(T + 1).
                If SaveData(bashoindex + 1) = 0 Then

                    航空機整備根拠地名ComboBox.Items.Add(根拠地名太平洋マップ(index))

                    根拠地バッファ(0, seq) = 根拠地名太平洋マップインデックス(0, index)  'ポインター中心座標インデックスをバッファ
                    根拠地バッファ(1, seq) = 根拠地名太平洋マップインデックス(1, index)  '開始根拠地インデックス
                    根拠地バッファ(2, seq) = 根拠地名太平洋マップインデックス(2, index)  '移動力インデックス
                    根拠地バッファ(3, seq) = 根拠地名太平洋マップインデックス(3, index)  '開始根拠地インデックス

                    seq = seq + 1

                End If

                ' Runs whether or not the entry was added, so the chain of offsets advances
                ' through every entry.
                bashoindex = 根拠地名太平洋マップインデックス(3, index)

            Next index

        Else

            limit = 34

            For index = 0 To limit - 1

                If SaveData(bashoindex + 1) = 0 Then

                    航空機整備根拠地名ComboBox.Items.Add(根拠地名西海岸マップ(index))
                    根拠地バッファ(0, seq) = 根拠地名西海岸マップインデックス(0, index)  'ポインター中心座標インデックスをバッファ
                    根拠地バッファ(1, seq) = 根拠地名西海岸マップインデックス(1, index)  '開始根拠地インデックス
                    根拠地バッファ(2, seq) = 根拠地名西海岸マップインデックス(2, index)  '移動力インデックス
                    根拠地バッファ(3, seq) = 根拠地名西海岸マップインデックス(3, index)  '開始根拠地インデックス

                    seq = seq + 1

                End If

                bashoindex = 根拠地名西海岸マップインデックス(3, index)

            Next index

        End If

    End Sub

    ''' <summary>
    ''' Writes the same two strings at index 0 and 1 of both the 航空機整備軍 array and the combo box, so
    ''' a combo index maps straight onto the array. The closing ResetText leaves the combo with no
    ''' text shown.
    ''' </summary>
    Private Sub 航空機整備軍セット()

        航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.Simple
        'コンボボックスを編集可能コンボボックスに
        航空機整備軍ComboBox.Items.Clear()
        航空機整備軍ComboBox.ResetText() '最初に一度だけコンボボックステキストセット
        航空機整備軍(0) = "海軍機"
        航空機整備軍(1) = "陸軍機"
        航空機整備軍ComboBox.Items.Insert(0, "海軍機")
        航空機整備軍ComboBox.Items.Insert(1, "陸軍機")

        航空機整備軍ComboBox.ResetText()

    End Sub

End Class
