Imports System.ComponentModel

Public Class SidouTests

    Private Const SettingsFile As String = ":\S4930\fileTyuGakuDormevoSidou.txt"

    ''' <summary>The 55 lines of Sidou's settings file, blank but for the given ones (1-based).</summary>
    Private Shared Sub WriteSettings(ParamArray lineAndValue() As Object)
        Dim lines(54) As String
        For i = 0 To 54 : lines(i) = "" : Next
        For i = 0 To lineAndValue.Length - 1 Step 2
            lines(CInt(lineAndValue(i)) - 1) = CStr(lineAndValue(i + 1))
        Next
        Directory.CreateDirectory(":\S4930")
        File.WriteAllLines(SettingsFile, lines)
    End Sub

    ''' <summary>Sidou opened as the menu opens it, behind the expiry check.</summary>
    Private Shared Function OpenSidou(m As MenuuBehindCheck) As Sidou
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
        Assert.Equal(2, FieldOf(s, "画面SW").GetValue(s))
        Assert.Same(s.Panel1, s.氏名TB.Parent)
        Assert.Same(s.Panel1, s.転入学校TB.Parent)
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
        Assert.Same(s.DBPrintDocument, s.PageSetupDialog1.Document)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub Enter_moves_to_the_next_field_but_not_out_of_a_Multi_box()
        Dim m = NewMenu()
        Dim s = OpenSidou(m)
        Assert.True(s.KeyPreview)
        s.ActiveControl = s.氏名TB
        CallOn(s, "Form1_KeyDown", s, New KeyEventArgs(Keys.Enter))
        Assert.NotSame(s.氏名TB, s.ActiveControl)
        s.ActiveControl = s.入学事由TB_Multi
        CallOn(s, "Form1_KeyDown", s, New KeyEventArgs(Keys.Enter))
        Assert.Same(s.入学事由TB_Multi, s.ActiveControl)
        Finish(m, s)
    End Sub

    <Fact>
    Public Sub Screen_colour_cycles_through_seven_and_is_kept_in_the_settings()
        Dim m = NewMenu()
        WriteSettings(54, "6")
        Dim s = OpenSidou(m)
        Assert.Equal(Color.MediumSeaGreen, s.Tab指導裏.BackColor)
        s.画面TSL.PerformClick()
        Assert.Equal(Color.White, s.Panel1.BackColor)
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
        Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(s), EventHandlerList)
        Dim key = GetType(Form).GetFields(BindingFlags.Static Or BindingFlags.NonPublic).First(Function(f) f.Name.ToUpper().Replace("_", "").Contains("FORMCLOSING")).GetValue(Nothing)
        Assert.Contains("MAINFORM_FORMCLOSING", events(key).GetInvocationList().Select(Function(d) d.Method.Name))
        Finish(m, s)
    End Sub
End Class
