''' <summary>
''' 通知表: the edit commands on the grids and the 観点/活動 text files.
''' </summary>
Public Class TuutiEditTests

    <Fact>
    Public Sub Cut_copy_paste_and_undo_in_a_grid_leave_read_only_columns_alone()
        ' NewClass gives three students in grid rows 0 to 2, with row 2 holding 生徒３, and Screen
        ' fills 成績1G from them.
        Dim t = TuutiPrintTests.NewClass()
        TuutiPrintTests.Screen(t, t.Tab1学期成績)
        Dim G = t.成績1G
        ' Columns 5 and 6 of rows 0 and 1 are set here so every later step starts from known
        ' values, whatever NewClass put there.
        G.Item(5, 0).Value = "A" : G.Item(6, 0).Value = "B"
        G.Item(5, 1).Value = "C" : G.Item(6, 1).Value = "C"
        G.CurrentCell = G.Item(5, 0)
        G.Item(6, 0).Selected = True
        ' Copy writes the selected cells of a row separated by a tab and ends the row with CRLF.
        t.コピB.PerformClick()
        Assert.Equal("A" & vbTab & "B" & vbCrLf, Clipboard.GetText())

        G.ClearSelection()
        G.CurrentCell = G.Item(5, 1)
        ' The paste starts at the current cell and runs right along the row, so both columns of
        ' row 1 change, and one undo brings both back.
        t.貼付B.PerformClick()
        Assert.Equal({"A", "B"}, {G.Item(5, 1).Value, G.Item(6, 1).Value})
        t.元戻ToolStripMenuItem.PerformClick()
        Assert.Equal({"C", "C"}, {G.Item(5, 1).Value, G.Item(6, 1).Value})

        G.ClearSelection()
        G.CurrentCell = G.Item(5, 1)
        ' With nothing selected, the cut takes only the current cell and leaves it empty.
        t.切取B.PerformClick()
        Assert.Equal("C" & vbCrLf, Clipboard.GetText())
        Assert.Equal("", G.Item(5, 1).Value)
        t.元戻ToolStripMenuItem.PerformClick()
        Assert.Equal("C", G.Item(5, 1).Value)

        ' 氏名 (column 3) is read-only here: a paste that starts there fills only the columns after it.
        Clipboard.SetText("9" & vbTab & "2")
        G.ClearSelection()
        G.CurrentCell = G.Item(3, 2)
        ' The 9 meant for column 3 is dropped, not moved on, so the 2 still lands in column 4.
        t.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("生徒３", G.Item(3, 2).Value)
        Assert.Equal("2", G.Item(4, 2).Value)
        TuutiPrintTests.Done(t)
    End Sub

    <Fact>
    Public Sub The_観点_and_活動_texts_are_saved_and_read_back()
        Dim t = TuutiPrintTests.NewClass()
        For I = 1 To 37
            ' Boxes are found by name across all child controls, 37 of 観点 and 13 of 様子, each given
            ' its own number in its text.
            t.Controls.Find("観点" & I & "TB", True)(0).Text = "観点の文" & I
        Next
        For I = 1 To 13
            t.Controls.Find("様子" & I & "TB", True)(0).Text = "活動の文" & I
        Next
        CallOn(t, "項目保存", "a.観点", "観点", 37)
        CallOn(t, "項目保存", "a.活動", "様子", 13)
        ' Boxes 5 and 37 are emptied so that the texts read back can only have come from the file.
        t.観点5TB.Text = "" : t.観点37TB.Text = ""
        CallOn(t, "観点項目取込", "a.観点")
        ' 観点 is indexed from 1 here: entry 5 holds the text of box 5.
        Dim 観点 As String() = FieldOf(t, "観点").GetValue(t)
        Assert.Equal("観点の文5", 観点(5))
        Assert.Equal("観点の文37", t.観点37TB.Text)
        Assert.Equal("観点の文37", t.成績1G.Columns(49).HeaderText)
        ' 活動項目取込BT reads the file a line a 様子, in the system code page.
        Dim lines = File.ReadAllLines("a.活動", Text.Encoding.Default)
        Assert.Equal(Enumerable.Range(1, 13).Select(Function(i) "活動の文" & i), lines)
        TuutiPrintTests.Done(t)
    End Sub

    <Fact>
    Public Sub The_school_button_unlocks_the_school_names()
        Dim t = TuutiPrintTests.NewClass()
        Assert.True(t.学校名1TB.ReadOnly And t.学校名2TB.ReadOnly)
        t.学校TSB.PerformClick()
        Assert.False(t.学校名1TB.ReadOnly Or t.学校名2TB.ReadOnly)
        ' A value of 1 is what the save check gives with unsaved edits, so the click counts as a
        ' change.
        Assert.Equal(1, FieldOf(t, "保存済みSW").GetValue(t))
        TuutiPrintTests.Done(t)
    End Sub
End Class
