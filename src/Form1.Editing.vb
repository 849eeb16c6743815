' Edits one stage record held in tempData. Control event handlers copy combo-box and numeric
' values into its fields, mouse handlers paint tile codes and player start cells onto its grid,
' and pictureBoxMain's Paint handler redraws the grid from it. Every edit sets the shared modified
' flag, which AskSave checks before the form switches stages or closes. Saving runs
' CheckEnableStage first, and only if it passes does WriteStageDataFromTemp write tempData back at
' tempIndex. Preset combo boxes overwrite whole sections of tempData and refresh the controls with
' allChangeFlag raised, so the per-control handlers keep the preset selection.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

  ' フィールド '

#Region "Fields"

    ''' <summary>
    ''' Pair of integer coordinates. Being a structure, it is copied by value on assignment, which
    ''' lets the stage DeepCopy copy player positions element by element.
    ''' </summary>
    Public Structure Ipair
        Public x As Integer
        Public y As Integer
    End Structure
  ' オリジナルのメモリデータ
  ' データ編集中かどうか

    ' プリセットデータ
#Region "Class CItemSet"
    ''' <summary>
    ''' Item counts for one stage. itemnum has 33 slots (indices 0 to 32) addressed by the numeric
    ''' controls' Tag values, and rooey is a separate count; this file also stores combo-box
    ''' settings in slots 27 to 31.
    ''' </summary>
    Public Class CItemSet : Implements ICloneable
        Sub New()
            itemnum = New Integer(32) {}
        End Sub

        ''' <summary>
        ''' Private, so callers go through DeepCopy; MemberwiseClone leaves the copy sharing this
        ''' instance's itemnum array.
        ''' </summary>
        Private Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function

        ''' <summary>
        ''' After the shallow clone the copy's itemnum still points at this instance's array, so a
        ''' fresh 33-element array is allocated and filled, and edits to the copy leave the original
        ''' untouched.
        ''' </summary>
        Public Function DeepCopy() As CItemSet
            Dim obj As CItemSet
            obj = DirectCast(Me.Clone(), CItemSet)

            obj.itemnum = New Integer(32) {}
            For i = 0 To 32
                obj.itemnum(i) = Me.itemnum(i)
            Next
            Return obj
        End Function

        Public itemnum() As Integer
        Public rooey As Integer
    End Class
#End Region

