''' <summary>
''' Drives the menu form through its controls, and through its non-public members via CallOn, then
''' checks the shared settings file on disk. 情報保管 and closing the menu both write that file. Each
''' test reads it only after the step that writes it.
''' </summary>
Public Class MenuuTests

    Private Shared ReadOnly SettingsFile As String = ":\S4930\fileGunma1.txt"

    <Fact>
    Public Sub 情報保管_writes_the_settings_file_and_sets_the_DEMO_flags()
        Dim m = NewMenu()
        m.学校名TB.Text = "桜中学校"
        m.通知PassTB.Text = "abc"
        m.指導PassTB.Text = "def"
        m.調査PassTB.Text = "ghi"
        CallOn(m, "情報保管")
        Dim lines = File.ReadAllLines(SettingsFile)
        ' Seven lines: a leading "0", the school name at index 2, a date at index 3, and the three
        ' passwords in box order at indexes 4 to 6.
        Assert.Equal(7, lines.Length)
        Assert.Equal("0", lines(0))
        Assert.Equal("桜中学校", lines(2))
        Assert.True(IsDate(lines(3)))
        Assert.Equal({"abc", "def", "ghi"}, lines.Skip(4).ToArray())
        Assert.Equal(1, m.通知DEMO)
        Assert.Equal(1, m.指導DEMO)
        Assert.Equal(1, m.調査DEMO)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub School_name_box_resizes_as_typed_and_is_trimmed_on_leave()
        Dim m = NewMenu()
        m.学校名TB.Text = "群馬中 "
        ' Four characters, counting the trailing space, give 4 × 23 = 92; the width follows every
        ' change of Text.
        Assert.Equal(4 * 23, m.学校名TB.Width)
        ' TT2 gets the same padded text so that the leave handler's trimming can be checked on
        ' both the box and the field.
        m.TT2 = "群馬中 "
        CallOn(m, "TB2_L", m.学校名TB, EventArgs.Empty)
        Assert.Equal("群馬中", m.学校名TB.Text)
        Assert.Equal("群馬中", m.TT2)
        m.学校名TB.Text = ""
        ' An empty box falls back to 50 rather than 0.
        Assert.Equal(50, m.学校名TB.Width)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Opening_the_attendance_register_hides_the_menu_and_closing_it_shows_the_menu()
        Dim m = NewMenu()
        m.Show()
        m.出席簿BT.PerformClick()
        Assert.False(m.Visible)
        Assert.True(File.Exists(SettingsFile))
        Dim s = 中学校システム_群馬_.My.MyProject.Forms.Syuseki
        Assert.True(s.Visible)
        Assert.Equal("出席簿", s.Text)
        s.Close()
        Assert.True(m.Visible)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Closing_the_menu_saves_the_settings()
        Dim m = NewMenu()
        m.学校名TB.Text = "閉中学校"
        m.Show()
        m.Close()
        ' The menu's Application.Exit leaves a quit message on this thread; taken now, it cannot end
        ' the first dialog of a later test on the same thread.
        Application.DoEvents()
        Assert.Equal("閉中学校", File.ReadAllLines(SettingsFile)(2))
    End Sub
End Class
