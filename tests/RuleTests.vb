''' <summary>The rules that the jobs rest on: the checks before saving, the slot fallbacks, the soft-block estimate and the presets.</summary>
Public Class RuleTests

    <Fact>
    Public Sub CheckEnableStageRefusesEachBrokenRule()
        Using editor As New EditorDriver()
            ' Each entry pairs an expected message fragment with one change that breaks exactly
            ' one rule; every change is applied to a freshly reloaded slot 1, so the rules are
            ' tested one at a time.
            Dim refusals As New Dictionary(Of String, Action(Of Form1.CStageData)) From {
                {"プレイヤー初期位置の直下は移動可能地形", Sub(stage) stage.stagemap(12, 10) = 5},
                {"プレイヤー初期位置の直下にアイテム直接配置", Sub(stage) stage.stagemap(0, 10) = 22},
                {"レールが分岐", Sub(stage)
                                 stage.stagemap(4, 5) = 8 : stage.stagemap(5, 5) = 8 : stage.stagemap(6, 5) = 8 : stage.stagemap(5, 6) = 14
                             End Sub},
                {"移動書架が配置されていません", Sub(stage) stage.stagemap(5, 5) = 8},
                {"移動書架が２個以上", Sub(stage)
                                      stage.stagemap(5, 5) = 14 : stage.stagemap(8, 8) = 14
                                  End Sub},
                {"UFO出現ブロックが設置されていません", Sub(stage) stage.rule = 2},
                {"サブ装備アイテム", Sub(stage)
                                    stage.item_initial.itemnum(11) = 1 : stage.item_initial.itemnum(22) = 1
                                End Sub},
                {"ランダムベクトル爆弾を", Sub(stage)
                                          stage.item_initial.itemnum(19) = 1 : stage.item_initial.itemnum(23) = 1
                                      End Sub}}
            For Each refusal In refusals
                ' Reloading before every mutation keeps an earlier entry's change from leaking
                ' into the next check.
                editor.CallMethod("ReadStageDataToTemp", 1)
                refusal.Value.Invoke(editor.Data)
                editor.Messages.Clear()
                Assert.False(CBool(editor.CallMethod("CheckEnableStage")), refusal.Key)
                ' Single() also proves the check reports exactly one message for one broken rule,
                ' not a cascade.
                Assert.Contains(refusal.Key, editor.Messages.Single())
            Next

            ' A stage on every limit passes: a bent rail with its one shelf, a UFO block for the
            ' collect rule, one kind of each item group and as many items as there is room for.
            editor.CallMethod("ReadStageDataToTemp", 1)
            Dim passing As Form1.CStageData = editor.Data
            passing.stagemap(3, 3) = 8 : passing.stagemap(4, 3) = 14 : passing.stagemap(5, 3) = 8 : passing.stagemap(5, 4) = 8
            passing.stagemap(8, 8) = 16 : passing.rule = 2
            passing.item_initial.itemnum(15) = 1 : passing.item_initial.itemnum(0) = 1
            editor.CallMethod("CalcSoftBlockAverage")
            ' The allowed total of placed items is the soft-block estimate plus the count of items
            ' already on the map, both read back from the labels CalcSoftBlockAverage fills.
            Dim room As Integer = CInt(editor.Field("labelSoftBlock").Text) + CInt(editor.Field("LabelPresetItem").Text)
            editor.Field("numericArranged1").Value = 30D
            editor.Field("numericArranged2").Value = 30D
            editor.Field("numericArranged3").Value = 30D
            ' With three counters at 30, the fourth set to room - 90 makes the sum exactly room;
            ' setting it to room - 89 below goes one over and must be refused.
            editor.Field("numericArranged4").Value = CDec(room - 90)
            editor.Messages.Clear()
            Assert.True(CBool(editor.CallMethod("CheckEnableStage")))
            editor.Field("numericArranged4").Value = CDec(room - 89)
            Assert.False(CBool(editor.CallMethod("CheckEnableStage")))
            Assert.Contains("配置アイテム合計数が多すぎます", editor.Messages.Single())
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrMissingSlotFallsBackToTheDefaults()
        Using editor As New EditorDriver()
            ' Slot 3 is deleted outright, while slot 2 is used as the empty-slot case, so both
            ' paths of ReadStageDataToTemp are exercised.
            File.Delete(editor.StageFile(3))
            For Each slot As Integer In {2, 3}
                ' The combo boxes are set to non-default indices before each read to show that the
                ' loaded defaults come from the fallback, not from the current selections.
                editor.Field("comboBoxField").SelectedIndex = 13
                editor.Field("comboBoxPicture").SelectedIndex = 4
                editor.Field("comboBoxDensity").SelectedIndex = 3
                editor.CallMethod("ReadStageDataToTemp", slot)
                Dim stage As Form1.CStageData = editor.Data
                Assert.Equal({0, 1}, {stage.image, stage.density})
                Assert.All(stage.stagemap.Cast(Of Integer)(), Sub(tile) Assert.Equal(0, tile))
                ' The four default starts, flattened as x,y pairs, are (1,1), (13,1), (1,11) and
                ' (13,11).
                Assert.Equal({1, 1, 13, 1, 1, 11, 13, 11}, stage.playermap.Take(4).SelectMany(Function(start) {start.x, start.y}))
            Next
            ' Only the missing file produces a message; the empty slot falls back silently.
            Assert.Equal({"エディットステージファイル3を開けません。"}, editor.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SoftBlockEstimateLeavesOutBlockedCellsAndCountsPlacedItemsApart()
        Using editor As New EditorDriver()
            Dim stage As Form1.CStageData = editor.Data
            Dim estimate As Func(Of Integer) = Function()
                                                   editor.CallMethod("CalcSoftBlockAverage")
                                                   Return CInt(editor.Field("labelSoftBlock").Text)
                                               End Function
            stage.density = 0
            ' At density 0 with the four default starts, 143 open cells lose 4 each around the
            ' starts, giving 127.
            Assert.Equal(143 - 4 * 4, estimate())
            Dim y As Integer = 4
            For Each tile As Integer In {2, 5, 6, 14, 15, 21}
                stage.stagemap(6, y) = tile
                y += 1
            Next
            ' Each of the six tiles placed down column 6 removes one cell: 127 - 6 = 121.
            Assert.Equal(127 - 6, estimate())
            stage.stagemap(2, 5) = 16
            ' This tile removes nine cells: 121 - 9 = 112.
            Assert.Equal(121 - 9, estimate())
            stage.playermap(0).x = 7 : stage.playermap(0).y = 2
            ' Moving start 0 from its corner to (7,2) costs nine cells at the new spot and frees
            ' four at the old one: 112 - 9 + 4 = 107.
            Assert.Equal(112 - 9 + 4, estimate())
            stage.stagemap(10, 8) = 22
            ' A placed item takes its own cell out of the estimate (107 - 1 = 106) and is counted
            ' separately in LabelPresetItem.
            Assert.Equal(107 - 1, estimate())
            Assert.Equal("1", editor.Field("LabelPresetItem").Text)
            stage.density = 2
            ' At density 2 the same 106 cells give half: 53.
            Assert.Equal(53, estimate())
        End Using
    End Sub

    <Fact>
    Public Sub EveryPresetFitsTheControlsAndPassesTheChecks()
        Using editor As New EditorDriver()
            Dim field As ComboBox = CType(editor.Field("comboBoxField"), ComboBox)
            For preset As Integer = 0 To field.Items.Count - 1
                field.SelectedIndex = preset
                ' The preset at index 6 only passes under rule 2, so the rule is switched just for
                ' it.
                editor.Data.rule = If(preset = 6, 2, 0)
                Assert.True(CBool(editor.CallMethod("CheckEnableStage")), CStr(field.Items(preset)))
            Next
            editor.Data.rule = 0
            field.SelectedIndex = 0
            For Each name As String In {"comboBoxInitialPreset", "comboBoxArrangedPreset"}
                Dim presets As ComboBox = CType(editor.Field(name), ComboBox)
                For preset As Integer = 0 To presets.Items.Count - 1
                    presets.SelectedIndex = preset
                    Assert.True(CBool(editor.CallMethod("CheckEnableStage")), CStr(presets.Items(preset)))
                Next
            Next
            ' No preset, including the initial and arranged item presets, may leave any message
            ' behind.
            Assert.Empty(editor.Messages)
        End Using
    End Sub
End Class
