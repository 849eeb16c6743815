''' <summary>One test a job of the editor, driven through Form1's own controls and handlers.</summary>
Public Class JobTests

    <Fact>
    Public Sub StartReadsAndShowsSlotOne()
        Using editor As New EditorDriver()
            Assert.Empty(editor.Messages)
            Assert.Equal("Edit 01", editor.Field("comboBoxPrimal").Text)
            Assert.Equal(1, editor.Data.density)
            Assert.Equal(New Point(1, 1), New Point(editor.Data.playermap(0).x, editor.Data.playermap(0).y))
            Assert.Equal("101", editor.Field("labelSoftBlock").Text)
            Dim board As New Bitmap(240, 208)
            editor.Field("pictureBoxMain").DrawToBitmap(board, New Rectangle(0, 0, 240, 208))
            Assert.Equal(Color.FromArgb(96, 96, 96).ToArgb(), board.GetPixel(8, 8).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), board.GetPixel(24, 24).ToArgb())
            Assert.Equal(Color.White.ToArgb(), board.GetPixel(40, 40).ToArgb())
        End Using
    End Sub
End Class