#Region "Class CStageData"
    ''' <summary>
    ''' One stage's editable data: display settings stored as integer indices, two item sets, player
    ''' start positions and the tile grid.
    ''' </summary>
    Public Class CStageData : Implements ICloneable
        Sub New()
            item_arranged = New CItemSet()
            item_initial = New CItemSet()
            playermap = New Ipair(4) {}
            stagemap = New Integer(13, 11) {}
        End Sub

        Private Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function

        ''' <summary>
        ''' Clone copies the integer settings but leaves both item sets and both arrays shared, so
        ''' each is replaced here: item sets through their own DeepCopy, the player array by copying
        ''' structure values, and the grid cell by cell over its full 14 by 12 bounds.
        ''' </summary>
        Public Function DeepCopy() As CStageData
            Dim obj As CStageData
            obj = DirectCast(Me.Clone(), CStageData)
            obj.item_arranged = Me.item_arranged.DeepCopy()
            obj.item_initial = Me.item_initial.DeepCopy()
            obj.playermap = New Ipair(4) {}
            For i = 0 To 4
                obj.playermap(i) = Me.playermap(i)
            Next
            obj.stagemap = New Integer(13, 11) {}
            For i = 0 To 13
                For j = 0 To 11
                    obj.stagemap(i, j) = Me.stagemap(i, j)
                Next
            Next
            Return obj
        End Function

        Public image As Integer         ' 背景画像インデックス
        Public bgm As Integer           ' BGMインデックス
        Public density As Integer       ' ブロック密度
        Public rule As Integer          ' ルール
        Public rest As Integer          ' 休憩
        Public curtainfire As Integer   ' カーテンファイヤー
        ''' <summary>
        ''' Counts edited through the numericArranged controls; CalcArrangedItem totals slots 0 to
        ''' 27 plus rooey.
        ''' </summary>
        Public item_arranged As CItemSet
        ''' <summary>
        ''' Counts edited through the numericInitial controls and several combo boxes.
        ''' </summary>
        Public item_initial As CItemSet
        ''' <summary>
        ''' Five entries are allocated, but this file reads and writes only entries 0 to 3.
        ''' Coordinates are picture cells where 0 is the border, so they run 1 to 13 across and 1 to
        ''' 11 down, one higher than the matching stagemap indices.
        ''' </summary>
        Public playermap() As Ipair
        ''' <summary>
        ''' Allocated 14 by 12, but this file uses only indices 0 to 12 by 0 to 10, the 13 by 11
        ''' area inside the drawn border.
        ''' </summary>
        Public stagemap(,) As Integer   ' ステージマスデータ
    End Class
#End Region

    ' 選択されたマスの種類

    ' アイテム名称テキスト

  ' マップイメージ

#End Region

  '   NUD作成による定義   '

#Region "NUD Variables"

#Region "Arranged Item"
  ' 配置アイテム関連 #

#End Region

#End Region

#Region "Methods"

#Region "Utility"
  ' アイテムを配置するためのマス数がチェックする
Private Function CheckEnableStage() As Boolean
    ' 成否フラグ
    Dim completeFlag As Boolean = False
    ' Checks run in a fixed order and stop at the first failure, which shows one error box and
    ' returns False; True comes back only when every check passes. This first check parses the
    ' label texts, so they must hold integers and be current. For example, a sum of 12 against
    ' preset 4 plus soft blocks 6 fails because 12 > 10.
    If Integer.Parse(LabelItemSum.Text) > Integer.Parse(LabelPresetItem.Text) + Integer.Parse(Me.labelSoftBlock.Text) Then
        MessageBox.Show("アイテムを配置できる数に対して" & Environment.NewLine & _
                        "配置アイテム合計数が多すぎます。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    ' Reused as a counter by several checks below and reset before each one.
    Dim result As Integer
    ' プレイヤー直下に移動不可能地形が存在するか
    For i As Integer = 0 To 3
        ' Player positions are picture cells, so subtracting 1 gives the stagemap index; a player
        ' at (1,1) checks grid cell (0,0).
        If CheckMovable(tempData.playermap(i).x - 1, _
                        tempData.playermap(i).y - 1) = False Then
            completeFlag = True
            Exit For
        End If
    Next i
    If completeFlag Then
        MessageBox.Show("プレイヤー初期位置の直下は移動可能地形でなければなりません。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    ' プレイヤー直下にアイテムが配置してあるか
    For i As Integer = 0 To 3
        ' Any start position whose grid cell holds code 22 rejects the stage.
        If tempData.stagemap(tempData.playermap(i).x - 1, _
                        tempData.playermap(i).y - 1) = 22 Then
            completeFlag = True
            Exit For
        End If
    Next i
    If completeFlag Then
        MessageBox.Show("プレイヤー初期位置の直下にアイテム直接配置は御遠慮ください。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    ' レールが分岐していないかどうか
    ' だったら前後左右ソフトブロックor硬レールが３箇所以上設置されていればアウト
    Dim railFlag As Boolean
    railFlag = False
    ' Scans only the 13 by 11 used grid. For every cell holding code 8, or that CheckMapTip
    ' reports as 14, it counts how many of the four neighbours are 8 or 14, and three or more
    ' counts as a branch. For example, a rail cell with rail to its left, right and above gives
    ' result 3 and fails. railFlag records that at least one such cell exists, for the next check.
    For i As Integer = 0 To 12
        For j As Integer = 0 To 10
            If tempData.stagemap(i, j) = 8 _
            Or CheckMapTip(i, j, 14) Then
                railFlag = True
                result = 0
                If CheckMapTip(i - 1, j, 8) _
                Or CheckMapTip(i - 1, j, 14) Then
                    result += 1
                End If
                If CheckMapTip(i + 1, j, 8) _
                Or CheckMapTip(i + 1, j, 14) Then
                    result += 1
                End If
                If CheckMapTip(i, j - 1, 8) _
                Or CheckMapTip(i, j - 1, 14) Then
                    result += 1
                End If
                If CheckMapTip(i, j + 1, 8) _
                Or CheckMapTip(i, j + 1, 14) Then
                    result += 1
                End If
                If result >= 3 Then
                    completeFlag = True
                    Exit For
                End If
            End If
        Next j
    Next i
    If completeFlag Then
        MessageBox.Show("レールが分岐してはいけません。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    ' 移動書架の存在チェック
    Dim sirakoFlag As Boolean
    sirakoFlag = False
    ' Runs only when the rail scan saw such a cell, and then requires at least one cell holding
    ' exactly code 14. The inner Exit For and the outer flag test together stop both loops at the
    ' first hit.
    If railFlag Then
        For i As Integer = 0 To 12
            For j As Integer = 0 To 10
                If tempData.stagemap(i, j) = 14 Then
                    sirakoFlag = True
                    Exit For
                End If
            Next j
            If sirakoFlag Then Exit For
        Next i
        If sirakoFlag = False Then
            MessageBox.Show("レールはあるのに移動書架が配置されていません。", _
                            "Stage Editor", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Return False
        End If
    End If

    ' 移動書架数チェック
    result = 0
    ' Counts code 14 cells over the used grid; a count of two or more fails, so at most one is
    ' allowed.
    For i As Integer = 0 To 12
        For j As Integer = 0 To 10
            If tempData.stagemap(i, j) = 14 Then
                result += 1
            End If
        Next j
    Next i
    If result >= 2 Then
        MessageBox.Show("移動書架が２個以上存在してはいけません。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    ' コレクトルール時、UFO出現ブロックが設置されていないならアウト
    If tempData.rule = 2 Then
        ' Only under rule index 2, railFlag is reused as a found flag for a cell holding code 16,
        ' and the stage fails if none exists.
        railFlag = False
        For i As Integer = 0 To 12
            For j As Integer = 0 To 10
                If tempData.stagemap(i, j) = 16 Then
                    railFlag = True
                    Exit For
                End If
            Next j
            If railFlag Then Exit For
        Next i
        If railFlag = False Then
            MessageBox.Show("コレクトルールなのにUFO出現ブロックが設置されていません。", _
                            "Stage Editor", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Return False
        End If
    End If

    ' 初期配置サブ系装備アイテムの種類チェック
    ' 対象  : ロッド、スケボー、鞭、ローラースケート、レッドライン、顔面爆弾
    ' 種類数: 2以上だったらアウト
    result = 0
    ' Seven slots are counted here, and any two set above zero fail. For example, slots 11 and 17
    ' both positive give result 2.
    If tempData.item_initial.itemnum(11) > 0 Then result += 1       ' ロッド
    If tempData.item_initial.itemnum(15) > 0 Then result += 1       ' スケボー
    If tempData.item_initial.itemnum(17) > 0 Then result += 1       ' 鞭
    If tempData.item_initial.itemnum(18) > 0 Then result += 1       ' ローラー
    If tempData.item_initial.itemnum(20) > 0 Then result += 1       ' レッドライン
    If tempData.item_initial.itemnum(21) > 0 Then result += 1       ' 顔面爆弾
    If tempData.item_initial.itemnum(22) > 0 Then result += 1       ' 方向変化爆弾
    If result >= 2 Then
        MessageBox.Show("２種類以上のサブ装備アイテムを初期所持することはできません。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    ' 初期配置一発系の種類チェック
    ' 対象  : 8方向爆弾、スプリット爆弾、ランダムベクトル爆弾
    ' 種類数: 2以上だったらアウト
    result = 0
    ' Slots 0, 19 and 23 follow the same rule: at most one of them may be held at the start.
    If tempData.item_initial.itemnum(0) > 0 Then result += 1       ' 8方向爆弾
    If tempData.item_initial.itemnum(19) > 0 Then result += 1       ' スプリット爆弾
    If tempData.item_initial.itemnum(23) > 0 Then result += 1       ' ランダムベクトル爆弾
    If result >= 2 Then
        MessageBox.Show("８方向爆弾、スプリット爆弾、ランダムベクトル爆弾を" & Environment.NewLine & _
                        "２種類以上初期所持することはできません。", _
                        "Stage Editor", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
        Return False
    End If

    Return True
End Function

  ' 保存するかを尋ねる
Private Function AskSave() As Boolean
    ' Returns True when the caller may go on and discard or replace tempData, and False when it
    ' must stay put. Unmodified data needs no prompt.
    If modified = False Then
        Return True
    End If

    Dim ret As Integer
    ret = MessageBox.Show("内容は変更されています。保存しますか？", _
                          "Stage Editor", _
                          MessageBoxButtons.YesNoCancel, _
                          MessageBoxIcon.Information)
    ' Yes saves only if validation passes; a failed validation returns False, so the caller keeps
    ' the unsaved edits on screen. No returns True without saving, and Cancel returns False.
    If ret = DialogResult.Yes Then
        If CheckEnableStage() Then
            WriteStageDataFromTemp(tempIndex)
            System.Media.SystemSounds.Asterisk.Play()
            ' Cleared only after a successful write, so the next prompt is not shown for data
            ' already saved.
            modified = False
            Return True
        Else
            Return False
        End If
    ElseIf ret = DialogResult.No Then
        Return True
    Else
        Return False
    End If
End Function
#End Region

  ''' <summary>
  ''' Same save path as AskSave's Yes branch. On failure CheckEnableStage has already shown the
  ''' reason, and modified stays set.
  ''' </summary>
  Private Sub buttonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSave.Click
    If CheckEnableStage() Then
        WriteStageDataFromTemp(tempIndex)
        System.Media.SystemSounds.Asterisk.Play()
        modified = False
    End If
  End Sub

  Private Sub comboBoxPrimal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxPrimal.SelectedIndexChanged
    ' tempIndex is one-based while the combo index is zero-based, so index 2 maps to stage 3. This
    ' return also absorbs the event raised when the old selection is restored below, which
    ' prevents a second prompt.
    If tempIndex - 1 = comboBoxPrimal.SelectedIndex Then Return

    Dim okFlag As Boolean
    okFlag = False
    If (modified = False) Then
      okFlag = True
    Else
      If AskSave() Then
        okFlag = True
      End If
    End If

    If okFlag Then
      ' Loads the chosen stage into tempData and shows it in the controls.
      tempIndex = comboBoxPrimal.SelectedIndex + 1
      ReadStageDataToTemp(tempIndex)
      DisplayTempData()
        ' The handlers in this file set modified whenever a control changes, so the flag is
        ' cleared after DisplayTempData in case refreshing the controls raised it.
        modified = False
    Else
      ' The save was declined or failed, so the combo box goes back to the stage still being
      ' edited.
      comboBoxPrimal.SelectedIndex = tempIndex - 1
    End If
  End Sub

  ''' <summary>
  ''' Sums slots 0 to 27 plus rooey, which leaves out the settings kept in slots 28 to 31. The total
  ''' turns red when it exceeds preset plus soft blocks, the same test CheckEnableStage applies; for
  ''' example, 11 against 4 + 6 shows red.
  ''' </summary>
  Private Sub CalcArrangedItem()
    Dim result As Integer
    result = 0
    For i As Integer = 0 To 27
      result = result + tempData.item_arranged.itemnum(i)
    Next i
    result = result + tempData.item_arranged.rooey
    LabelItemSum.Text = CStr(result)
    If Integer.Parse(Me.LabelItemSum.Text) > Integer.Parse(Me.LabelPresetItem.Text) + Integer.Parse(Me.labelSoftBlock.Text) Then
        Me.LabelItemSum.ForeColor = Color.Red
    Else
        Me.LabelItemSum.ForeColor = Color.Black
    End If
  End Sub

  ' NumericUpDown:配置ルーニー
  Private Sub numericArrangedRooey_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericArrangedRooey.ValueChanged, _
               numericArranged20.ValueChanged, _
               numericArranged19.ValueChanged, _
               numericArranged18.ValueChanged, _
               numericArranged17.ValueChanged, _
               numericArranged16.ValueChanged, _
               numericArranged15.ValueChanged, _
               numericArranged14.ValueChanged, _
               numericArranged13.ValueChanged, _
               numericArranged12.ValueChanged, _
               numericArranged11.ValueChanged, _
               numericArranged10.ValueChanged, _
               numericArranged9.ValueChanged, _
               numericArranged8.ValueChanged, _
               numericArranged7.ValueChanged, _
               numericArranged6.ValueChanged, _
               numericArranged5.ValueChanged, _
               numericArranged4.ValueChanged, _
               numericArranged3.ValueChanged, _
               numericArranged2.ValueChanged, _
               numericArranged1.ValueChanged, _
               numericArranged22.ValueChanged, _
               numericArranged21.ValueChanged, _
               numericArranged23.ValueChanged
    Dim num As Integer

    ' Each control carries its itemnum slot in Tag, with -2 marking the rooey control. sender is
    ' used late-bound, so Tag and Value must convert to Integer.
    modified = True
    ' 一括変更プリセットだった時(プログラムによる呼び出し)以外
    ' プルダウンをリセットする
    If allChangeFlag = False Then
        ' A manual change means the data no longer matches the chosen preset, so the preset box is
        ' cleared; during a preset load allChangeFlag keeps the selection. Setting -1 re-enters
        ' the preset handler, which returns at once for -1.
        Me.comboBoxArrangedPreset.SelectedIndex = -1
    End If

    If sender.Tag = -2 Then
      tempData.item_arranged.rooey = sender.Value
      If sender.Value = 0 Then
        Me.LabelRooeyAR.Enabled = False
      Else
        Me.LabelRooeyAR.Enabled = True
      End If
    Else
      num = sender.Tag
      tempData.item_arranged.itemnum(num) = sender.Value
    End If
    ' The total is recomputed after the new count is stored, so the label reflects it.
    CalcArrangedItem()

    ' 配置ルーニー数を数える (>= 1)
    ' かつ　ルーニーが７星ルーニーならドクロも選択できるようにする
    If numericArrangedRooey.Value >= 1 And (Me.ComboBoxRooeyAR.SelectedIndex = 0 Or Me.ComboBoxRooeyAR.SelectedIndex = 6) Then
        ' LabelSkullAR is enabled when at least one rooey is arranged and ComboBoxRooeyAR is at
        ' index 0 or 6. Otherwise it follows numericArranged9 and is enabled only while that count
        ' is nonzero. ComboBoxRooeyAR_SelectedIndexChanged repeats this rule, so a change to
        ' either control updates the label.
        Me.LabelSkullAR.Enabled = True
    Else
        If Me.numericArranged9.Value = 0 Then
            Me.LabelSkullAR.Enabled = False
        Else
            Me.LabelSkullAR.Enabled = True
        End If
    End If

  End Sub

  ' ComboBox:密度選択
  Private Sub comboBoxDensity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxDensity.SelectedIndexChanged
    modified = True
    ' The combo index is stored as is, then CalcSoftBlockAverage is rerun so it sees the new
    ' density.
    tempData.density = sender.SelectedIndex
    CalcSoftBlockAverage()
  End Sub

  ' ComboBox:背景画像
  Private Sub comboBoxPicture_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxPicture.SelectedIndexChanged
    modified = True
    tempData.image = sender.SelectedIndex
  End Sub

  ' ComboBox:ルール選択
  Private Sub comboBoxRule_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxRule.SelectedIndexChanged
    modified = True
    ' Stored as the raw index; CheckEnableStage adds a requirement when the index is 2.
    tempData.rule = sender.SelectedIndex
  End Sub

  ' ComboBox:休憩所
  Private Sub comboBoxRest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxRest.SelectedIndexChanged
    modified = True
    tempData.rest = sender.SelectedIndex
  End Sub

  ' ComboBox:カーテンファイヤー
  Private Sub comboBoxCurtainFire_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxCurtainFire.SelectedIndexChanged
    modified = True
    tempData.curtainfire = sender.SelectedIndex
  End Sub

  ' ComboBox:BGMインデックス
  Private Sub comboBoxMusic_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxMusic.SelectedIndexChanged
    modified = True
    ' おまかせ(14)だったら-1にして保存
    If sender.SelectedIndex = 14 Then
      tempData.bgm = -1
    Else
      tempData.bgm = sender.SelectedIndex
    End If
  End Sub

  ' NumericUpDown:初期所持ルーニー数
  Private Sub numericInitialRooey_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericInitialRooey.ValueChanged, _
               numericInitial20.ValueChanged, _
               numericInitial19.ValueChanged, _
               numericInitial18.ValueChanged, _
               numericInitial17.ValueChanged, _
               numericInitial16.ValueChanged, _
               numericInitial15.ValueChanged, _
               numericInitial14.ValueChanged, _
               numericInitial13.ValueChanged, _
               numericInitial12.ValueChanged, _
               numericInitial11.ValueChanged, _
               numericInitial10.ValueChanged, _
               numericInitial9.ValueChanged, _
               numericInitial8.ValueChanged, _
               numericInitial7.ValueChanged, _
               numericInitial6.ValueChanged, _
               numericInitial5.ValueChanged, _
               numericInitial4.ValueChanged, _
               numericInitial3.ValueChanged, _
               numericInitial2.ValueChanged, _
               numericInitial1.ValueChanged, _
               numericInitial22.ValueChanged, _
               numericInitial21.ValueChanged, _
               numericInitial23.ValueChanged

    Dim num As Integer
    ' Uses the same Tag scheme as the arranged handler (-2 for rooey, otherwise the itemnum slot),
    ' but no total is recomputed on this side.
    modified = True
    ' 一括変更プリセットだった時(プログラムによる呼び出し)以外
    ' プルダウンをリセットする
    If allChangeFlag = False Then
        Me.comboBoxInitialPreset.SelectedIndex = -1
    End If

    ' ルーニーだった場合特別処理
    If sender.Tag = -2 Then
      ' ルーニー数
      tempData.item_initial.rooey = sender.Value
      If sender.Value = 0 Then
        Me.LabelRooey.Enabled = False
      Else
        Me.LabelRooey.Enabled = True
      End If
    Else
      num = sender.Tag
      tempData.item_initial.itemnum(num) = sender.Value
    End If

    ' 初期ルーニー数が1ならドクロも表示できるようにする
    If Me.numericInitialRooey.Value = 1 And (Me.ComboBoxRooey.SelectedIndex = 0 Or Me.ComboBoxRooey.SelectedIndex = 6) Then
        Me.LabelSkull.Enabled = True
    Else
        If Me.numericInitial9.Value = 0 Then
            Me.LabelSkull.Enabled = False
        Else
            Me.LabelSkull.Enabled = True
        End If
    End If
  End Sub

  ' 画面を閉じた時のチェック
  Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Closing is cancelled whenever AskSave returns False, which happens on Cancel or on a Yes
    ' whose validation failed.
    If AskSave() = False Then
      e.Cancel = True
    End If
  End Sub

  ''' <summary>
  ''' Draws a 15 by 13 frame of 16-pixel border tiles, fills the inner 13 by 11 cells from stagemap
  ''' offset by one cell, then draws the four player markers last so they sit over the tiles.
  ''' </summary>
  Private Sub pictureBoxMain_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pictureBoxMain.Paint
    Dim square As Rectangle

    square.Width = 16
    square.Height = 16

    ' 縁を書く
    For i As Integer = 0 To 14
      ' Top row at y 0 and bottom row at y 192 (cell 12 × 16).
      square.X = i * 16
      square.Y = 0
      e.Graphics.DrawImage(edgeBlock, square)
      square.Y = 192
      e.Graphics.DrawImage(edgeBlock, square)
    Next i

    ' Side columns at x 0 and 224 (cell 14 × 16). Only rows 1 to 11 are drawn here because the
    ' corners came with the top and bottom rows.
    For j As Integer = 1 To 11
      square.Y = j * 16
      square.X = 0
      e.Graphics.DrawImage(edgeBlock, square)
      square.X = 224
      e.Graphics.DrawImage(edgeBlock, square)
    Next j

    ' ステージマス描画
    For j As Integer = 0 To 10
      square.Y = (j + 1) * 16
      For i As Integer = 0 To 12
        square.X = (i + 1) * 16
        ' Tile codes index mapImage directly, so every code stored in stagemap needs an image.
        e.Graphics.DrawImage(mapImage(tempData.stagemap(i, j)), square)
      Next i
    Next j

    ' プレイヤー開始地点描画
    For i As Integer = 0 To 3
      square.X = tempData.playermap(i).x * 16
      square.Y = tempData.playermap(i).y * 16
      ' Player i uses image 17 + i, the same codes 17 to 20 that select player placement in
      ' StageMapDraw.
      e.Graphics.DrawImage(mapImage(17 + i), square)
    Next i

    ' ソフトブロック数計算
    CalcSoftBlockAverage()
  End Sub

  ' ステージ管理
  Private Function GetMousePoint(ByRef e As System.Windows.Forms.MouseEventArgs) As System.Drawing.Point
    Dim point As Point
    ' Floors the pixel position divided by 16 to get a cell; for example, X 37 gives 2.3125, which
    ' is column 2.
    point.X = CType(Int(e.X / 16), Integer)
    point.Y = CType(Int(e.Y / 16), Integer)
    Return point
  End Function


  ''' <summary>
  ''' The left button writes selectedMap into the cell under the pointer, and the right button
  ''' resets it to code 0. Both run on MouseDown and on MouseMove while a button is held.
  ''' previousPoint suppresses repeated writes and repaints while the pointer stays in one cell.
  ''' </summary>
  Private Sub StageMapDraw(ByRef e As System.Windows.Forms.MouseEventArgs)
    ' 左クリック描画
    If e.Button = Windows.Forms.MouseButtons.Left Then
      modified = True
      ' modified is set and the field preset box is cleared even when the pointer is over the
      ' border; the preset handler returns for -1.
      Me.comboBoxField.SelectedIndex = -1
      Dim Point As Point
      Point = GetMousePoint(e)
      ' 違った場所が押された時のみ描画
      If Not Point = previousPoint Then
        previousPoint = Point
        ' 描画範囲を超えているなら描画しない
        If (Point.X > 0 And Point.X < 14) And (Point.Y > 0 And Point.Y < 12) Then
          ' プレイヤー開始地点の描画
          If selectedMap >= 17 And selectedMap <= 20 Then
            ' Codes 17 to 20 move the start cell of player 0 to 3 instead of writing a tile, and
            ' keep picture coordinates. For example, clicking cell (3,2) with code 18 sets player
            ' 1 to (3,2).
            tempData.playermap(selectedMap - 17).x = Point.X
            tempData.playermap(selectedMap - 17).y = Point.Y
            pictureBoxMain.Refresh()
          Else
            ' Grid writes subtract one, so cell (3,2) writes stagemap(2,1).
            tempData.stagemap(Point.X - 1, Point.Y - 1) = selectedMap
            pictureBoxMain.Refresh()
          End If
        End If
      End If
    End If

    ' 右クリック描画
    If e.Button = Windows.Forms.MouseButtons.Right Then
      modified = True
      Me.comboBoxField.SelectedIndex = -1
      Dim Point As Point
      Point = GetMousePoint(e)
      ' 違った場所が押された時のみ描画
      If Not Point = previousPoint Then
        previousPoint = Point
        ' 描画範囲を超えているなら描画しない
        If (Point.X > 0 And Point.X < 14) And (Point.Y > 0 And Point.Y < 12) Then
          tempData.stagemap(Point.X - 1, Point.Y - 1) = 0
          pictureBoxMain.Refresh()
        End If
      End If
    End If
  End Sub

  Private Sub pictureBoxMain_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pictureBoxMain.MouseMove
    StageMapDraw(e)
  End Sub

  Private Sub pictureBoxMain_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pictureBoxMain.MouseDown
    StageMapDraw(e)
  End Sub

  Private Sub pictureBoxMain_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pictureBoxMain.MouseUp
    ' Reset to a point no cell can match, so the next press on the same cell still paints.
    previousPoint.X = -1
    previousPoint.Y = -1
  End Sub

  'ComboBox:プリセットマップ
  Private Sub comboBoxField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxField.SelectedIndexChanged
    ' -1 comes from the mouse and arranged handlers clearing the box; returning avoids indexing
    ' the presets with it. Otherwise the 13 by 11 cells and the four player positions are copied
    ' from the chosen preset.
    If sender.SelectedIndex = -1 Then Return
    modified = True
    For j As Integer = 0 To 10
      For i As Integer = 0 To 12
        tempData.stagemap(i, j) = presetStageMap(i, j, comboBoxField.SelectedIndex)
      Next i
    Next j

    For i As Integer = 0 To 3
      tempData.playermap(i) = presetPlayerMap(i, comboBoxField.SelectedIndex)
    Next i

    pictureBoxMain.Refresh()
  End Sub

  ' ComboBox:プリセット初期所持(一括変更)
  Private Sub comboBoxInitialPreset_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxInitialPreset.SelectedIndexChanged
    If sender.SelectedIndex = -1 Then Return
    modified = True
    ' Copies slots 0 to 31 and rooey, so slot 32 keeps its current value. allChangeFlag is raised
    ' around DisplayTempData so any numeric handlers that run then leave this preset selected.
    For i As Integer = 0 To 31
      tempData.item_initial.itemnum(i) = presetInitItem(Me.comboBoxInitialPreset.SelectedIndex).itemnum(i)
    Next i
    tempData.item_initial.rooey = presetInitItem(Me.comboBoxInitialPreset.SelectedIndex).rooey
    ' 全部DisplayTempDataできるようにフラグセット
    allChangeFlag = True
    DisplayTempData()
    ' Lowered straight away so later manual edits clear the preset selection again.
    allChangeFlag = False
  End Sub

  ' ComboBox:プリセット配置(一括変更)
  Private Sub comboBoxArrangedPreset_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxArrangedPreset.SelectedIndexChanged
    If sender.SelectedIndex = -1 Then Return
    modified = True
    ' Same copy as the initial preset, applied to the arranged set.
    For i As Integer = 0 To 31
      tempData.item_arranged.itemnum(i) = presetArrangeItem(Me.comboBoxArrangedPreset.SelectedIndex).itemnum(i)
    Next i
    tempData.item_arranged.rooey = presetArrangeItem(Me.comboBoxArrangedPreset.SelectedIndex).rooey
    allChangeFlag = True
    DisplayTempData()
    allChangeFlag = False
  End Sub

  Private Sub numericArranged20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericArrangedRooey.Enter, _
               numericArranged20.Enter, _
               numericArranged19.Enter, _
               numericArranged18.Enter, _
               numericArranged17.Enter, _
               numericArranged16.Enter, _
               numericArranged15.Enter, _
               numericArranged14.Enter, _
               numericArranged13.Enter, _
               numericArranged12.Enter, _
               numericArranged11.Enter, _
               numericArranged10.Enter, _
               numericArranged9.Enter, _
               numericArranged8.Enter, _
               numericArranged7.Enter, _
               numericArranged6.Enter, _
               numericArranged5.Enter, _
               numericArranged4.Enter, _
               numericArranged3.Enter, _
               numericArranged2.Enter, _
               numericArranged1.Enter, _
               numericArranged22.Enter, _
               numericArranged21.Enter, _
               numericArranged23.Enter
    ' Shows the focused control's item name: rooey uses itemText(31), and the others use their Tag
    ' slot.
    If sender.Tag = -2 Then
      LabelArrangedItemName.Text = itemText(31)
    Else
      LabelArrangedItemName.Text = itemText(sender.Tag)
    End If
  End Sub

  Private Sub numericInitial20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericInitialRooey.Enter, _
               numericInitial20.Enter, _
               numericInitial19.Enter, _
               numericInitial18.Enter, _
               numericInitial17.Enter, _
               numericInitial16.Enter, _
               numericInitial15.Enter, _
               numericInitial14.Enter, _
               numericInitial13.Enter, _
               numericInitial12.Enter, _
               numericInitial11.Enter, _
               numericInitial10.Enter, _
               numericInitial9.Enter, _
               numericInitial8.Enter, _
               numericInitial7.Enter, _
               numericInitial6.Enter, _
               numericInitial5.Enter, _
               numericInitial4.Enter, _
               numericInitial3.Enter, _
               numericInitial2.Enter, _
               numericInitial1.Enter, _
               numericInitial22.Enter, _
               numericInitial21.Enter, _
               numericInitial23.Enter

    If sender.Tag = -2 Then
      LabelInitialItemName.Text = itemText(31)
    Else
      LabelInitialItemName.Text = itemText(sender.Tag)
    End If
  End Sub

  Private Sub numericInitial20_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericInitialRooey.Leave, _
               numericInitial20.Leave, _
               numericInitial19.Leave, _
               numericInitial18.Leave, _
               numericInitial17.Leave, _
               numericInitial16.Leave, _
               numericInitial15.Leave, _
               numericInitial14.Leave, _
               numericInitial13.Leave, _
               numericInitial12.Leave, _
               numericInitial11.Leave, _
               numericInitial10.Leave, _
               numericInitial9.Leave, _
               numericInitial8.Leave, _
               numericInitial7.Leave, _
               numericInitial6.Leave, _
               numericInitial5.Leave, _
               numericInitial4.Leave, _
               numericInitial3.Leave, _
               numericInitial2.Leave, _
               numericInitial1.Leave, _
               numericInitial22.Leave, _
               numericInitial21.Leave, _
               numericInitial23.Leave

    ' Clears the name when focus leaves, so it shows only for the focused control.
    LabelInitialItemName.Text = ""

  End Sub

  Private Sub numericArranged20_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericArrangedRooey.Leave, _
               numericArranged20.Leave, _
               numericArranged19.Leave, _
               numericArranged18.Leave, _
               numericArranged17.Leave, _
               numericArranged16.Leave, _
               numericArranged15.Leave, _
               numericArranged14.Leave, _
               numericArranged13.Leave, _
               numericArranged12.Leave, _
               numericArranged11.Leave, _
               numericArranged10.Leave, _
               numericArranged9.Leave, _
               numericArranged8.Leave, _
               numericArranged7.Leave, _
               numericArranged6.Leave, _
               numericArranged5.Leave, _
               numericArranged4.Leave, _
               numericArranged3.Leave, _
               numericArranged2.Leave, _
               numericArranged1.Leave, _
               numericArranged22.Leave, _
               numericArranged21.Leave, _
               numericArranged23.Leave

    LabelArrangedItemName.Text = ""

  End Sub

  Private Sub ComboBoxRooey_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRooey.SelectedIndexChanged
    modified = True
    ' Stores the choice in initial slot 29, then re-evaluates the skull label with the initial
    ' numeric handler's rule.
    tempData.item_initial.itemnum(29) = ComboBoxRooey.SelectedIndex

    ' 初期ルーニー数が1かつルーニーが７星ルーニーならドクロも表示できるようにする
    If Me.numericInitialRooey.Value = 1 And (Me.ComboBoxRooey.SelectedIndex = 0 Or Me.ComboBoxRooey.SelectedIndex = 6) Then
        Me.LabelSkull.Enabled = True
    Else
        If Me.numericInitial9.Value = 0 Then
            Me.LabelSkull.Enabled = False
        Else
            Me.LabelSkull.Enabled = True
        End If
    End If
  End Sub

  Private Sub ComboBoxSkull_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSkull.SelectedIndexChanged
    modified = True
    ' Stored in initial slot 28.
    tempData.item_initial.itemnum(28) = ComboBoxSkull.SelectedIndex
  End Sub

  Private Sub ComboBoxNoBomb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNoBomb.SelectedIndexChanged
    modified = True
    ' Stored in initial slot 30.
    tempData.item_initial.itemnum(30) = ComboBoxNoBomb.SelectedIndex
  End Sub

  Private Sub ComboBoxRooeyAR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRooeyAR.SelectedIndexChanged
    modified = True
    ' Stores the choice in arranged slot 29, then re-evaluates LabelSkullAR with the arranged
    ' numeric handler's rule.
    tempData.item_arranged.itemnum(29) = ComboBoxRooeyAR.SelectedIndex

    ' 配置ルーニー数が1以上ならドクロも選択できるようにする
    If Me.numericArrangedRooey.Value >= 1 And (Me.ComboBoxRooeyAR.SelectedIndex = 0 Or Me.ComboBoxRooeyAR.SelectedIndex = 6) Then
        Me.LabelSkullAR.Enabled = True
    Else
        If Me.numericArranged9.Value = 0 Then
            Me.LabelSkullAR.Enabled = False
        Else
            Me.LabelSkullAR.Enabled = True
        End If
    End If
  End Sub

  Private Sub ComboBoxSkullAR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSkullAR.SelectedIndexChanged
    modified = True
    ' Stored in arranged slot 28, which CalcArrangedItem leaves out of the total.
    tempData.item_arranged.itemnum(28) = ComboBoxSkullAR.SelectedIndex
  End Sub

  Private Sub ComboBoxItemFix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxItemFix.SelectedIndexChanged
    modified = True
    ' Stored in initial slot 31, which the initial preset copy overwrites.
    tempData.item_initial.itemnum(31) = ComboBoxItemFix.SelectedIndex
  End Sub

  Private Sub ComboBoxShuffle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxShuffle.SelectedIndexChanged
    modified = True
    ' Stored in arranged slot 30, outside the summed range 0 to 27.
    tempData.item_arranged.itemnum(30) = ComboBoxShuffle.SelectedIndex
  End Sub

  Private Sub ComboBoxMiso_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMiso.SelectedIndexChanged
    modified = True
    ' Stored in arranged slot 31, which the arranged preset copy overwrites.
    tempData.item_arranged.itemnum(31) = ComboBoxMiso.SelectedIndex
  End Sub

  Private Sub ComboBoxSuddenDeath_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSuddenDeath.SelectedIndexChanged
    modified = True
    ' Stored in initial slot 27, the lowest slot this file uses for a combo-box setting.
    tempData.item_initial.itemnum(27) = ComboBoxSuddenDeath.SelectedIndex
  End Sub

#End Region

End Class
