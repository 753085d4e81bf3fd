' Clears any of fifteen numbered slots on request, cycles one background color across two panels
' and two tab pages, and ends pending grid edits when the pointer leaves a grid. Each BT取消n
' handler blanks TB一覧クラスn, FILEN(n), TBNn and TBn, then calls 合(), then makes TBn editable again.
' The handlers differ only in n, which runs from 1 to 15. The color handler keeps its place in
' mecolor between clicks. The grid handler ties nine grids together, so leaving any one of them
' ends editing in all nine.
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every slot is reset in the same order: the four values first, then 合(), then ReadOnly is
    ''' lifted, so 合() runs with slot n already blank. FILEN is indexed by the slot number itself,
    ''' so these handlers write FILEN(1) through FILEN(15) and never index 0.
    ''' </summary>
    Private Sub BT取消1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消1.Click
        TB一覧クラス1.Text = ""
        FILEN(1) = ""
        TBN1.Text = ""
        TB1.Text = ""
        合()
        ' Unlocking comes after 合(), so TB1 is still read-only while 合() runs and becomes editable
        ' only once the reset has finished.
        TB1.ReadOnly = False

    End Sub
    Private Sub BT取消2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消2.Click
        TB一覧クラス2.Text = ""
        FILEN(2) = ""
        TBN2.Text = ""
        TB2.Text = ""
        合()
        TB2.ReadOnly = False

    End Sub
    Private Sub BT取消3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消3.Click
        TB一覧クラス3.Text = ""
        FILEN(3) = ""
        TBN3.Text = ""
        TB3.Text = ""
        合()
        TB3.ReadOnly = False

    End Sub
    Private Sub BT取消4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消4.Click
        TB一覧クラス4.Text = ""
        FILEN(4) = ""
        TBN4.Text = ""
        TB4.Text = ""
        合()
        TB4.ReadOnly = False

    End Sub
    Private Sub BT取消5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消5.Click
        TB一覧クラス5.Text = ""
        FILEN(5) = ""
        TBN5.Text = ""
        TB5.Text = ""
        合()
        TB5.ReadOnly = False

    End Sub
    Private Sub BT取消6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消6.Click
        TB一覧クラス6.Text = ""
        FILEN(6) = ""
        TBN6.Text = ""
        TB6.Text = ""
        合()
        TB6.ReadOnly = False

    End Sub
    Private Sub BT取消7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消7.Click
        TB一覧クラス7.Text = ""
        FILEN(7) = ""
        TBN7.Text = ""
        TB7.Text = ""
        合()
        TB7.ReadOnly = False

    End Sub

    Private Sub BT取消8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消8.Click
        TB一覧クラス8.Text = ""
        FILEN(8) = ""
        TBN8.Text = ""
        TB8.Text = ""
        合()
        TB8.ReadOnly = False

    End Sub
    Private Sub BT取消9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消9.Click
        TB一覧クラス9.Text = ""
        FILEN(9) = ""
        TBN9.Text = ""
        TB9.Text = ""
        合()
        TB9.ReadOnly = False

    End Sub
    Private Sub BT取消10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消10.Click
        TB一覧クラス10.Text = ""
        FILEN(10) = ""
        TBN10.Text = ""
        TB10.Text = ""
        合()
        TB10.ReadOnly = False

    End Sub
    Private Sub BT取消11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消11.Click
        TB一覧クラス11.Text = ""
        FILEN(11) = ""
        TBN11.Text = ""
        TB11.Text = ""
        合()
        TB11.ReadOnly = False

    End Sub
    Private Sub BT取消12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消12.Click
        TB一覧クラス12.Text = ""
        FILEN(12) = ""
        TBN12.Text = ""
        TB12.Text = ""
        合()
        TB12.ReadOnly = False

    End Sub
    Private Sub BT取消13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消13.Click
        TB一覧クラス13.Text = ""
        FILEN(13) = ""
        TBN13.Text = ""
        TB13.Text = ""
        合()
        TB13.ReadOnly = False

    End Sub
    Private Sub BT取消14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消14.Click
        TB一覧クラス14.Text = ""
        FILEN(14) = ""
        TBN14.Text = ""
        TB14.Text = ""
        合()
        TB14.ReadOnly = False

    End Sub
    Private Sub BT取消15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消15.Click
        TB一覧クラス15.Text = ""
        FILEN(15) = ""
        TBN15.Text = ""
        TB15.Text = ""
        合()
        TB15.ReadOnly = False

    End Sub

    ''' <summary>
    ''' Each click moves mecolor one step and paints Panel4, Panel5, Tab登録 and Tab個人調査書 with one
    ''' shared color, so the four stay matched whenever the step lands on 0 through 6.
    ''' </summary>
    Private Sub 画面TSL_CLick(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画面TSL.Click
        mecolor += 1
        ' This wraps the seven-step cycle. A click at 6 gives 7, which resets to 0 and paints
        ' White, so the order runs White, SteelBlue, Linen, DarkSeaGreen, MediumAquamarine,
        ' CornflowerBlue, MediumSeaGreen and back to White.
        If mecolor > 6 Then
            mecolor = 0
        End If
        ' These are separate If blocks rather than ElseIf, but at most one can match because
        ' mecolor holds a single value. A value below 0 after the increment matches none of them
        ' and leaves the colors as they were.
        If mecolor = 0 Then
            Panel4.BackColor = Color.White
            Panel5.BackColor = Color.White
            Tab登録.BackColor = Color.White
            Tab個人調査書.BackColor = Color.White

        End If
        If mecolor = 1 Then
            Panel4.BackColor = Color.SteelBlue
            Panel5.BackColor = Color.SteelBlue
            Tab登録.BackColor = Color.SteelBlue
            Tab個人調査書.BackColor = Color.SteelBlue

        End If
        If mecolor = 2 Then
            Panel4.BackColor = Color.Linen
            Panel5.BackColor = Color.Linen
            Tab登録.BackColor = Color.Linen
            Tab個人調査書.BackColor = Color.Linen

        End If
        If mecolor = 3 Then
            Panel4.BackColor = Color.DarkSeaGreen
            Panel5.BackColor = Color.DarkSeaGreen
            Tab登録.BackColor = Color.DarkSeaGreen
            Tab個人調査書.BackColor = Color.DarkSeaGreen

        End If
        If mecolor = 4 Then
            Panel4.BackColor = Color.MediumAquamarine
            Panel5.BackColor = Color.MediumAquamarine
            Tab登録.BackColor = Color.MediumAquamarine
            Tab個人調査書.BackColor = Color.MediumAquamarine

        End If
        If mecolor = 5 Then
            Panel4.BackColor = Color.CornflowerBlue
            Panel5.BackColor = Color.CornflowerBlue
            Tab登録.BackColor = Color.CornflowerBlue
            Tab個人調査書.BackColor = Color.CornflowerBlue

        End If
        If mecolor = 6 Then
            Panel4.BackColor = Color.MediumSeaGreen
            Panel5.BackColor = Color.MediumSeaGreen
            Tab登録.BackColor = Color.MediumSeaGreen
            Tab個人調査書.BackColor = Color.MediumSeaGreen

        End If


    End Sub

    ''' <summary>
    ''' This handler is bound to MouseLeave on nine grids, so leaving any one of them calls EndEdit
    ''' on all nine and not only on the grid just left. The sender is never read, so every grid
    ''' leave does the same work regardless of which grid raised it.
    ''' </summary>
    Private Sub 基本GC(ByVal sender As Object, ByVal e As System.EventArgs) Handles 高校G.MouseLeave, クラスG.MouseLeave, 基本G.MouseLeave, 成績1年G.MouseLeave, 成績2年G.MouseLeave, 成績3年G.MouseLeave, 選択教科一覧G.MouseLeave, 総合学習G.MouseLeave, 総合G.MouseLeave

        基本G.EndEdit()
        成績1年G.EndEdit()
        成績2年G.EndEdit()
        成績3年G.EndEdit()
        総合学習G.EndEdit()
        選択教科一覧G.EndEdit()

        クラスG.EndEdit()
        高校G.EndEdit()
        総合G.EndEdit()


    End Sub


End Class
