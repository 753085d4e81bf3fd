Public Class TuutiTests

    Private Shared ReadOnly SettingsFile As String = ":\S4930\fileTyuTuutiGunma.txt"

    ''' <summary>A menu behind the check opens Tuuti through 通知表BT, as the user does.</summary>
    Private Shared Function OpenTuuti() As 中学校システム_群馬_.Tuuti
        Dim m = NewMenu()
        m.Show()
        m.通知表BT.PerformClick()
        Return 中学校システム_群馬_.My.MyProject.Forms.Tuuti
    End Function

    Private Shared Sub Done(t As Form)
        t.Dispose()
        中学校システム_群馬_.My.MyProject.Forms.Tuuti = Nothing
        中学校システム_群馬_.My.MyProject.Forms.m_Menuu.Dispose()
    End Sub

    <Fact>
    Public Sub Menu_button_opens_the_form_with_its_screens_and_grids_and_reads_the_settings()
        Dim m = NewMenu()
        Dim s(55) As String
        s(1) = "前回.tuu" : s(24) = "3" : s(26) = "1" : s(46) = "5"
        File.WriteAllLines(SettingsFile, s)
        m.Show()
        m.通知表BT.PerformClick()
        Dim t = 中学校システム_群馬_.My.MyProject.Forms.Tuuti
        Assert.False(m.Visible)
        Assert.True(t.Visible)
        Assert.Equal({"Tab表紙", "Tab学習状況", "Tab出欠活動行動", "Tab基本データ", "Tab1学期成績", "Tab2学期成績", "Tab3学期成績", "Tab学年", "Tab出欠", "Tab総合"},
                     t.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToArray())
        Assert.Equal({20, 52, 52, 52, 50, 83, 289}, {t.基本G, t.成績1G, t.成績2G, t.成績3G, t.学年G, t.出欠G, t.総合G}.Select(Function(g) g.Columns.Count).ToArray())
        Assert.Equal(1000, t.総合G.Rows.Count)
        Assert.Equal("２学期　国語の観点1", t.総合G.Columns(69).HeaderText)
        Assert.Equal(t.観点1TB.Text, t.成績1G.Columns(5).HeaderText)
        Assert.True(t.成績1G.Columns(3).Frozen And t.成績1G.Columns(3).ReadOnly)
        Assert.Equal("前回.tuu", t.なしToolStripMenuItem1.Text)
        Assert.True(t.表紙外枠CHB.Checked)
        Assert.False(t.通知表CHB.Checked)
        Assert.Equal(5D, t.上下Num.Value)
        Assert.Equal(2, FieldOf(t, "画面SW").GetValue(t))
        Done(t)
    End Sub

    <Fact>
    Public Sub Enter_moves_to_the_next_field_and_shift_enter_back()
        Dim t = OpenTuuti()
        t.Activate()
        t.年度TB.Select()
        CallOn(t, "Form1_KeyDown", t, New KeyEventArgs(Keys.Enter))
        Assert.Same(t.学校名1TB, t.ActiveControl)
        CallOn(t, "Form1_KeyDown", t, New KeyEventArgs(Keys.Enter Or Keys.Shift))
        Assert.Same(t.年度TB, t.ActiveControl)
        Done(t)
    End Sub

    <Fact>
    Public Sub Screen_colour_cycles_and_is_kept_in_the_settings()
        Dim t = OpenTuuti()
        Assert.Equal(Color.White, t.Panel1.BackColor)
        t.画面TSL.PerformClick()
        Assert.Equal(Color.SteelBlue, t.Panel2.BackColor)
        For i = 1 To 6
            t.画面TSL.PerformClick()
        Next
        Assert.Equal(Color.White, t.Panel3.BackColor)
        t.画面TSL.PerformClick()
        CallOn(t, "情報保管")
        Assert.Equal("1", File.ReadAllLines(SettingsFile)(53))
        Done(t)
    End Sub

    <Fact>
    Public Sub Back_closes_the_form_through_its_closing_check_which_keeps_the_settings()
        Dim t = OpenTuuti()
        t.印刷外枠CHB.Checked = True
        ' Neither 0 nor 1: nothing unsaved and no question, so the close ends without a dialog.
        FieldOf(t, "保存済みSW").SetValue(t, 2)
        t.BackTSB.PerformClick()
        Assert.True(t.IsDisposed)
        Dim lines = File.ReadAllLines(SettingsFile)
        Assert.Equal(56, lines.Length)
        Assert.Equal("1", lines(29))
        Done(t)
    End Sub
End Class
