''' <summary>
''' Builds class files in the format the program writes and loads three of them into the combined
''' grid. It re-sorts the students into new classes, writes one file per new class and reopens each,
''' comparing every field with what went in. Student values encode the name and the field number, so
''' any value that lands in the wrong field or row fails an equality check. Other tests load a file
''' cut short inside a field and exercise cut, copy, paste, undo and delete. Sidou is always reached
''' the way the menu opens it, through BC2 on the 指導要録 button.
''' </summary>
Public Class SidouClassTests

    Private Shared Function OpenSidou(m As MenuuBehindCheck) As Sidou
        ' The menu is shown first, since BC2 opens Sidou from it; the My.Forms default Sidou is
        ' then returned.
        m.Show()
        CallOn(m, "BC2", m.指導要録BT, EventArgs.Empty)
        Return 中学校システム_群馬_.My.MyProject.Forms.Sidou
    End Function

    ''' <summary>A class file as the program writes it: header, count, 550 quoted fields a student, ESC.</summary>
    Private Shared Sub WriteClassFile(name As String, students As List(Of Dictionary(Of Integer, String)))
        Dim lines As New List(Of String) From {"個人データ", "桜中学校", "", "", "1", "", "", ""}
        For i = 1 To 13 : lines.Add("*") : Next
        lines.Add(students.Count.ToString())
        For Each st In students
            For f = 1 To 550
                ' Every field is written in quotes, and a missing key becomes an empty pair.
                lines.Add("""" & If(st.ContainsKey(f), st(f), "") & """")
            Next
            ' An ESC character closes each student's 550 fields.
            lines.Add(ChrW(27))
        Next
        File.WriteAllText(name, String.Join(vbCrLf, lines) & vbCrLf)
    End Sub

    ''' <summary>Fields with values that tell the student and the field apart.</summary>
    Private Shared Function Student(name As String, sex As String, oldClass As Integer, newClass As Integer) As Dictionary(Of Integer, String)
        ' Fields 2, 4, 6 and 10 get the name, old class, new class and sex. The other listed
        ' fields get "name-field", e.g. "女1-398", so a misplaced value no longer matches.
        Dim d As New Dictionary(Of Integer, String) From {{2, name}, {4, oldClass.ToString()}, {6, newClass.ToString()}, {10, sex}}
        For Each f In {3, 17, 93, 101, 146, 201, 346, 95, 97, 398, 399, 400, 401, 409, 410, 448, 449, 455, 461, 467, 484}
            d(f) = name & "-" & f
        Next
        ' Field 449 carries a line break; the grid shows it as ChrW(2), and it must come back as
        ' CRLF after writing and reopening.
        d(449) = name & "の所見" & vbCrLf & "二行目"
        Return d
    End Function

    <Fact>
    Public Sub Three_class_files_re_sorted_into_new_classes_open_again_with_every_field_in_place()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        Dim filen = CType(FieldOf(s, "FILEN").GetValue(s), String())
        Dim all As New List(Of Dictionary(Of Integer, String))
        For k = 1 To 3
            Dim cls As New List(Of Dictionary(Of Integer, String)) From {
                Student("女" & k, "女", k, 1 + k Mod 2), Student("男" & k, "男", k, 1 + k Mod 2)}
            all.AddRange(cls)
            WriteClassFile(Path.GetFullPath("1年" & k & "組.tyu"), cls)
            filen(k) = Path.GetFullPath("1年" & k & "組.tyu")
        Next
        ' slot 3 cleared and set again
        CallOn(s, "BT取消_C", s.BBTT取消3, EventArgs.Empty)
        Assert.Equal("", filen(3))
        filen(3) = Path.GetFullPath("1年3組.tyu")
        s.学級ﾌｧｲﾙ取込BT.PerformClick()
        CallOn(s, "取込実行BT_Click", s.取込実行BT, EventArgs.Empty)
        Assert.False(s.学級ﾌｧｲﾙ取込Panel.Visible)
        Dim g = s.総合G
        ' Rows follow the files in order, two students each, so row 0 is 女1 and row 5 is 男3.
        Assert.Equal("女1", g.Item(1, 0).Value)
        Assert.Equal("男3", g.Item(1, 5).Value)
        ' every value under its own header, 道徳 included
        Assert.StartsWith("道徳（１年）", g.Columns(224).HeaderText)
        ' Column 224 holds field 398, column 278 holds field 449, and column 298 holds field 484.
        Assert.Equal("女1-398", g.Item(224, 0).Value)
        Assert.StartsWith("（１年）総合所見", g.Columns(278).HeaderText)
        Assert.Equal("女1の所見" & ChrW(2) & "二行目", g.Item(278, 0).Value)
        Assert.Equal("備　考（３年）", g.Columns(298).HeaderText)
        Assert.Equal("女1-484", g.Item(298, 0).Value)

        ' new 2年 classes, boys first
        s.年編成RDB2.Checked = True
        s.男女順RDB.Checked = True
        CallOn(s, "学級編成BT_Click", s.学級編成BT, EventArgs.Empty)
        Assert.True(s.編成Panel.Visible)
        CallOn(s, "編成実行BT_Click", s.編成実行BT, EventArgs.Empty)
        Assert.False(s.編成Panel.Visible)
        ' Boys come first within each new class: new class 1 holds 男2 and 女2, and new class 2
        ' holds the other four in old-class order; row 6 stays empty.
        Assert.Equal({"男2", "女2", "男1", "男3", "女1", "女3"}, Enumerable.Range(0, 6).Select(Function(r) CStr(g.Item(1, r).Value)).ToArray())
        Assert.Equal("", g.Item(1, 6).Value & "")

        ' one file a class, as 新学級ﾌｧｲﾙ作成 writes them once the names are given
        For kk = 1 To 3
            FieldOf(s, "KK").SetValue(s, kk)
            ' 新学級X作成 returns True for classes 1 and 2 only, as no student was given new class 3.
            Dim has = CBool(CallOn(s, "新学級X作成", 5))
            Assert.Equal(kk < 3, has)
            If has Then
                FieldOf(s, "FileName").SetValue(s, Path.GetFullPath("新2年" & kk & "組.tyu"))
                CallOn(s, "新学級ﾌｧｲﾙ書込")
            End If
        Next
        ' a place that cannot be written is told
        FieldOf(s, "FileName").SetValue(s, Environment.CurrentDirectory)
        ' Answered must count one answer when the write is aimed at a directory path.
        Assert.Equal(1, Answered(Sub() CallOn(s, "新学級ﾌｧｲﾙ書込")))

        ' each opens again in Sidou with every field in its place
        For kk = 1 To 2
            FieldOf(s, "FileName").SetValue(s, Path.GetFullPath("新2年" & kk & "組.tyu"))
            ' FILEOPEN reads the file named in FileName back into X, whose rows and field numbers
            ' start at 1.
            CallOn(s, "FILEOPEN")
            Dim x = CType(FieldOf(s, "X").GetValue(s), String(,))
            Dim names = If(kk = 1, {"男2", "女2"}, {"男1", "男3", "女1", "女3"})
            For r = 1 To names.Length
                Dim want = all.First(Function(d) d(2) = names(r - 1))
                For Each f In want.Keys
                    Assert.Equal(want(f), x(r, f))
                Next
            Next
            ' The row after the last student has an empty name, so nothing is left over from the
            ' six-student load.
            Assert.Equal("", x(names.Length + 1, 2))
        Next
        s.Dispose() : m.Dispose()
    End Sub

    <Fact>
    Public Sub A_class_file_cut_off_inside_a_field_is_taken_in_up_to_there()
        ' CutOffAfter ends the file after the text 男1, inside the second student. The body runs
        ' under Ends, which must report True, and only the first student is checked.
        Assert.True(Ends(Sub()
                             Dim m = NewMenu()
                             Dim s = OpenSidou(m)
                             Dim name = Path.GetFullPath("1年1組.tyu")
                             WriteClassFile(name, New List(Of Dictionary(Of Integer, String)) From {Student("女1", "女", 1, 1), Student("男1", "男", 1, 1)})
                             CutOffAfter(name, "男1")
                             CType(FieldOf(s, "FILEN").GetValue(s), String())(1) = name
                             s.学級ﾌｧｲﾙ取込BT.PerformClick()
                             CallOn(s, "取込実行BT_Click", s.取込実行BT, EventArgs.Empty)
                             Assert.Equal("女1", s.総合G.Item(1, 0).Value)
                             s.Dispose() : m.Dispose()
                         End Sub))
    End Sub

    <Fact>
    Public Sub Cut_copy_paste_and_undo_in_a_grid()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        s.TabControl1.SelectedTab = s.Tab基本データ
        Assert.Equal(5, FieldOf(s, "画面SW").GetValue(s))
        Dim g = s.基本G
        s.ActiveControl = g
        g.Item(1, 0).Value = "上野" : g.Item(2, 0).Value = "うえの"
        g.CurrentCell = g.Item(1, 0) : g.Item(2, 0).Selected = True
        CallOn(s, "編集_Click", s.コピB, EventArgs.Empty)
        ' Two cells of one row copy as tab-separated text ending in CRLF.
        Assert.Equal("上野" & vbTab & "うえの" & vbCrLf, Clipboard.GetText())
        CallOn(s, "編集_Click", s.切取B, EventArgs.Empty)
        Assert.Equal("", g.Item(1, 0).Value)
        Assert.Equal("", g.Item(2, 0).Value)
        g.CurrentCell = g.Item(1, 3)
        ' Pasting at row 3 spreads the copied row rightwards from the current cell.
        CallOn(s, "編集_Click", s.貼付B, EventArgs.Empty)
        Assert.Equal("上野", g.Item(1, 3).Value)
        Assert.Equal("うえの", g.Item(2, 3).Value)
        ' undo takes back the paste
        CallOn(s, "編集_Click", s.元戻ToolStripMenuItem, EventArgs.Empty)
        Assert.Equal("", g.Item(1, 3).Value)
        Assert.Equal("", g.Item(2, 3).Value)
        ' delete from the context menu
        g.Item(3, 1).Value = "男"
        g.CurrentCell = g.Item(3, 1)
        ' With one cell current, 削除 empties only that cell.
        CallOn(s, "編集_Click", s.削除ToolStripMenuItem, EventArgs.Empty)
        Assert.Equal("", g.Item(3, 1).Value)
        ' in a box being typed in they act on its text
        s.TabControl1.SelectedTab = s.Tab学籍
        s.ActiveControl = s.氏名TB
        s.氏名TB.Text = "高崎" : s.氏名TB.SelectAll()
        ' When a text box is active, the commands use its selection instead of the grid.
        CallOn(s, "編集_Click", s.切取B, EventArgs.Empty)
        Assert.Equal("", s.氏名TB.Text)
        Assert.Equal("高崎", Clipboard.GetText())
        s.Dispose() : m.Dispose()
    End Sub
End Class
