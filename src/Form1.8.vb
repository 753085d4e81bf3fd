' Selects applicants for one high school and exam category, exports them as a CSV file, and keeps
' the print, date and seal-image settings in step. Shared state links the handlers: row K of XX
' holds one student, with column 0 as the selection mark, column 11 the category text and column
' 12 the school name. ZENNIN is the student count, and TB該当者 shows how many rows are selected. 検出
' must run first, through a school-name or category change, so that the marks and TB該当者 agree
' before 出願CSV保存 reads them. 囲み印刷 separately draws a rounded enclosure onto a Graphics surface.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a stadium outline: two horizontal lines joined by a left and a right half-circle whose
    ''' diameter is the box height. E is untyped and bound late, so it only needs a Graphics
    ''' property.
    ''' </summary>
    Private Sub 囲み印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, ByVal MAGX, ByVal MAGY, ByVal E)
        Dim daPen As New System.Drawing.Pen(Color.Black, 1)
        Dim L1 As Single
        Dim L2 As Single
        Dim w1 As Single
        Dim h1 As Single
        Dim r1 As Single

        E.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Half of |J0|, so a negative J0 still gives a positive pen width.
        daPen.Width = Math.Abs(J0) / 2
        daPen.DashStyle = Drawing2D.DashStyle.Solid

        ' Example: J1=254, J3=508, J2=127, J4=0 gives L1=100, w1=100, h1=50 and r1=200. Because r1
        ' is J3/2.54, it equals L1+w1, which puts the right arc at the lines' right end.
        w1 = (J3 - J1) / 2.54
        h1 = (J2 - J4) / 2.54
        L1 = J1 / 2.54
        ' The vertical position is measured down from I2800, so larger J2 values land higher on
        ' the page.
        L2 = (I2800 - J2) / 2.54
        r1 = J3 / 2.54

        '描画にPenを指定し、直線を引く
        E.Graphics.DrawLine(daPen, L1 + MAGX, L2 + MAGY, L1 + w1 + MAGX, L2 + MAGY)
        E.Graphics.DrawLine(daPen, L1 + MAGX, L2 + h1 + MAGY, L1 + w1 + MAGX, L2 + h1 + MAGY)

        ' The bounding box starts h1/2 left of L1, which centres the arc on L1. Angles run
        ' clockwise from the x-axis, so 90 to 270 traces bottom, left, top: the left half.
        E.Graphics.DrawArc(daPen, L1 - h1 / 2 + MAGX, +L2 + MAGY, h1, h1, 90, 180)
        ' Starting at 270 and sweeping 180 traces top, right, bottom, closing the right end.
        E.Graphics.DrawArc(daPen, r1 - h1 / 2 + MAGX, L2 + MAGY, h1, h1, 270, 180)

        daPen.Dispose()
    End Sub
    ''' <summary>
    ''' Builds a suggested file name, asks where to save, then writes the selected applicants
    ''' through 出願CSV保存.
    ''' </summary>
    Private Sub 出願CSV(ByVal sender As Object, ByVal e As EventArgs) Handles 出願CSVButton.Click
        Dim SFDialog1_csv As New SaveFileDialog()
        Dim FN1 As String
        SFDialog1_csv.Title = "出願者CSV用ファイルの名前を付けて保存"
        If Chousa.FileName2 <> "" Then SFDialog1_csv.InitialDirectory = System.IO.Path.GetDirectoryName(Chousa.FileName2)
        FN1 = ""
        ' Example: school text A with 前期 and 後期 checked gives "A高校前期-後期-" followed by the junior
        ' high name and 中学校.
        If CheckBox全員.Checked = True Then
            FN1 = "全員-"
        Else
            If CheckBox前期.Checked = True Then FN1 &= "前期-"
            If CheckBox後期.Checked = True Then FN1 &= "後期-"
            If CheckBox中高.Checked = True Then FN1 &= "中高一貫-"
            If CheckBox第二次.Checked = True Then FN1 &= "第２次募集-"
        End If

10:     SFDialog1_csv.FileName = CB高校名.Text & "高校" & FN1 &
            Chousa.S中学名 & "中学校"
        SFDialog1_csv.Filter = "ＣＳＶ ファイル (*.csv)|*.csv"
        If SFDialog1_csv.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' FileName is the field 出願CSV保存 writes to; cancelling exits before it is changed.
            FileName = SFDialog1_csv.FileName
        Else
            Exit Sub
        End If
        ' The file is written apart from the dialog, to FileName.
        If 出願CSV保存() Then MessageBox.Show("保存しました")
    End Sub
    ''' <summary>
    ''' Returns True only after every expected row is written. After an error it shows the message
    ''' and falls through with the default False, so no success message appears.
    ''' </summary>
    Private Function 出願CSV保存() As Boolean
        Dim FIRM1 As String
        Dim MOZI1 As String
        Dim MOZI2 As String
        Dim ERRORMSG As Exception
        Dim LSTRING As String
        ' COUNTNIN walks the rows of XX in order, and KN counts the rows actually written.
        COUNTNIN = 0
        KN = 0
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            ' False truncates any existing file; Encoding.Default writes in the system ANSI code
            ' page.
            sw = New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
            'ファイルに書き込む
            sw.WriteLine("　　 組,　　 番,　　氏名, ふりがな,　 性別,　生年号,　　生年," &
                         "　　生月,　　生日,　　課程,受検種別,  志望校,受検学科,受検コース,受検番号,成績一覧表番号,　卒年号,　 卒年," &
                         "　 卒月　,  卒日,卒業/見込,1年欠席日数,2年欠席日数,3年欠席日数,1年欠席理由,2年欠席理由,3年欠席理由," &
                         "転･編入学/転学の年号,転･編入学/転学の年,転･編入学/転学の月,転･編入学/転学の日,「転･編入学」又は「転学」," &
                         "「転･編入学前の在籍学校名」又は「転学先の学校名」,特別な教育課程による生徒は○,現住所〒,現住所１,現住所２," &
                         "中学校名,記載責任者氏名,校長氏名,　証明年,　証明月,　証明日,1年国語評定,1年社会評定,1年数学評定," &
                         "1年理科評定,1年外国語評定,1年音楽評定,1年美術評定,1年保健体育評定,1年技術家庭評定,1年国語観点ア,1年国語観点イ,1年国語観点ウ," &
                         "1年国語観点エ,1年国語観点オ,1年社会観点ア,1年社会観点イ,1年社会観点ウ,1年社会観点エ,1年数学観点ア,1年数学観点イ," &
                         "1年数学観点ウ,1年数学観点エ,1年理科観点ア,1年理科観点イ,1年理科観点ウ,1年理科観点エ,1年外国語観点ア,1年外国語観点イ," &
                         "1年外国語観点ウ,1年外国語観点エ,1年音楽観点ア,1年音楽観点イ,1年音楽観点ウ,1年音楽観点エ,1年美術観点ア,1年美術観点イ," &
                         "1年美術観点ウ,1年美術観点エ,1年保健体育観点ア,1年保健体育観点イ,1年保健体育観点ウ,1年保健体育観点エ,1年技術家庭観点ア,1年技術家庭観点イ," &
                         "1年技術家庭観点ウ,1年技術家庭観点エ,2年国語評定,2年社会評定,2年数学評定,2年理科評定,2年外国語評定,2年音楽評定,2年美術評定," &
                         "2年保健体育評定,2年技術家庭評定,2年国語観点ア,2年国語観点イ,2年国語観点ウ,2年国語観点エ,1年国語観点オ,2年社会観点ア,2年社会観点イ,2年社会観点ウ," &
                         "2年社会観点エ,2年数学観点ア,2年数学観点イ,2年数学観点ウ,2年数学観点エ,2年理科観点ア,2年理科観点イ,2年理科観点ウ,2年理科観点エ," &
                         "2年外国語観点ア,2年外国語観点イ,2年外国語観点ウ,2年外国語観点エ,2年音楽観点ア,2年音楽観点イ,2年音楽観点ウ,2年音楽観点エ,2年美術観点ア," &
                         "2年美術観点イ,2年美術観点ウ,2年美術観点エ,2年保健体育観点ア,2年保健体育観点イ,2年保健体育観点ウ,2年保健体育観点エ,2年技術家庭観点ア,2年技術家庭観点イ," &
                         "2年技術家庭観点ウ,2年技術家庭観点エ,3年国語評定,3年社会評定,3年数学評定,3年理科評定,3年外国語評定,3年音楽評定,3年美術評定," &
                         "3年保健体育評定,3年技術家庭評定,3年国語観点ア,3年国語観点イ,3年国語観点ウ,3年国語観点エ,3年国語観点オ,3年社会観点ア,3年社会観点イ,3年社会観点ウ," &
                         "3年社会観点エ,3年数学観点ア,3年数学観点イ,3年数学観点ウ,3年数学観点エ,3年理科観点ア,3年理科観点イ,3年理科観点ウ,3年理科観点エ," &
                         "3年外国語観点ア,3年外国語観点イ,3年外国語観点ウ,3年外国語観点エ,3年音楽観点ア,3年音楽観点イ,3年音楽観点ウ,3年音楽観点エ,3年美術観点ア," &
                         "3年美術観点イ,3年美術観点ウ,3年美術観点エ,3年保健体育観点ア,3年保健体育観点イ,3年保健体育観点ウ,3年保健体育観点エ,3年技術家庭観点ア,3年技術家庭観点イ," &
                         "3年技術家庭観点ウ,3年技術家庭観点エ,総合的な学習の時間の記録,1年学級活動の記録,2年学級活動の記録,3年学級活動の記録,1年生徒会活動の記録," &
                         "2年生徒会活動の記録,3年生徒会活動の記録,1年学校行事の記録,2年学校行事の記録,3年学校行事の記録,1年その他の活動の記録,2年その他の活動の記録,3年その他の活動の記録," &
                         "1年基本的な生活習慣,2年基本的な生活習慣,3年基本的な生活習慣,1年健康･体力の向上,2年健康･体力の向上,3年健康･体力の向上,1年自主･自律," &
                         "2年自主･自律,3年自主･自律,1年責任感,2年責任感,3年責任感,1年創意工夫,2年創意工夫,3年創意工夫,1年思いやり･協力," &
                         "2年思いやり･協力,3年思いやり･協力,1年生命尊重･自然愛護,2年生命尊重･自然愛護,3年生命尊重･自然愛護,1年勤労･奉仕,1年勤労･奉仕," &
                         "3年勤労･奉仕,1年公正･公平,2年公正･公平,3年公正･公平,1年公共心･公徳心,2年公共心･公徳心,3年公共心･公徳心,参考となる諸事項等の記録")
100:        COUNTNIN = COUNTNIN + 1
            K = COUNTNIN

            ' A row is written if it is marked or 全員 is checked; otherwise control jumps back to
            ' take the next row. The scan ends once KN reaches Val(TB該当者.Text), so that number
            ' must equal the marked rows, or ZENNIN under 全員.
            If XX(K, 0) = "1" Or CheckBox全員.Checked = True Then KN = KN + 1 Else GoTo 100
            MOZI1 = ""
            For I = 1 To 253 + 19

                ' Columns 182 to 229 (48 columns) are left out, so each record carries 224 values
                ' from columns 1 to 272 plus column 273.
                If I >= 182 And I <= 229 Then
                Else
                    FIRM1 = XX(K, I) : MOZI2 = "" : LSTRING = ""
                    ' CR and LF are dropped so a multi-line cell cannot split one record across
                    ' several lines.
                    For J = 1 To Len(FIRM1)
                        LSTRING = Mid(FIRM1, J, 1)
                        If Asc(LSTRING) <> 13 And Asc(LSTRING) <> 10 Then MOZI2 &= LSTRING
                    Next J
                    ' A cell holding a comma or a quote is quoted, its quotes doubled, as CSV reads it.
                    If MOZI2.Contains(",") Or MOZI2.Contains("""") Then MOZI2 = """" & MOZI2.Replace("""", """""") & """"
                    MOZI1 &= MOZI2 & ","

                End If
101:
            Next
            ' The last column is handled on its own so the record ends without a trailing comma.
            FIRM1 = XX(K, 273) : MOZI2 = "" : LSTRING = ""
            For J = 1 To Len(FIRM1)
                LSTRING = Mid(FIRM1, J, 1)
                If Asc(LSTRING) <> 13 And Asc(LSTRING) <> 10 Then MOZI2 &= LSTRING
            Next J
            If MOZI2.Contains(",") Or MOZI2.Contains("""") Then MOZI2 = """" & MOZI2.Replace("""", """""") & """"
            MOZI1 &= MOZI2
            'ファイルに書き込む
            sw.WriteLine(MOZI1)

200:        If KN < Val(TB該当者.Text) Then GoTo 100

            Return True
300:
        Catch ex As Exception
            ERRORMSG = ex
            MessageBox.Show("次のエラーが発生したため保存できません。" & vbCrLf _
                & ERRORMSG.Message, "出願者CSV用ファイル")
        Finally
            ' Runs on success and on error alike, releasing the file handle.
            If sw Is Nothing = False Then
                sw.Close()
                sw.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Bound to TextChanged, so it runs on every edit of the school name, not only on a list
    ''' selection.
    ''' </summary>
    Private Sub CB高校名_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB高校名.TextChanged
        Dim ST0 As String
        ' A non-empty school name cancels 全員 and shows the category boxes again.
        If CB高校名.Text = "" = False Then
            CheckBox全員.Checked = False
            CheckBox前期.Visible = True
            CheckBox後期.Visible = True
            CheckBox中高.Visible = True
            CheckBox第二次.Visible = True
        End If
        ST0 = CB高校名.Text
        Select Case ST0
            ' Empty text changes nothing, leaving 高校名 and the existing marks as they were.
            Case ""
            Case Else
                高校名 = ""
                For I = 1 To Len(ST0)
                    If Mid(ST0, I, 1) <> " " And Mid(ST0, I, 1) <> "　" Then
                        高校名 &= Mid(ST0, I, 1)
                    End If
                Next
                検出()
        End Select
    End Sub
    ''' <summary>
    ''' Re-marks the students who match 高校名 and a checked category, and puts their count in TB該当者.
    ''' </summary>
    Private Sub 検出()
        Dim SUU As Integer
        Dim ST1 As String
        Dim MT1 As String
        SUU = 0
        TB該当者.Text = "0"
        For K = 1 To ZENNIN
            ' Every mark is cleared first, so a row left over from a previous selection can never
            ' stay selected.
            XX(K, 0) = ""

            ' The stored school name is stripped of spaces the same way as 高校名, so the two are
            ' compared on equal terms.
            ST1 = XX(K, 12)
            MT1 = ""
            For I = 1 To Len(ST1)
                If Mid(ST1, I, 1) <> " " And Mid(ST1, I, 1) <> "　" Then MT1 &= Mid(ST1, I, 1)
            Next

            ' Each checked box tests XX(K,11) for its own character (前, 後, 中 or full-width ２). The
            ' first match lets the row through; if none matches, the row is skipped unmarked.
            If CheckBox前期.Checked And XX(K, 11).IndexOf("前") >= 0 Then

            ElseIf CheckBox後期.Checked And XX(K, 11).IndexOf("後") >= 0 Then

            ElseIf CheckBox中高.Checked And XX(K, 11).IndexOf("中") >= 0 Then

            ElseIf CheckBox第二次.Checked And XX(K, 11).IndexOf("２") >= 0 Then

            Else : GoTo ERRE1
            End If

            ' Example: 高校名 "AB", column 12 "A B", column 11 containing 前 and 前期 checked marks the
            ' row and adds one to SUU. An empty 高校名 matches nothing.
            If 高校名 = MT1 And 高校名 <> "" Then
                SUU = SUU + 1
                XX(K, 0) = "1"
            End If
