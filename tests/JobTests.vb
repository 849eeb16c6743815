''' <summary>One test a job of the editor, driven through Form1's own controls and handlers.</summary>
Public Class JobTests

    ''' <summary>
    ''' Load runs CreatePresetData, ReadStageDataToTemp(1) and DisplayTempData on the copied map
    ''' files, so an empty message list means edit1.dat opened without the error box.
    ''' </summary>
    <Fact>
    Public Sub StartReadsAndShowsSlotOne()
        Using editor As New EditorDriver()
            Assert.Empty(editor.Messages)
            Assert.Equal("Edit 01", editor.Field("comboBoxPrimal").Text)
            Assert.Equal(1, editor.Field("comboBoxDensity").SelectedIndex)
            Assert.Equal(New Point(1, 1), New Point(editor.Data.playermap(0).x, editor.Data.playermap(0).y))
            ' At load, CalcSoftBlockAverage scales the shipped map's soft-block count by
            ' densityRatio(1), which gives 101.
            Assert.Equal("101", editor.Field("labelSoftBlock").Text)
            Dim board As New Bitmap(240, 208)
            editor.Field("pictureBoxMain").DrawToBitmap(board, New Rectangle(0, 0, 240, 208))
            ' Board cells are 16 pixels wide with a one-cell border, so pixel (8,8) is in the
            ' border and (24,24) is in map cell (0,0), where player 0 starts at (1,1).
            Assert.Equal(Color.FromArgb(96, 96, 96).ToArgb(), board.GetPixel(8, 8).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), board.GetPixel(24, 24).ToArgb())
            Assert.Equal(Color.White.ToArgb(), board.GetPixel(40, 40).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub TileButtonSelectsWhatTheBoardIsPaintedWith()
        Using editor As New EditorDriver()
            editor.Field("buttonField2").PerformClick()
            Assert.Equal("ハードブロック", editor.Field("labelSelected").Text)
            ' The map index is pixel/16 - 1. Here 37/16 and 40/16 both truncate to 2, so the click
            ' lands on cell (1,1).
            editor.ClickBoard(MouseButtons.Left, 37, 40)
            Assert.Equal(2, editor.Data.stagemap(1, 1))
            editor.Field("buttonField4").PerformClick()
            ' Player coordinates keep the value before the -1, so pixel (83,99) stores (5,6),
            ' which is map cell (4,5) in the form's own CalcSoftBlockAverage convention.
            editor.ClickBoard(MouseButtons.Left, 5 * 16 + 3, 6 * 16 + 3)
            Assert.Equal(New Point(5, 6), New Point(editor.Data.playermap(1).x, editor.Data.playermap(1).y))
            editor.ClickBoard(MouseButtons.Right, 37, 40)
            Assert.Equal(0, editor.Data.stagemap(1, 1))
            ' The border and the space past it lie outside the 13 x 11 cells.
            editor.Field("buttonField2").PerformClick()
            ' These pixels reduce to column 0, column 14, row 12 and row 0, all outside the map's
            ' indices 1 to 13 and 1 to 11 after the border.
            For Each pixel As Point In {New Point(3, 100), New Point(14 * 16 + 3, 100), New Point(100, 12 * 16 + 3), New Point(100, 3)}
                editor.ClickBoard(MouseButtons.Left, pixel.X, pixel.Y)
            Next
            ' This passes only if the shipped slot-one map is all tile 0, so the right-click
            ' cleared the one painted cell and the border clicks changed nothing.
            Assert.All(editor.Data.stagemap.Cast(Of Integer)(), Sub(tile) Assert.Equal(0, tile))
            Assert.Equal(New Point(5, 6), New Point(editor.Data.playermap(1).x, editor.Data.playermap(1).y))
        End Using
    End Sub

    <Fact>
    Public Sub TerrainPresetFillsTheBoardUntilHandPaintingClearsIt()
        Using editor As New EditorDriver()
            ' Choosing a terrain preset copies that presetStageMap stage and its presetPlayerMap
            ' starts into tempData and counts as a change.
            editor.Field("comboBoxField").SelectedIndex = 8
            Assert.Equal(14, editor.Data.stagemap(6, 2))
            Assert.Equal(8, editor.Data.stagemap(2, 5))
            Assert.Equal(2, editor.Data.stagemap(1, 1))
            editor.Field("comboBoxField").SelectedIndex = 13
            Assert.Equal(New Point(9, 8), New Point(editor.Data.playermap(3).x, editor.Data.playermap(3).y))
            Assert.True(CBool(editor.Field("modified")))
            editor.ClickBoard(MouseButtons.Left, 40, 40)
            ' Any hand edit deselects the preset (-1), because the board no longer matches it.
            Assert.Equal(-1, editor.Field("comboBoxField").SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub StageSettingsAreStoredSavedAndShownBack()
        Using editor As New EditorDriver()
            editor.Field("comboBoxPicture").SelectedIndex = 3
            editor.Field("comboBoxMusic").SelectedIndex = 14
            editor.Field("comboBoxDensity").SelectedIndex = 2
            editor.Field("comboBoxRule").SelectedIndex = 1
            editor.Field("comboBoxRest").SelectedIndex = 2
            editor.Field("comboBoxCurtainFire").SelectedIndex = 1
            ' The soft-block estimate uses the same cell count as at load, now scaled by
            ' densityRatio(2).
            Assert.Equal("63", editor.Field("labelSoftBlock").Text)
            Dim data As Form1.CStageData = editor.Data
            Assert.Equal({3, -1, 2, 1, 2, 1}, {data.image, data.bgm, data.density, data.rule, data.rest, data.curtainfire})
            editor.Field("buttonSave").PerformClick()
            ' The save clears modified, so the two slot switches raise no prompt. Returning to
            ' index 0 rereads edit1.dat, and DisplayTempData shows the saved values.
            editor.Field("comboBoxPrimal").SelectedIndex = 1
            editor.Field("comboBoxPrimal").SelectedIndex = 0
            Assert.Empty(editor.Messages)
            Assert.Equal({3, 14, 2, 1, 2, 1}, From name In {"comboBoxPicture", "comboBoxMusic", "comboBoxDensity", "comboBoxRule", "comboBoxRest", "comboBoxCurtainFire"}
                                               Select CInt(editor.Field(name).SelectedIndex))
        End Using
    End Sub

    <Fact>
    Public Sub InitialItemsTakeCountsPresetsAndOptions()
        Using editor As New EditorDriver()
            editor.Field("comboBoxInitialPreset").SelectedIndex = 1
            Assert.Equal(6, editor.Data.item_initial.itemnum(8))
            Assert.Equal(6D, editor.Field("numericInitial8").Value)
            editor.Field("numericInitial3").Value = 2D
            editor.Field("numericInitialRooey").Value = 1D
            Assert.Equal(-1, editor.Field("comboBoxInitialPreset").SelectedIndex)
            Assert.Equal(2, editor.Data.item_initial.itemnum(2))
            Assert.Equal(1, editor.Data.item_initial.rooey)
            Dim options As String() = {"ComboBoxSuddenDeath", "ComboBoxSkull", "ComboBoxRooey", "ComboBoxNoBomb", "ComboBoxItemFix"}
            ' Slots 27 to 31 are the option combo boxes, as in DisplayTempData, where the selected
            ' index is the stored value.
            For slot As Integer = 27 To 31
                editor.Field(options(slot - 27)).SelectedIndex = 1
                Assert.Equal(1, editor.Data.item_initial.itemnum(slot))
            Next
            editor.Field("comboBoxInitialPreset").SelectedIndex = 0
            ' Initial preset 0 resets all 32 slots and the rooey count, including the option
            ' slots, and the combo boxes follow.
            Assert.All(editor.Data.item_initial.itemnum, Sub(count) Assert.Equal(0, count))
            Assert.All(options, Sub(name) Assert.Equal(0, editor.Field(name).SelectedIndex))
            Assert.Equal(0D, editor.Field("numericInitialRooey").Value)
            ' Entering a count control names its item in the label, and leaving it clears the
            ' label.
            editor.Raise("numericInitial21", "OnEnter", EventArgs.Empty)
            Assert.Equal("スプリット爆弾  (ver1.20～)", editor.Field("LabelInitialItemName").Text)
            editor.Raise("numericInitialRooey", "OnEnter", EventArgs.Empty)
            Assert.Equal("ゆっくり", editor.Field("LabelInitialItemName").Text)
            editor.Raise("numericInitialRooey", "OnLeave", EventArgs.Empty)
            Assert.Equal("", editor.Field("LabelInitialItemName").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ArrangedItemsAreCountedAndTurnRedPastTheRoom()
        Using editor As New EditorDriver()
            editor.Field("comboBoxArrangedPreset").SelectedIndex = 0
            Assert.Equal(8D, editor.Field("numericArranged10").Value)
            Assert.Equal("26", editor.Field("LabelItemSum").Text)
            Dim options As String() = {"ComboBoxSkullAR", "ComboBoxRooeyAR", "ComboBoxShuffle", "ComboBoxMiso"}
            For slot As Integer = 28 To 31
                editor.Field(options(slot - 28)).SelectedIndex = 1
                Assert.Equal(1, editor.Data.item_arranged.itemnum(slot))
            Next
            ' The option slots do not count toward the item sum, which stays at 26.
            Assert.Equal("26", editor.Field("LabelItemSum").Text)
            editor.Field("numericArrangedRooey").Value = 5D
            editor.Field("numericArranged1").Value = 30D
            editor.Field("numericArranged2").Value = 30D
            Assert.Equal(-1, editor.Field("comboBoxArrangedPreset").SelectedIndex)
            Assert.Equal(5, editor.Data.item_arranged.rooey)
            ' The sum includes rooey. The preset left rooey and items 1 and 2 at 0, so 26 + 5 + 30
            ' + 30 = 91.
            Assert.Equal("91", editor.Field("LabelItemSum").Text)
            editor.Field("numericArranged3").Value = 10D
            Assert.Equal(Color.Black, editor.Field("LabelItemSum").ForeColor)
            ' The red rule of CalcSoftBlockAverage applies: with 101 soft blocks and no tile-22
            ' cells, a sum of 101 stays black and 102 exceeds 101.
            editor.Field("numericArranged3").Value = 11D
            Assert.Equal("102", editor.Field("LabelItemSum").Text)
            Assert.Equal(Color.Red, editor.Field("LabelItemSum").ForeColor)
            editor.Raise("numericArranged9", "OnEnter", EventArgs.Empty)
            Assert.Equal("ドクロ", editor.Field("LabelArrangedItemName").Text)
            editor.Raise("numericArranged9", "OnLeave", EventArgs.Empty)
            Assert.Equal("", editor.Field("LabelArrangedItemName").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheStageThatIsReadBack()
        Using editor As New EditorDriver()
            editor.Field("comboBoxField").SelectedIndex = 14
            editor.Field("comboBoxInitialPreset").SelectedIndex = 3
            editor.Field("comboBoxArrangedPreset").SelectedIndex = 1
            editor.Field("comboBoxMusic").SelectedIndex = 6
            editor.Field("ComboBoxMiso").SelectedIndex = 2
            Dim saved As Form1.CStageData = editor.Data.DeepCopy()
            editor.Field("buttonSave").PerformClick()
            Assert.Empty(editor.Messages)
            Assert.False(CBool(editor.Field("modified")))
            ' A blank CStageData before rereading ensures every compared field comes from the
            ' file, not from leftover memory.
            editor.SetField("tempData", New Form1.CStageData())
            editor.CallMethod("ReadStageDataToTemp", 1)
            Dim read As Form1.CStageData = editor.Data
            Assert.Equal({saved.image, saved.bgm, saved.density, saved.rule, saved.rest, saved.curtainfire},
                         {read.image, read.bgm, read.density, read.rule, read.rest, read.curtainfire})
            Assert.Equal(saved.item_initial.itemnum, read.item_initial.itemnum)
            Assert.Equal(saved.item_arranged.itemnum, read.item_arranged.itemnum)
            Assert.Equal({saved.item_initial.rooey, saved.item_arranged.rooey}, {read.item_initial.rooey, read.item_arranged.rooey})
            Assert.Equal(saved.playermap, read.playermap)
            Assert.Equal(saved.stagemap, read.stagemap)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingSlotAsksToSaveAChangedStage()
        Using editor As New EditorDriver()
            Dim primal As ComboBox = CType(editor.Field("comboBoxPrimal"), ComboBox)
            ' tempIndex is SelectedIndex + 1, so index 1 is edit2.dat.
            primal.SelectedIndex = 1
            Assert.Empty(editor.Messages)
            Assert.Equal(2, editor.Field("tempIndex"))
            editor.Field("buttonField2").PerformClick()
            editor.ClickBoard(MouseButtons.Left, 20, 20)
            editor.Answer = DialogResult.Cancel
            ' Cancel on the save prompt keeps slot index 1 and the painted tile.
            primal.SelectedIndex = 2
            Assert.Equal({"内容は変更されています。保存しますか？"}, editor.Messages)
            Assert.Equal(1, primal.SelectedIndex)
            Assert.Equal(2, editor.Data.stagemap(0, 0))
            editor.Answer = DialogResult.Yes
            ' The save is refused with a message about movable terrain. Cell (0,0) holds player
            ' 0's start (1,1) and is now tile 2, which CheckMovable treats as blocking.
            primal.SelectedIndex = 2
            Assert.Contains("移動可能地形", editor.Messages.Last())
            Assert.Equal(1, primal.SelectedIndex)
            editor.ClickBoard(MouseButtons.Left, 40, 40)
            editor.Answer = DialogResult.No
            primal.SelectedIndex = 2
            Assert.Equal(3, editor.Field("tempIndex"))
            ' No discards the changes, so edit2.dat keeps its shipped empty-slot contents (image
            ' -1).
            Assert.Equal("<IMAGE>" & vbLf & "-1" & vbLf & vbLf, File.ReadAllText(editor.StageFile(2)))
            editor.ClickBoard(MouseButtons.Left, 40, 40)
            editor.Answer = DialogResult.Yes
            ' Yes saves slot 3 without an error. The five messages are the four prompts plus the
            ' one refusal.
            primal.SelectedIndex = 3
            Assert.Equal(4, editor.Field("tempIndex"))
            editor.CallMethod("ReadStageDataToTemp", 3)
            Assert.Equal(2, editor.Data.stagemap(1, 1))
            Assert.Equal(5, editor.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ReloadAsksBeforeDiscardingThenReadsTheFile()
        Using editor As New EditorDriver()
            editor.Field("buttonField2").PerformClick()
            editor.ClickBoard(MouseButtons.Left, 40, 40)
            editor.Answer = DialogResult.Cancel
            editor.Field("buttonReload").PerformClick()
            Assert.Equal({"内容は変更されています。破棄してもよろしいですか？"}, editor.Messages)
            Assert.Equal(2, editor.Data.stagemap(1, 1))
            editor.Answer = DialogResult.OK
            editor.Field("buttonReload").PerformClick()
            Assert.Equal(0, editor.Data.stagemap(1, 1))
            Assert.False(CBool(editor.Field("modified")))
            File.WriteAllText(editor.StageFile(1), "<IMAGE>" & vbLf & "2" & vbLf & vbLf & "<BGM>" & vbLf)
            ' The truncated file ends before the bgm value, so Input throws. The Finally closes
            ' the file, which lets the save below reopen it.
            Assert.ThrowsAny(Of Exception)(Sub() editor.Field("buttonReload").PerformClick())
            editor.Field("comboBoxField").SelectedIndex = 14
            editor.Field("buttonSave").PerformClick()
            Assert.Equal(2, editor.Messages.Count)
            ' tempData.image was already set to 2 when the read failed, and the save writes it
            ' back with the CRLF endings that PrintLine uses.
            Assert.StartsWith("<IMAGE>" & vbCrLf & "2" & vbCrLf, File.ReadAllText(editor.StageFile(1)))
        End Using
    End Sub

    <Fact>
    Public Sub PasteGivesAnIndependentCopyOfTheCopiedStage()
        Using editor As New EditorDriver()
            ' Without a prior copy, paste shows an error and changes nothing.
            editor.Field("buttonPaste").PerformClick()
            Assert.Equal({"クリップボードにデータがありません。"}, editor.Messages)
            editor.Field("comboBoxField").SelectedIndex = 0
            editor.Field("buttonCopy").PerformClick()
            editor.Answer = DialogResult.No
            editor.Field("comboBoxPrimal").SelectedIndex = 1
            ' Slot two is unmodified, so AskModified returns True without a prompt. The two
            ' messages are the paste error and the save prompt from switching slots.
            editor.Field("buttonPaste").PerformClick()
            Assert.Equal(2, editor.Messages.Count)
            Assert.True(CBool(editor.Field("modified")))
            Assert.Equal(2, editor.Data.stagemap(1, 1))
            editor.ClickBoard(MouseButtons.Right, 40, 40)
            editor.Answer = DialogResult.OK
            ' Paste takes a fresh DeepCopy each time, so the right-click on the first pasted copy
            ' left copyData's tile 2 intact.
            editor.Field("buttonPaste").PerformClick()
            Assert.Equal(2, editor.Data.stagemap(1, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAChangedStageAsksAndCancelKeepsTheWindow()
        Using editor As New EditorDriver()
            editor.ClickBoard(MouseButtons.Left, 40, 40)
            editor.Answer = DialogResult.Cancel
            ' Cancel on the save prompt stops the close and leaves the form undisposed.
            editor.Form.Close()
            Assert.Equal({"内容は変更されています。保存しますか？"}, editor.Messages)
            Assert.False(editor.Form.IsDisposed)
            editor.Answer = DialogResult.No
            ' No discards the changes, and because the form was opened with Show, closing it
            ' disposes it.
            editor.Form.Close()
            Assert.True(editor.Form.IsDisposed)
        End Using
    End Sub
End Class
