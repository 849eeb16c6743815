' Part of the main form that declares another group of Windows Forms controls and builds lookup
' tables linking number codes to those controls, images, ratios and display strings.
' CreateReferenceList copies references to the per-item pairs of NumericUpDown boxes into
' initialItem and arrangedItem, takes the field buttons' background images into mapImage and
' edgeBlock, and fills densityRatio, mapText and itemText. Other code can then reach an item or a
' map cell by its number instead of by a control name. The method only reads control references
' and BackgroundImage values, so it must run after the controls exist; called earlier, the tables
' would hold Nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers use Handles clauses on these controls; several of the NumericUpDown
    ''' fields declared here are the item slots that CreateReferenceList places at the end of the
    ''' item tables.
    ''' </summary>
    Private WithEvents LabelSkullAR As System.Windows.Forms.Label
    Private WithEvents ComboBoxRooeyAR As System.Windows.Forms.ComboBox
    Private WithEvents LabelRooeyAR As System.Windows.Forms.Label
    Private WithEvents ComboBoxItemFix As System.Windows.Forms.ComboBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Ends up in arrangedItem(23), one above its own suffix, because slot 21 is taken by the Rooey
    ''' control.
    ''' </summary>
    Private WithEvents numericArranged22 As System.Windows.Forms.NumericUpDown
    Private WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Private WithEvents numericArranged21 As System.Windows.Forms.NumericUpDown
    Private WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Private WithEvents numericInitial22 As System.Windows.Forms.NumericUpDown
    Private WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Private WithEvents numericInitial21 As System.Windows.Forms.NumericUpDown
    Private WithEvents ComboBoxShuffle As System.Windows.Forms.ComboBox
    Private WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its background image becomes mapImage(22), the cell for placing an item directly.
    ''' </summary>
    Private WithEvents buttonField20 As System.Windows.Forms.Button
    Private WithEvents buttonField19 As System.Windows.Forms.Button
    Private WithEvents LabelPresetItem As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Private WithEvents numericArranged23 As System.Windows.Forms.NumericUpDown
    Private WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Private WithEvents numericInitial23 As System.Windows.Forms.NumericUpDown
    Private WithEvents ComboBoxMiso As System.Windows.Forms.ComboBox
    Private WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents ComboBoxSuddenDeath As System.Windows.Forms.ComboBox
    Private WithEvents Label21 As System.Windows.Forms.Label


    '画像データへの参照テーブル作成
    Public Sub CreateReferenceList()
        ' Index 0 is not assigned, so item slots run from 1 to 24, and the same index picks one
        ' item's two spin boxes in initialItem and arrangedItem.
        initialItem(1) = Me.numericInitial1
        initialItem(2) = Me.numericInitial2
        initialItem(3) = Me.numericInitial3
        initialItem(4) = Me.numericInitial4
        initialItem(5) = Me.numericInitial5
        initialItem(6) = Me.numericInitial6
        initialItem(7) = Me.numericInitial7
        initialItem(8) = Me.numericInitial8
        initialItem(9) = Me.numericInitial9
        initialItem(10) = Me.numericInitial10
        initialItem(11) = Me.numericInitial11
        initialItem(12) = Me.numericInitial12
        initialItem(13) = Me.numericInitial13
        initialItem(14) = Me.numericInitial14
        initialItem(15) = Me.numericInitial15
        initialItem(16) = Me.numericInitial16
        initialItem(17) = Me.numericInitial17
        initialItem(18) = Me.numericInitial18
        initialItem(19) = Me.numericInitial19
        initialItem(20) = Me.numericInitial20
        ' Putting the Rooey control at 21 moves numericInitial21 to 23 into slots 22 to 24; for
        ' example, numericInitial22 is initialItem(23). Loops over the table see this order, not
        ' the order of the control names.
        initialItem(21) = Me.numericInitialRooey
        initialItem(22) = Me.numericInitial21
        initialItem(23) = Me.numericInitial22
        initialItem(24) = Me.numericInitial23

        'アイテム通常設置方法(ランダム)を格納する
        arrangedItem(1) = Me.numericArranged1
        ' Uses the same index layout as initialItem, including Rooey at 21, so one index gives
        ' both values for an item.
        arrangedItem(2) = Me.numericArranged2
        arrangedItem(3) = Me.numericArranged3
        arrangedItem(4) = Me.numericArranged4
        arrangedItem(5) = Me.numericArranged5
        arrangedItem(6) = Me.numericArranged6
        arrangedItem(7) = Me.numericArranged7
        arrangedItem(8) = Me.numericArranged8
        arrangedItem(9) = Me.numericArranged9
        arrangedItem(10) = Me.numericArranged10
        arrangedItem(11) = Me.numericArranged11
        arrangedItem(12) = Me.numericArranged12
        arrangedItem(13) = Me.numericArranged13
        arrangedItem(14) = Me.numericArranged14
        arrangedItem(15) = Me.numericArranged15
        arrangedItem(16) = Me.numericArranged16
        arrangedItem(17) = Me.numericArranged17
        arrangedItem(18) = Me.numericArranged18
        arrangedItem(19) = Me.numericArranged19
        arrangedItem(20) = Me.numericArranged20
        arrangedItem(21) = Me.numericArrangedRooey
        arrangedItem(22) = Me.numericArranged21
        arrangedItem(23) = Me.numericArranged22
        arrangedItem(24) = Me.numericArranged23

        '画像リストウィンドウで表示する画像を格納
        mapImage(0) = CType(buttonField1.BackgroundImage, Bitmap)
        ' Indices follow the map cell codes, not the button numbers: mapImage(7) comes from
        ' buttonField15, and mapImage(17) to (20) come from buttonField3 to 6. Codes 1, 3 and 4
        ' get no image here. CType to Bitmap throws InvalidCastException if a button's
        ' BackgroundImage is some other Image type.
        mapImage(2) = CType(buttonField2.BackgroundImage, Bitmap)
        mapImage(5) = CType(buttonField7.BackgroundImage, Bitmap)
        mapImage(6) = CType(buttonField8.BackgroundImage, Bitmap)
        mapImage(7) = CType(buttonField15.BackgroundImage, Bitmap)
        mapImage(8) = CType(buttonField16.BackgroundImage, Bitmap)
        mapImage(9) = CType(buttonField17.BackgroundImage, Bitmap)
        mapImage(10) = CType(buttonField9.BackgroundImage, Bitmap)
        mapImage(11) = CType(buttonField10.BackgroundImage, Bitmap)
        mapImage(12) = CType(buttonField11.BackgroundImage, Bitmap)
        mapImage(13) = CType(buttonField12.BackgroundImage, Bitmap)
        mapImage(14) = CType(buttonField18.BackgroundImage, Bitmap)
        mapImage(15) = CType(buttonField13.BackgroundImage, Bitmap)
        mapImage(16) = CType(buttonField14.BackgroundImage, Bitmap)
        mapImage(17) = CType(buttonField3.BackgroundImage, Bitmap)
        mapImage(18) = CType(buttonField4.BackgroundImage, Bitmap)
        mapImage(19) = CType(buttonField5.BackgroundImage, Bitmap)
        mapImage(20) = CType(buttonField6.BackgroundImage, Bitmap)
        mapImage(21) = CType(buttonField19.BackgroundImage, Bitmap)
        mapImage(22) = CType(buttonField20.BackgroundImage, Bitmap)
        '外枠ハードブロックの画像を読み込み
        edgeBlock = CType(buttonField2.BackgroundImage, Bitmap)

        'アイテム密度の値を読み込み
        densityRatio(0) = 1                                         '濃い
        ' With the 1 above, the ratios fall from index 0 to index 4. A larger index means fewer
        ' items: index 2 gives half, and index 4 gives zero.
        densityRatio(1) = 0.8                                       'やや濃い
        densityRatio(2) = 0.5                                       '普通
        densityRatio(3) = 0.25                                      'やや薄い
        densityRatio(4) = 0                                         '薄い

        '画像に対応したテキスト
        mapText(0) = "空白"
        ' Codes 1, 3 and 4 have an empty string here and no image in mapImage, so neither table
        ' has anything to show for them.
        mapText(1) = ""
        mapText(2) = "ハードブロック"
        mapText(3) = ""
        mapText(4) = ""
        mapText(5) = "穴"
        mapText(6) = "ソフトブロック禁止指定マス"
        mapText(7) = "誘爆溝"
        mapText(8) = "レール"
        mapText(9) = "草の天井"
        mapText(10) = "キック誘導マーク(上)"
        mapText(11) = "キック誘導マーク(下)"
        mapText(12) = "キック誘導マーク(左)"
        mapText(13) = "キック誘導マーク(右)"
        mapText(14) = "移動書架の初期位置(下にレール)"
        mapText(15) = "ワープゾーン"
        mapText(16) = "UFO出現ブロック"
        mapText(17) = "プレイヤーの初期位置(1P)"
        mapText(18) = "プレイヤーの初期位置(2P)"
        mapText(19) = "プレイヤーの初期位置(3P)"
        mapText(20) = "プレイヤーの初期位置(4P)"
        mapText(21) = "ソフトブロック禁止草天井"
        ' Pairs with mapImage(22) from buttonField20; a cell with this code places an item
        ' directly instead of relying on the density settings.
        mapText(22) = "アイテム直接配置"

        'アイテムデータに対応したテキスト
        itemText(0) = "8方向爆弾"
        ' itemText uses its own numbering starting at 0, separate from the 1 to 24 slots of
        ' initialItem. Index 3 is empty, and 24 to 30 are skipped here, so they keep whatever the
        ' array already held.
        itemText(1) = "低速爆弾"
        itemText(2) = "高速爆弾"
        itemText(3) = ""
        itemText(4) = "クイック"
        itemText(5) = "ラージ"
        itemText(6) = "キック"
        itemText(7) = "パンチ"
        itemText(8) = "ローラーシューズ"
        itemText(9) = "ドクロ"
        itemText(10) = "爆弾アップ"
        itemText(11) = "Bアイテム（サブ装備アイテム）"
        itemText(12) = "バット"
        itemText(13) = "爆弾⑨アップ"
        itemText(14) = "パワーグローブ"
        itemText(15) = "タワーディフェンス（サブ装備アイテム）"
        itemText(16) = "デュアルモード"
        itemText(17) = "地雷（サブ装備アイテム）"
        itemText(18) = "スフィア爆弾（サブ装備アイテム）"
        itemText(19) = "ランダムベクトル爆弾  (ver1.20～)"
        itemText(20) = "グレイズ（サブ装備アイテム）"
        itemText(21) = "シューティング（サブ装備アイテム）"
        itemText(22) = "楼観剣（サブ装備アイテム）  (ver1.24～)"
        itemText(23) = "スプリット爆弾  (ver1.20～)"
        ' Index 31 is set on its own after the gap, so itemText must have at least 32 elements or
        ' this line throws IndexOutOfRangeException.
        itemText(31) = "ゆっくり"

    End Sub

End Class