ERRE1:
        Next
        TB該当者.Text = SUU.ToString
    End Sub
    ''' <summary>
    ''' Click runs after Checked has toggled, so the test sees the new state.
    ''' </summary>
    Private Sub ChB全員(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox全員.Click

        If CheckBox全員.Checked = True Then
            ' Clearing the combo box raises its TextChanged handler with empty text, which leaves
            ' everything as it was.
            CB高校名.Text = ""
            If CheckBox全員.Checked = True Then
                ' With 全員, the count is every student, and 出願CSV保存 then writes every row whatever
                ' its mark.
                TB該当者.Text = ZENNIN.ToString
            Else
                TB該当者.Text = ""
                For I = 1 To ZENNIN
                    XX(I, 0) = ""
                Next
            End If
            ' All categories are checked and hidden while 全員 is on.
            CheckBox前期.Checked = True
            CheckBox後期.Checked = True
            CheckBox中高.Checked = True
            CheckBox第二次.Checked = True
            CheckBox前期.Visible = False
            CheckBox後期.Visible = False
            CheckBox中高.Visible = False
            CheckBox第二次.Visible = False
            高校名 = ""
        Else
            ' Turning 全員 off unchecks and shows the categories, so no category passes 検出 until one
            ' is ticked.
            CheckBox前期.Checked = False
            CheckBox後期.Checked = False
            CheckBox中高.Checked = False
            CheckBox第二次.Checked = False
            CheckBox前期.Visible = True
            CheckBox後期.Visible = True
            CheckBox中高.Visible = True
            CheckBox第二次.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Recounts the matches when the box is released with the mouse.
    ''' </summary>
    Private Sub ChB前期(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox前期.MouseUp
        検出()
    End Sub
    Private Sub ChB後期(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox後期.MouseUp
        検出()
    End Sub
    Private Sub ChB中高(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox中高.MouseUp
        検出()
    End Sub
    Private Sub ChB第二次(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox第二次.MouseUp
        検出()
    End Sub

    ''' <summary>
    ''' Empties class slot 1 and FILEN(1) before calling 情報保管(0) and TORIKOMI(), so both see the
    ''' cleared slot. Slots 2 to 15 below follow the same pattern.
    ''' </summary>
    Private Sub BT取消1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消1.Click
        TB一覧クラス1.Text = ""
        FILEN(1) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消2.Click
        TB一覧クラス2.Text = ""
        FILEN(2) = ""
        情報保管(0)
        TORIKOMI()
    End Sub

    Private Sub BT取消3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消3.Click
        TB一覧クラス3.Text = ""
        FILEN(3) = ""
        情報保管(0)
        TORIKOMI()
    End Sub

    Private Sub BT取消4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消4.Click
        TB一覧クラス4.Text = ""
        FILEN(4) = ""
        情報保管(0)
        TORIKOMI()
    End Sub

    Private Sub BT取消5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消5.Click
        TB一覧クラス5.Text = ""
        FILEN(5) = ""
        情報保管(0)
        TORIKOMI()
    End Sub

    Private Sub BT取消6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消6.Click
        TB一覧クラス6.Text = ""
        FILEN(6) = ""
        情報保管(0)
        TORIKOMI()
    End Sub

    Private Sub BT取消7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消7.Click
        TB一覧クラス7.Text = ""
        FILEN(7) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消8.Click
        TB一覧クラス8.Text = ""
        FILEN(8) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消9.Click
        TB一覧クラス9.Text = ""
        FILEN(9) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消10.Click
        TB一覧クラス10.Text = ""
        FILEN(10) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消11.Click
        TB一覧クラス11.Text = ""
        FILEN(11) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消12.Click
        TB一覧クラス12.Text = ""
        FILEN(12) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消13.Click
        TB一覧クラス13.Text = ""
        FILEN(13) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消14.Click
        TB一覧クラス14.Text = ""
        FILEN(14) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    Private Sub BT取消15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT取消15.Click
        TB一覧クラス15.Text = ""
        FILEN(15) = ""
        情報保管(0)
        TORIKOMI()
    End Sub
    ''' <summary>
    ''' Every key release in a date box stores the date and rewrites the settings file in full.
    ''' </summary>
    Private Sub TB年_TextChanged(ByVal SENDER As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB日.KeyUp, TB月.KeyUp, TB年.KeyUp
        Dim sw As System.IO.StreamWriter = Nothing
        NENDO = TB年.Text
        TUKI = TB月.Text
        HI = TB日.Text
        Dim MOZI1 As String
        Dim ERRORMSG As Exception
        ' Errors are ignored, so a missing drive or folder leaves the file unwritten without a
        ' message.
        On Error Resume Next
        sw = New System.IO.StreamWriter(Chousa.WINFOR & ":\S4930\GUNMA.txt", False, System.Text.Encoding.Default)
        'ファイルに書き込む
        For I = 1 To 15
            sw.WriteLine(FILEN(I))
        Next
        sw.WriteLine(NENDO)
        sw.WriteLine(TUKI)
        sw.WriteLine(HI)
        sw.WriteLine(IMGNAME)
        sw.WriteLine(IMGBIG)
        sw.WriteLine(IMGSAYUU)
        sw.WriteLine(IMGUESITA)
        sw.Close()
        sw.Dispose()
        On Error GoTo 0
    End Sub
    ''' <summary>
    ''' Returning to Chousa happens on every close, whatever started it.
    ''' </summary>
    Private Sub form1_FORMCLOSING(ByVal SENDER As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Chousa.Show()
    End Sub
    Private Sub BackToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripButton.Click
        ' Close raises FormClosing, which already shows Chousa before the next line runs.
        Me.Close()

        Chousa.Show()

    End Sub

    ''' <summary>
    ''' Enter moves focus year → month → day → school name and back to year.
    ''' </summary>
    Private Sub TB年KD(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB年.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TB月.Focus()
        End Select
    End Sub
    Private Sub TB月KD(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB月.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TB日.Focus()
        End Select
    End Sub
    Private Sub TB日KD(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB日.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                CB高校名.Focus()
        End Select
    End Sub
    Private Sub CB高校名KD(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CB高校名.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TB年.Focus()
        End Select
    End Sub
    ''' <summary>
    ''' Picks a seal image, shows it, enforces a minimum size and stores the settings through
    ''' 情報保管(1).
    ''' </summary>
    Private Sub 印鑑TB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印鑑TB1.Click, 印鑑Lb1.Click, 印鑑PB.Click
        Dim SFDialog1_csv As New OpenFileDialog
        Dim BAK1 As String
        Dim strArr As String()
        Dim txtrd As System.IO.StreamReader = Nothing
        Dim ERRORMSG As Exception


100:
        '印鑑を取り込む
        SFDialog1_csv.Filter = "印鑑画像のファイル (*.*)|*.*"
        If SFDialog1_csv.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            IMGNAME = SFDialog1_csv.FileName
            ' Errors between here and On Error GoTo 0 are skipped, so 情報保管(1) still runs after a
            ' failed read or display.
            On Error Resume Next
            '行ごと読み込みで一列目を読み込む
            txtrd = New System.IO.StreamReader(FileName, System.Text.Encoding.Default)
            BAK1 = txtrd.ReadLine()
            txtrd.Close()
            txtrd.Dispose()

            印鑑TB1.Text = IMGNAME
            印鑑表示()
            調整IMGBIG()
            On Error GoTo 0
            情報保管(1)
        End If

    End Sub
    ''' <summary>
    ''' A file that cannot be loaded jumps to label 10 and leaves the previous image in place.
    ''' </summary>
    Private Sub 印鑑表示()
        On Error GoTo 10
        印鑑PB.SizeMode = PictureBoxSizeMode.Zoom
        If IMGNAME <> "" Then
            印鑑PB.Image = System.Drawing.Bitmap.FromFile(IMGNAME)
        End If
10:
        On Error GoTo 0
    End Sub
    ''' <summary>
    ''' Each key release copies the three adjustment boxes and saves them right away.
    ''' </summary>
    Private Sub 印鑑TB2_TextChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 印鑑TB4.KeyUp, 印鑑TB3.KeyUp, 印鑑TB2.KeyUp
        IMGBIG = 印鑑TB2.Text
        IMGSAYUU = 印鑑TB3.Text
        IMGUESITA = 印鑑TB4.Text

        情報保管(1)

    End Sub

    ''' <summary>
    ''' Clears the name, the text box and the picture together, then saves so the removal persists.
    ''' </summary>
    Private Sub 印鑑削除BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印鑑削除BT.Click
        印鑑TB1.Text = ""
        IMGNAME = ""
        印鑑PB.Image = Nothing
        情報保管(1)
    End Sub
    ''' <summary>
    ''' Values below 3 are replaced by 10: "" and "2.5" become 10, while "3" stays. Val reads
    ''' non-numeric text as 0, so such text also becomes 10.
    ''' </summary>
    Private Sub 調整IMGBIG()
        If Val(IMGBIG) < 3 Then
            IMGBIG = 10
            印鑑TB2.Text = IMGBIG
        End If
    End Sub

End Class
