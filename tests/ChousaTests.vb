Imports 中学校システム_群馬_

Public Class ChousaTests

    Private Shared ReadOnly SettingsFile As String = ":\S4930\filegun1.txt"

    ''' <summary>Opens Chousa as the menu's 調査書 button does, behind the expiry check.</summary>
    Private Shared Function OpenChousa(m As MenuuBehindCheck) As Chousa
        m.Show()
        m.調査書BT.PerformClick()
        Return 中学校システム_群馬_.My.MyProject.Forms.Chousa
    End Function

    Private Shared Function Header(g As DataGridView, c As Integer) As String
        Return g.Columns(c).HeaderText
    End Function

    <Fact>
    Public Sub The_menu_opens_Chousa_with_its_grids_built_and_the_settings_read()
        Dim m = NewMenu()
        Dim png = Path.Combine(Environment.CurrentDirectory, "seal.png")
        Using b As New Bitmap(8, 8)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        Directory.CreateDirectory(":\S4930")
        File.WriteAllLines(SettingsFile, {"", "", png, "12", "1.5", "2.5", "3.0", "-1.0", "10", "9", "11", "8", "1", "0", "2"})
        Dim c = OpenChousa(m)
        Assert.False(m.Visible)
        Assert.True(c.Visible)
        Assert.Equal(44, c.基本G.Columns.Count)
        Assert.Equal(50, c.成績1年G.Columns.Count)
        Assert.Equal(50, c.成績2年G.Columns.Count)
        Assert.Equal(50, c.成績3年G.Columns.Count)
        Assert.Equal(48, c.総合学習G.Columns.Count)
        Assert.Equal(226, c.総合G.Columns.Count)
        Assert.Equal(1000, c.総合G.Rows.Count)
        ' 成績nSET: each year's grid gets its own headers, and 総合G the three years after the basic fields.
        Assert.Equal("３年　国語　評定", Header(c.成績3年G, 4))
        Assert.True(c.成績1年G.Columns(1).ReadOnly)
        Assert.True(c.成績1年G.Columns(3).Frozen)
        Assert.Equal(Color.LightCyan, c.成績2年G.Columns(5).DefaultCellStyle.BackColor)
        Assert.Equal("１年　国語　評定", Header(c.総合G, 44))
        Assert.Equal("２年　国語　評定", Header(c.総合G, 90))
        Assert.Equal("　技術家庭観点エ", Header(c.総合G, 181))
        Assert.Equal("総合的な学習の時間の記録", Header(c.総合G, 182))
        ' filegun1.txt
        Assert.Equal("3.0", c.上下TB.Text)
        Assert.Equal(-1D, c.左右Num.Value)
        Assert.True(c.RBT2.Checked)
        Assert.True(c.RBT22.Checked)
        Assert.True(c.様式CHB.Checked)
        Assert.Equal(Color.Linen, c.Panel5.BackColor)
        Assert.NotNull(c.印鑑PB.Image)
        Assert.Equal("　群馬県　１年度版　", c.ToolStripTextBox2.Text)
        ' 空文字セット
        Assert.Equal("", c.X(1000, 300))
        Assert.Equal("", c.XH(0, 0))
        Assert.Equal(20, c.Hクラス.GetUpperBound(0))
        Assert.Equal("全日制", c.H課程(1, 1))
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_screen_colour_label_cycles_the_colours()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        Assert.Equal(Color.White, c.Panel4.BackColor)
        c.画面TSL.PerformClick()
        Assert.Equal(Color.SteelBlue, c.Panel4.BackColor)
        Assert.Equal(Color.SteelBlue, c.Tab個人調査書.BackColor)
        For n = 2 To 7
            c.画面TSL.PerformClick()
        Next
        Assert.Equal(Color.White, c.Panel5.BackColor)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub The_grids_follow_the_window_size()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.ClientSize = New Size(1200, 900)
        Assert.Equal(1200, c.TabControl1.Width)
        Assert.Equal(1196, c.総合G.Width)
        Assert.Equal(c.TabControl1.Height - 14, c.基本G.Height)
        c.Dispose()
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Back_returns_to_the_menu_and_saves_the_settings()
        Dim m = NewMenu()
        Dim c = OpenChousa(m)
        c.上下TB.Text = "4.5"
        c.様式CHB.Checked = True
        ' Closing asks "メニューに戻りますか?"; the saving branch below the dialog goes back to the menu.
        CallOn(c, "情報保管")
        CallOn(c, "ENDSUB")
        Assert.False(c.Visible)
        Assert.True(m.Visible)
        Dim lines = File.ReadAllLines(SettingsFile)
        Assert.Equal(15, lines.Length)
        Assert.Equal("4.5", lines(6))
        Assert.Equal("1", lines(12))
        c.Dispose()
        Assert.True(c.IsDisposed)
        Assert.NotSame(c, 中学校システム_群馬_.My.MyProject.Forms.Chousa)
        m.Dispose()
    End Sub
End Class
