' Holds one editable stage in tempData and moves it between text files named map\edit<index>.dat,
' the form's controls and a copy buffer. It also builds the preset tables from an embedded text
' resource. The stage is made of settings, two 32-entry item tables, four player start positions
' and a 13 by 11 tile grid. The file writer and reader handle sections by position, so their order
' must match. CreatePresetData has to run before ReadStageDataToTemp, because the reader's
' fallback copies presetPlayerMap. The modified flag together with AskModified guards against
' replacing unsaved edits.
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so Handles clauses can bind to them; DisplayTempData,
    ''' CalcSoftBlockAverage and FieldButtonClick read or set them.
    ''' </summary>
    Private WithEvents comboBoxMusic As ComboBox
    Private WithEvents pictureBoxSelected As PictureBox
    Private WithEvents LabelItemSum As Label
    Private WithEvents ComboBoxRooey As ComboBox


    ''' <summary>
    ''' Writes tempData to the slot file as sections of a tag line, the value and a blank line. If
    ''' FileOpen throws an IOException, an error box is shown and nothing is written. The path is
    ''' relative to the current directory.
    ''' </summary>
    Public Sub WriteStageDataFromTemp(ByVal index As Integer)
        Dim fileNum As Integer = FreeFile()
        Try
            FileOpen(fileNum, "map\edit" & index & ".dat", OpenMode.Output)
        Catch ex As System.IO.IOException
            MessageBox.Show("エディットステージファイル" & index.ToString & "に書き込めません。", "Stage Editor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        Dim row, itemRow, player, y, x As Integer

        ' ReadStageDataToTemp skips tag and blank lines by position, not by name, so inserting or
        ' reordering a section here breaks reading.
        PrintLine(fileNum, "<IMAGE>")
        PrintLine(fileNum, tempData.image.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<BGM>")
        PrintLine(fileNum, tempData.bgm.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<DENSITY>")
        PrintLine(fileNum, tempData.density.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<RULE>")
        PrintLine(fileNum, tempData.rule.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<REST>")
        PrintLine(fileNum, tempData.rest.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<CURTAINFIRE>")
        PrintLine(fileNum, tempData.curtainfire.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<ITEM_ARRANGED>")
        ' The 32 item counts go out as 8 lines of 4 space-separated numbers; for example, row 2
        ' holds entries 8 to 11. The rooey value follows on its own line.
        For row = 0 To 7
            Print(fileNum, tempData.item_arranged.itemnum(row * 4 + 0).ToString & " ")
            Print(fileNum, tempData.item_arranged.itemnum(row * 4 + 1).ToString & " ")
            Print(fileNum, tempData.item_arranged.itemnum(row * 4 + 2).ToString & " ")
            PrintLine(fileNum, tempData.item_arranged.itemnum(row * 4 + 3).ToString)
        Next
        PrintLine(fileNum, tempData.item_arranged.rooey.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<ITEM_INITIAL>")
        For itemRow = 0 To 7
            Print(fileNum, tempData.item_initial.itemnum(itemRow * 4 + 0).ToString & " ")
            Print(fileNum, tempData.item_initial.itemnum(itemRow * 4 + 1).ToString & " ")
            Print(fileNum, tempData.item_initial.itemnum(itemRow * 4 + 2).ToString & " ")
            PrintLine(fileNum, tempData.item_initial.itemnum(itemRow * 4 + 3).ToString)
        Next
        PrintLine(fileNum, tempData.item_initial.rooey.ToString)
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<PLAYER>")
        ' Each of the four player starts is written as one "x y" line.
        For player = 0 To 3
            PrintLine(fileNum, tempData.playermap(player).x.ToString & " " & tempData.playermap(player).y.ToString)
        Next
        PrintLine(fileNum, "")
        PrintLine(fileNum, "<MAP>")
        ' Each of the 11 map rows is one line of 13 tile codes, each followed by a space, so every
        ' row ends with a trailing space.
        For y = 0 To 10
            For x = 0 To 12
                Print(fileNum, tempData.stagemap(x, y).ToString & " ")
            Next
            PrintLine(fileNum, "")
        Next
        PrintLine(fileNum, "")
        FileClose(fileNum)
    End Sub

    ''' <summary>
    ''' Fills tempData from a slot file in the writer's order. If the file cannot be opened,
    ''' tempData is replaced by a fresh CStageData with image 0, density 1 and the starts of preset
    ''' stage 0.
    ''' </summary>
    Public Sub ReadStageDataToTemp(ByVal index As Integer)
        Dim lineText As String = Nothing
        Dim fileNum As Integer = FreeFile()
        Dim mapLine(), playerLine(), itemLine() As String
        Dim i As Integer
        Try
            FileOpen(fileNum, "map\edit" & index & ".dat", OpenMode.Input)
        Catch ex As System.IO.IOException
            MessageBox.Show("エディットステージファイル" & index.ToString & "を開けません。", "Stage Editor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tempData = New CStageData
            tempData.image = 0
            tempData.density = 1
            For i = 0 To 3
                tempData.playermap(i) = presetPlayerMap(i, 0)
            Next
            Return
        End Try
        Try
            ' Each section is consumed as tag, value and separator, and only the value is kept.
            Input(fileNum, lineText)
            Input(fileNum, tempData.image)
            Input(fileNum, lineText)
            Dim player, row, col, itemRow, itemCol, playerIndex, y, x As Integer
            ' An image of -1 marks the slot as empty and gets the same defaults as a file that
            ' cannot be opened.
            If tempData.image = -1 Then
                tempData = New CStageData
                tempData.image = 0
                tempData.density = 1
                For player = 0 To 3
                    tempData.playermap(player) = presetPlayerMap(player, 0)
                Next
                FileClose(fileNum)
                Return
            End If
            Input(fileNum, lineText)
            Input(fileNum, tempData.bgm)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            Input(fileNum, tempData.density)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            Input(fileNum, tempData.rule)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            Input(fileNum, tempData.rest)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            Input(fileNum, tempData.curtainfire)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            ' Each item line is split on spaces, and token col lands at row*4+col. A line "3 0 1
            ' 2" for row 1 therefore fills entries 4 to 7.
            For row = 0 To 7
                Input(fileNum, lineText)
                itemLine = lineText.Split(" "c)
                For col = itemLine.GetLowerBound(0) To itemLine.GetUpperBound(0)
                    tempData.item_arranged.itemnum(row * 4 + col) = CInt(Val(itemLine(col)))
                Next
            Next
            Input(fileNum, tempData.item_arranged.rooey)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            For itemRow = 0 To 7
                Input(fileNum, lineText)
                itemLine = lineText.Split(" "c)
                For itemCol = itemLine.GetLowerBound(0) To itemLine.GetUpperBound(0)
                    tempData.item_initial.itemnum(itemRow * 4 + itemCol) = CInt(Val(itemLine(itemCol)))
                Next
            Next
            Input(fileNum, tempData.item_initial.rooey)
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            ' The x and y of each start come from the first two tokens of an "x y" line.
            For playerIndex = 0 To 3
                Input(fileNum, lineText)
                playerLine = lineText.Split(" "c)
                tempData.playermap(playerIndex).x = CInt(Val(playerLine(0)))
                tempData.playermap(playerIndex).y = CInt(Val(playerLine(1)))
            Next
            Input(fileNum, lineText)
            Input(fileNum, lineText)
            ' Only tokens 0 to 12 are read from each row, so the empty token produced by the
            ' writer's trailing space is ignored.
            For y = 0 To 10
                Input(fileNum, lineText)
                mapLine = lineText.Split(" "c)
                For x = 0 To 12
                    tempData.stagemap(x, y) = CInt(Val(mapLine(x)))
                Next
            Next
        Finally
            ' The file is closed even when parsing throws. There is no Catch, so such an exception
            ' still reaches the caller.
            FileClose(fileNum)
        End Try
    End Sub

    ''' <summary>
    ''' Parses My.Resources.preset by line position. One header line is skipped. Then come 15 stages
    ''' of 11 map lines plus 4 player lines each, one separator line, 4 initial item sets of 8 lines
    ''' plus a rooey line, one more separator and 9 arranged item sets in the same shape.
    ''' </summary>
    Public Sub CreatePresetData()
        Dim lines(), mapLine(), playerLine(), itemLine() As String
        Dim lineIndex As Integer = 0
        Dim presetText As String = My.Resources.preset
        Dim stage, y, x, player, initSet, initRow, initCol, arrangeSet, arrangeRow, arrangeCol As Integer
        ' CChar keeps only the first character of Environment.NewLine, so with CR LF text each
        ' piece after the first begins with a line feed. Val ignores line feeds, so the numbers
        ' still parse.
        lines = presetText.Split(CChar(Environment.NewLine))
        lineIndex += 1
        For stage = 0 To 14
            For y = 0 To 10
                mapLine = lines(lineIndex).Split(" "c)
                For x = 0 To 12
                    presetStageMap(x, y, stage) = CInt(Val(mapLine(x)))
                Next
                lineIndex += 1
            Next
            For player = 0 To 3
                playerLine = lines(lineIndex).Split(" "c)
                presetPlayerMap(player, stage).x = CInt(Val(playerLine(0)))
                presetPlayerMap(player, stage).y = CInt(Val(playerLine(1)))
                lineIndex += 1
            Next
        Next
        ' After the stages lineIndex is 1 + 15*15 = 226, and this step skips the separator so the
        ' item sets start at 227. The four sets then end at 262, and the next skip puts the
        ' arranged sets at 264.
        lineIndex += 1
        For initSet = 0 To 3
            presetInitItem(initSet) = New CItemSet
            For initRow = 0 To 7
                itemLine = lines(lineIndex).Split(" "c)
                For initCol = itemLine.GetLowerBound(0) To itemLine.GetUpperBound(0)
                    presetInitItem(initSet).itemnum(initRow * 4 + initCol) = CInt(Val(itemLine(initCol)))
                Next
                lineIndex += 1
            Next
            presetInitItem(initSet).rooey = CInt(Val(lines(lineIndex)))
            lineIndex += 1
        Next
        lineIndex += 1
        For arrangeSet = 0 To 8
            presetArrangeItem(arrangeSet) = New CItemSet
            For arrangeRow = 0 To 7
                itemLine = lines(lineIndex).Split(" "c)
                For arrangeCol = itemLine.GetLowerBound(0) To itemLine.GetUpperBound(0)
                    presetArrangeItem(arrangeSet).itemnum(arrangeRow * 4 + arrangeCol) = CInt(Val(itemLine(arrangeCol)))
                Next
                lineIndex += 1
            Next
            presetArrangeItem(arrangeSet).rooey = CInt(Val(lines(lineIndex)))
            lineIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' Returns True only for a cell inside the 13 by 11 grid that holds the given tile. Neighbour
    ''' checks can therefore pass coordinates of -1 or 13 without indexing outside stagemap.
    ''' </summary>
    Private Function CheckMapTip(ByVal x As Integer, ByVal y As Integer, ByVal maptip As Integer) As Boolean
        If x >= 0 And x <= 12 And y >= 0 And y <= 10 Then
            If tempData.stagemap(x, y) = maptip Then
                Return True
            End If
            Return False
        End If
        Return False
    End Function

    ''' <summary>
    ''' Estimates how many soft blocks the stage gets and shows it next to the count of preset item
    ''' cells. LabelItemSum turns red when it exceeds their sum.
    ''' </summary>
    Private Sub CalcSoftBlockAverage()
        Dim softCount As Integer = 0
        Dim presetCount As Integer = 0
        Dim nearPlayer As Boolean
        For x As Integer = 0 To 12
            For y As Integer = 0 To 10
                ' Cells holding tiles 2, 5, 6, 14, 15, 16 or 21 are never counted.
                If tempData.stagemap(x, y) = 2 Or tempData.stagemap(x, y) = 5 Or tempData.stagemap(x, y) = 6 Or tempData.stagemap(x, y) = 15 Or tempData.stagemap(x, y) = 16 Or tempData.stagemap(x, y) = 14 Or tempData.stagemap(x, y) = 21 Then
                ElseIf tempData.stagemap(x, y) = 22 Then
                    ' Tile 22 counts toward the preset item total instead of the soft block total.
                    presetCount += 1
                ElseIf CheckMapTip(x - 1, y - 1, 16) Or CheckMapTip(x, y - 1, 16) Or CheckMapTip(x + 1, y - 1, 16) Or CheckMapTip(x - 1, y, 16) Or CheckMapTip(x + 1, y, 16) Or CheckMapTip(x - 1, y + 1, 16) Or CheckMapTip(x, y + 1, 16) Or CheckMapTip(x + 1, y + 1, 16) Then
                Else
                    nearPlayer = False
                    For player As Integer = 0 To 3
                        ' Player coordinates are shifted down by one before comparing. A start
                        ' stored as (1,1) therefore excludes cells 0 to 1 on both axes, which is
                        ' the 3 by 3 block around cell (0,0) clipped at the edge.
                        If Math.Abs(tempData.playermap(player).x - 1 - x) <= 1 And Math.Abs(tempData.playermap(player).y - 1 - y) <= 1 Then
                            nearPlayer = True
                            Exit For
                        End If
                    Next
                    If Not nearPlayer Then
                        softCount += 1
                    End If
                End If
            Next
        Next
        ' The eligible count is scaled by the ratio for the current density and truncated by Int.
        ' For example, 60 cells at a ratio of 0.5 show 30.
        labelSoftBlock.Text = CStr(Int(softCount * densityRatio(tempData.density)))
        LabelPresetItem.Text = CStr(presetCount)
        ' Integer.Parse throws unless all three labels hold plain integers, so LabelItemSum must
        ' already hold a number before this runs.
        If Integer.Parse(LabelItemSum.Text) > Integer.Parse(LabelPresetItem.Text) + Integer.Parse(labelSoftBlock.Text) Then
            LabelItemSum.ForeColor = Color.Red
        Else
            LabelItemSum.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Pushes every tempData value into the controls. Picture box redraws and soft block counts
    ''' come from the current grid.
    ''' </summary>
    Private Sub DisplayTempData()
        pictureBoxMain.Refresh()
        comboBoxPicture.SelectedIndex = tempData.image
        comboBoxDensity.SelectedIndex = tempData.density
        comboBoxRule.SelectedIndex = tempData.rule
        comboBoxRest.SelectedIndex = tempData.rest
        comboBoxCurtainFire.SelectedIndex = tempData.curtainfire
        ' A stored bgm of -1 is shown as combo entry 14; any other value is used directly as the
        ' entry index.
        If tempData.bgm = -1 Then
            comboBoxMusic.SelectedIndex = 14
        Else
            comboBoxMusic.SelectedIndex = tempData.bgm
        End If
        CalcSoftBlockAverage()
        ' Controls 1 to 20 and 22 to 24 read the item table entry named by their Tag. Control 21
        ' shows rooey instead.
        For i As Integer = 1 To 20
            initialItem(i).Value = tempData.item_initial.itemnum(CInt(initialItem(i).Tag))
        Next
        For i As Integer = 22 To 24
            initialItem(i).Value = tempData.item_initial.itemnum(CInt(initialItem(i).Tag))
        Next
        initialItem(21).Value = tempData.item_initial.rooey
        For i As Integer = 1 To 20
            arrangedItem(i).Value = tempData.item_arranged.itemnum(CInt(arrangedItem(i).Tag))
        Next
        For i As Integer = 22 To 24
            arrangedItem(i).Value = tempData.item_arranged.itemnum(CInt(arrangedItem(i).Tag))
        Next
        arrangedItem(21).Value = tempData.item_arranged.rooey
        ' Entries 27 to 31 appear as combo selections, so the stored numbers must lie within each
        ' combo's item range for the assignment to succeed.
        ComboBoxRooey.SelectedIndex = tempData.item_initial.itemnum(29)
        ComboBoxSkull.SelectedIndex = tempData.item_initial.itemnum(28)
        ComboBoxRooeyAR.SelectedIndex = tempData.item_arranged.itemnum(29)
        ComboBoxSkullAR.SelectedIndex = tempData.item_arranged.itemnum(28)
        ComboBoxNoBomb.SelectedIndex = tempData.item_initial.itemnum(30)
        ComboBoxItemFix.SelectedIndex = tempData.item_initial.itemnum(31)
        ComboBoxShuffle.SelectedIndex = tempData.item_arranged.itemnum(30)
        ComboBoxMiso.SelectedIndex = tempData.item_arranged.itemnum(31)
        ComboBoxSuddenDeath.SelectedIndex = tempData.item_initial.itemnum(27)
    End Sub

    ''' <summary>
    ''' Returns True when there are no unsaved edits or the user confirms discarding them with OK.
    ''' It returns False on Cancel, and callers proceed only on True.
    ''' </summary>
    Private Function AskModified() As Boolean
        If Not modified Then
            Return True
        End If
        Dim result As DialogResult = MessageBox.Show("内容は変更されています。破棄してもよろしいですか？", "Stage Editor", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If result = DialogResult.OK Then
            Return True
        End If
        Return False
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must run before the read below, because the read's fallback for a missing or empty
        ' slot copies presetPlayerMap.
        CreatePresetData()

        ReadStageDataToTemp(1)
        'existing stage data importing 
        tempIndex = 1
        comboBoxPrimal.SelectedIndex = 0
        CreateReferenceList()

        ' The flags are reset after DisplayTempData so the first loaded stage counts as unmodified
        ' with no copied data. previousPoint is set to -1, -1, outside the 0-based grid.
        selectedMap = 0
        existCopyData = False
        DisplayTempData()
        modified = False
        allChangeFlag = False
        previousPoint.X = -1
        previousPoint.Y = -1
    End Sub
    Private Sub FieldButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonField1.Click, buttonField2.Click, buttonField3.Click, buttonField4.Click, _
                                                                                                      buttonField5.Click, buttonField6.Click, buttonField7.Click, buttonField8.Click, _
                                                                                                      buttonField9.Click, buttonField10.Click, buttonField11.Click, buttonField12.Click, _
                                                                                                      buttonField13.Click, buttonField14.Click, buttonField15.Click, buttonField16.Click, _
                                                                                                      buttonField17.Click, buttonField18.Click, buttonField19.Click, buttonField20.Click
        ' common click action of 20 buttons.
        selectedMap = CType(sender.Tag, Integer)
        ' The button's Tag is the tile code that is stored in selectedMap. The label text and
        ' preview image are taken from the same button through late binding on sender.
        labelSelected.Text = mapText(selectedMap)
        pictureBoxSelected.BackgroundImage = CType(sender.BackGroundImage, Image)
    End Sub
    Private Sub buttonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCopy.Click
        ' A deep copy lets later edits to tempData leave the buffer unchanged.
        copyData = tempData.DeepCopy

        System.Media.SystemSounds.Asterisk.Play()
        existCopyData = True

    End Sub
    Private Sub buttonPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonPaste.Click
        If Not existCopyData Then
            MessageBox.Show("クリップボードにデータがありません。", "Stage Editor", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If AskModified() Then
                ' The copy is deep again, so the buffer stays intact for repeated pastes. The
                ' result is marked modified because it no longer matches the slot file.
                tempData = copyData.DeepCopy

                SystemSounds.Asterisk.Play()
                DisplayTempData()
                modified = True
            End If
        End If
    End Sub
    Private Sub buttonReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonReload.Click
        ' Discards edits by re-reading the current slot, tempIndex, and then clears modified.
        If AskModified() Then
            System.Media.SystemSounds.Asterisk.Play()
            ReadStageDataToTemp(tempIndex)
            DisplayTempData()
            modified = False
        End If
    End Sub

    ''' <summary>
    ''' Returns False outside the grid or on tiles 2, 5 and 16; every other tile inside the grid
    ''' counts as movable.
    ''' </summary>
    Private Function CheckMovable(ByVal x As Integer, ByVal y As Integer) As Boolean
        If x >= 0 And x <= 12 And y >= 0 And y <= 10 Then
            If tempData.stagemap(x, y) = 2 Or tempData.stagemap(x, y) = 5 Or tempData.stagemap(x, y) = 16 Then
                Return False
            End If
            Return True
        End If
        Return False
    End Function
End Class
