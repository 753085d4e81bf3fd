Imports System.ComponentModel

Public Class SidouTests

    Private Const SettingsFile As String = ":\S4930\fileTyuGakuDormevoSidou.txt"

    ''' <summary>The 55 lines of Sidou's settings file, blank but for the given ones (1-based).</summary>
    Private Shared Sub WriteSettings(ParamArray lineAndValue() As Object)
        ' Arguments come in pairs of (1-based line, value): WriteSettings(54, "6") sets lines(53),
        ' and lines not named stay blank.
        Dim lines(54) As String
        For i = 0 To 54 : lines(i) = "" : Next
        For i = 0 To lineAndValue.Length - 1 Step 2
            lines(CInt(lineAndValue(i)) - 1) = CStr(lineAndValue(i + 1))
        Next
        ' The directory is made first so the write does not fail when it is absent.
        Directory.CreateDirectory(":\S4930")
        File.WriteAllLines(SettingsFile, lines)
    End Sub

    ''' <summary>Sidou opened as the menu opens it, behind the expiry check.</summary>
    Private Shared Function OpenSidou(m As MenuuBehindCheck) As Sidou
        中学校システム_群馬_.My.MyProject.Forms.Sidou = Nothing
        ' My.Forms.Sidou was cleared just before, so the click builds a fresh form rather than
        ' meeting one that an earlier test disposed.
        m.Show()
        CallOn(m, "BC2", m.指導要録BT, EventArgs.Empty)
        Return 中学校システム_群馬_.My.MyProject.Forms.Sidou
    End Function

    Private Shared Sub Finish(m As Form, s As Form)
        s.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Menu_opens_Sidou_with_its_tabs_grids_and_settings()
        Dim m = NewMenu()
        Dim seal = Path.GetFullPath("seal.png")
        Using b As New Bitmap(8, 8) : b.Save(seal) : End Using
        WriteSettings(1, "a.syo", 2, "b.tyu", 3, seal, 27, "1", 37, "1", 47, "2.5", 54, "3")
        Dim s = OpenSidou(m)
        Assert.False(m.Visible)
        Assert.True(s.Visible)
        Assert.Equal({" 学籍の記録 ", " 指導の記録(表) ", " 指導の記録(裏) ", " 基本データ ", " １年成績 ", " ２年成績 ", " ３年成績 ", " 総合学習等・出欠 ", " 総合ファイル "},
                     s.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray())
        ' Sidou opens on 学籍, where 画面SW is 2 and the student fields sit on Panel1.
        Assert.Equal(2, FieldOf(s, "画面SW").GetValue(s))
        Assert.True(s.Panel1.Visible)
        Assert.Same(s.Panel1, s.氏名TB.Parent)
        Assert.Same(s.Panel1, s.転入学校TB.Parent)
        ' 総合G is the widest grid, with 299 columns and 1000 rows.
        Assert.Equal({86, 50, 50, 50, 83, 299}, {s.基本G, s.成績1G, s.成績2G, s.成績3G, s.総合学習G, s.総合G}.Select(Function(g) g.Columns.Count).ToArray())
        Assert.Equal(1000, s.総合G.Rows.Count)
        Assert.Equal("１年の学級", s.成績1G.Columns(1).HeaderText)
        Assert.Equal("１年　国語　　評定　　", s.総合G.Columns(86).HeaderText)
        ' the settings file: names of the last files, a seal, print switches, offsets and colour
        Assert.Equal("a.syo", s.なしToolStripMenuItem.Text)
        Assert.Equal("b.tyu", s.なしToolStripMenuItem1.Text)
        Assert.NotNull(s.印鑑校１年PB.Image)
        Assert.Null(s.印鑑担１年PB.Image)
        Assert.True(s.印刷１年CHB.Checked)
        Assert.True(s.印刷外枠3CHB.Checked)
        Assert.False(s.印刷２年CHB.Checked)
        Assert.Equal(2.5D, s.上下Num.Value)
        Assert.Equal(Color.DarkSeaGreen, s.Panel1.BackColor)
        Assert.Equal(0, s.印刷選択BT.SelectedIndex)
        Assert.Equal(2.54F, FieldOf(s, "H254").GetValue(s))
        Assert.Equal(1.0F, FieldOf(s, "BAIRITU").GetValue(s))
        ' The page setup dialog works on the same document that printing uses.
        Assert.Same(s.DBPrintDocument, s.PageSetupDialog1.Document)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub Enter_moves_to_the_next_field_but_not_out_of_a_Multi_box()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        ' KeyPreview lets Sidou_KeyDown see Enter before the focused box does.
        Assert.True(s.KeyPreview)
        s.ActiveControl = s.氏名TB
        CallOn(s, "Sidou_KeyDown", s, New KeyEventArgs(Keys.Enter))
        Assert.NotSame(s.氏名TB, s.ActiveControl)
        s.ActiveControl = s.入学事由TB_Multi
        CallOn(s, "Sidou_KeyDown", s, New KeyEventArgs(Keys.Enter))
        ' A _Multi box keeps the focus, so Enter can start a new line in it.
        Assert.Same(s.入学事由TB_Multi, s.ActiveControl)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub Screen_colour_cycles_through_seven_and_is_kept_in_the_settings()
        Dim m = NewMenu()
        WriteSettings(54, "6")
        Dim s = OpenSidou(m)
        ' Colour value 6 gives MediumSeaGreen.
        Assert.Equal(Color.MediumSeaGreen, s.Tab指導裏.BackColor)
        s.画面TSL.PerformClick()
        Assert.Equal(Color.White, s.Panel1.BackColor)
        ' Two clicks from value 6 reach SteelBlue, which 情報保管 stores and a new Sidou shows on
        ' Panel2 as well.
        s.画面TSL.PerformClick()
        Assert.Equal(Color.SteelBlue, s.Panel3.BackColor)
        CallOn(s, "情報保管")
        s.Dispose()
        s = OpenSidou(m)
        Assert.Equal(Color.SteelBlue, s.Panel2.BackColor)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub Back_closes_Sidou_through_its_closing_check()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        Assert.Contains(s.BackTSB, s.ToolStrip.Items.Cast(Of ToolStripItem)())
        ' The handlers are read from Component's non-public Events list, keyed by Form's static
        ' FormClosing key. That key is found by a name match that ignores case and underscores.
        Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(s), EventHandlerList)
        Dim key = GetType(Form).GetFields(BindingFlags.Static Or BindingFlags.NonPublic).First(Function(f) f.Name.ToUpper().Replace("_", "").Contains("FORMCLOSING")).GetValue(Nothing)
        ' The Back path is checked by finding MAINFORM_FORMCLOSING among the FormClosing handlers.
        Assert.Contains("MAINFORM_FORMCLOSING", events(key).GetInvocationList().Select(Function(d) d.Method.Name))
        Finish(m, s)
    End Sub

    Private Shared Sub MoveTo(s As Sidou, n As Integer)
        ' NUD2's text is set and NUD1_Change is called with NUD2 as sender, as a typed number
        ' would be.
        s.NUD2.Text = n.ToString
        CallOn(s, "NUD1_Change", s.NUD2, EventArgs.Empty)
    End Sub

    ''' <summary>Two students saved into a .tyu file as Save does it (its confirmation passed).</summary>
    Private Shared Function SaveTwoStudents(s As Sidou) As String
        Dim file = Path.GetFullPath("1年1組.tyu")
        s.学校名称TB.Text = "桜中学校"
        s.氏名TB.Text = "山田 太郎"
        s.入学事由TB_Multi.Text = "一行目" & vbCrLf & "二行目"
        s.RBT17.Checked = True
        s.変更住所CHB.Checked = True
        MoveTo(s, 2)
        ' Student 2's name holds ASCII quotes, the same character that delimits fields in the
        ' file.
        s.氏名TB.Text = "鈴木 ""花"""
        FieldOf(s, "FileName2").SetValue(s, file)
        ' UWASAVE with 0 writes to FileName2; moving to student 2 first keeps student 1's edits in
        ' the data.
        CallOn(s, "UWASAVE", 0)
        Return file
    End Function

    <Fact>
    Public Sub Save_open_and_new_of_a_class_file_with_the_unsaved_changes_check()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        Dim file = SaveTwoStudents(s)
        ' the shown student's quote is saved as it stands on screen
        CallOn(s, "保存済みかどうか確認")
        ' A just-saved form reports 0, and an edited one reports 1.
        Assert.Equal(0, FieldOf(s, "保存済みSW").GetValue(s))
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal({"個人データ", "桜中学校"}, lines.Take(2).ToArray())
        Assert.Equal("2", lines(21))
        ' The multi-line 入学事由 is stored with its CRLF.
        Assert.Contains(vbCrLf, IO.File.ReadAllText(file))
        s.Dispose()
        s = OpenSidou(m)
        FieldOf(s, "FileName").SetValue(s, file)
        CallOn(s, "FILEOPEN")
        Assert.Equal("桜中学校", s.学校名称TB.Text)
        Assert.Equal("山田 太郎", s.氏名TB.Text)
        Assert.Equal("一行目" & vbCrLf & "二行目", s.入学事由TB_Multi.Text)
        Assert.True(s.RBT17.Checked)
        Assert.True(s.変更住所CHB.Checked)
        CallOn(s, "保存済みかどうか確認")
        Assert.Equal(0, FieldOf(s, "保存済みSW").GetValue(s))
        MoveTo(s, 2)
        ' The ASCII quotes come back as full-width U+FF02.
        Assert.Equal("鈴木 " & ChrW(&HFF02) & "花" & ChrW(&HFF02), s.氏名TB.Text)
        s.TabControl1.SelectedTab = s.Tab基本データ
        ' NewFile, run on a grid tab, clears the grid, the screen and FileName2, and leaves RBTSW
        ' set.
        CallOn(s, "NewFile", s, EventArgs.Empty)
        Assert.Equal("", s.基本G.Item(1, 1).Value)
        s.TabControl1.SelectedTab = s.Tab学籍
        Assert.Equal("", s.氏名TB.Text)
        Assert.Equal("", FieldOf(s, "FileName2").GetValue(s))
        Assert.NotNull(FieldOf(s, "RBTSW").GetValue(s))
        s.氏名TB.Text = "新入生"
        CallOn(s, "保存済みかどうか確認")
        ' Any edit after NewFile marks the data unsaved.
        Assert.Equal(1, FieldOf(s, "保存済みSW").GetValue(s))
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub A_class_file_cut_off_inside_a_field_loads_up_to_there_and_counts_as_saved()
        Assert.True(Ends(Sub()
                             Dim m = NewMenu()
                             Dim s = OpenSidou(m)
                             Dim file = SaveTwoStudents(s)
                             ' CutOffAfter ends the file after 鈴木, inside student 2's fields.
                             CutOffAfter(file, "鈴木")
                             FieldOf(s, "保存済みSW").SetValue(s, 1)
                             FieldOf(s, "FileName").SetValue(s, file)
                             CallOn(s, "FILEOPEN")
                             Assert.Equal("山田 太郎", s.氏名TB.Text)
                             ' Even when the file is cut short, loading it resets 保存済みSW from 1 to
                             ' 0.
                             Assert.Equal(0, FieldOf(s, "保存済みSW").GetValue(s))
                             Finish(m, s)
                         End Sub))
    End Sub

    <Fact>
    Public Sub Edit_a_student_on_the_three_screens_and_move_between_students()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        s.氏名TB.Text = "山田"
        ' The KeyUp handler copies the name to 氏名2TB.
        CallOn(s, "氏名TB_KeyUp", s.氏名TB, EventArgs.Empty)
        Assert.Equal("山田", s.氏名2TB.Text)
        s.授業日数1TB.Text = "200" : s.出席停止1TB.Text = "5" : s.欠席日数1TB.Text = "3"
        CallOn(s, "出欠計算", s.欠席日数1TB, EventArgs.Empty)
        ' 200 − 5 = 195 days due, and 195 − 3 = 192 days attended.
        Assert.Equal({"195", "192"}, {s.出席べき1TB.Text, s.出席日数1TB.Text})
        s.TabControl1.SelectedTab = s.Tab指導表
        Assert.Equal("山田", s.氏名3TB.Text)
        s.必評11.Text = "3"
        s.氏名3TB.Text = "山田 一"
        s.TabControl1.SelectedTab = s.Tab指導裏
        s.行動10.Text = "○"
        ' Moving to student 2 stores student 1's edits from all three screens and shows student
        ' 2's blank fields.
        MoveTo(s, 2)
        Assert.Equal("", s.行動10.Text)
        s.学級1TB.Text = "2"
        MoveTo(s, 1)
        ' Back on student 1, the name typed on 指導表 shows on 指導裏 too.
        Assert.Equal({"山田 一", "3", "○"}, {s.氏名裏TB.Text, s.必評11.Text, s.行動10.Text})
        s.TabControl1.SelectedTab = s.Tab学籍
        s.学年CB.Text = "1"
        s.クラスCB.Text = "2"
        ' Choosing 1年 2組 selects student 2, the only student given class 2.
        Assert.Equal(2, FieldOf(s, "KN").GetValue(s))
        Assert.Equal("2", s.NUD1.Text)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub Switching_screens_carries_edits_between_the_student_screens_and_the_grids()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        s.氏名TB.Text = "山田"
        s.TabControl1.SelectedTab = s.Tab指導裏
        s.総合11_Multi.Text = "a" & vbCrLf & "b"
        s.TabControl1.SelectedTab = s.Tab基本データ
        Assert.Equal("山田", s.基本G.Item(1, 0).Value)
        ' Print is hidden and the edit buttons are shown on grid tabs; Print returns on 学籍.
        Assert.False(s.PrintB.Visible)
        Assert.True(s.切取B.Visible)
        s.基本G.Item(1, 1).Value = "佐藤"
        s.TabControl1.SelectedTab = s.Tab総合学習
        ' The line break shows as ChrW(2) in the grid.
        Assert.Equal("a" & ChrW(2) & "b", s.総合学習G.Item(62, 0).Value)
        s.TabControl1.SelectedTab = s.Tab1年成績
        s.成績1G.Item(4, 1).Value = "4"
        s.TabControl1.SelectedTab = s.Tab総合
        Assert.True(s.学級編成BT.Visible)
        ' Edits in the 基本データ and 成績 grids reach 総合G columns 1 and 86 and the student screens.
        Assert.Equal({"佐藤", "4"}, {s.総合G.Item(1, 1).Value, s.総合G.Item(86, 1).Value})
        s.TabControl1.SelectedTab = s.Tab学籍
        Assert.True(s.PrintB.Visible)
        MoveTo(s, 2)
        Assert.Equal("佐藤", s.氏名TB.Text)
        Assert.Equal("4", s.必評11.Text)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub School_information_is_unlocked_for_editing_and_relocked_on_leaving()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        s.学校TSB.PerformClick()
        ' Unlocking also marks the data unsaved.
        Assert.False(s.学校名称TB.ReadOnly)
        Assert.Equal(1, FieldOf(s, "保存済みSW").GetValue(s))
        s.学校名称TB.Text = "梅中学校"
        ' The school name is mirrored to 学校名TB as it is typed.
        Assert.Equal("梅中学校", s.学校名TB.Text)
        s.ActiveControl = s.氏名TB
        ' Leaving the box locks the school fields again.
        CallOn(s, "学校名称TB_nyu", s.学校名称TB, EventArgs.Empty)
        Assert.True(s.分校住所2TB.ReadOnly)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub A_recent_file_reopens_from_the_file_menu()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        Dim first = SaveTwoStudents(s)
        s.Dispose()
        s = OpenSidou(m)
        s.氏名TB.Text = "別人"
        Dim second = Path.GetFullPath("1年2組.tyu")
        FieldOf(s, "FileName2").SetValue(s, second)
        CallOn(s, "UWASAVE", 0)
        s.Dispose()
        s = OpenSidou(m)
        ' The last saved file heads the recent list; clicking that entry reopens it and makes it
        ' the save target.
        Assert.Equal(second, s.なしToolStripMenuItem1.Text)
        FieldOf(s, "FileName").SetValue(s, first)
        CallOn(s, "FILEOPEN")
        CallOn(s, "保存済みかどうか確認")
        Assert.Equal(0, FieldOf(s, "保存済みSW").GetValue(s))
        s.なしToolStripMenuItem1.PerformClick()
        Assert.Equal("別人", s.氏名TB.Text)
        Assert.Equal(second, FieldOf(s, "FileName2").GetValue(s))
        Finish(m, s)
    End Sub
End Class
