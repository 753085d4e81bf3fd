' Reads and writes a class's report-card data file and moves each student's values between the
' table X and the form's screens. 画面SW names the tab on show. Screens 2 to 4 show one student, KN,
' through the text boxes listed in 個人欄. Screens 5 to 11 show every student in a grid whose columns
' 列X maps to X fields. The screen must be stored into X (DATASAVE, 個人学籍SAVE) before 画面SW or KN
' changes, before a save, and before 保存済みかどうか確認 compares X with XH, the copy of X as last read or
' written.
Option Explicit On


Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts 観点(1-37) and 様子(1-13) into their boxes, then copies the 観点 texts into the headers of
    ''' the three term grids and the year grid. The 評定 columns between them keep their own headers.
    ''' </summary>
    Private Sub 観点様子表示()
        観点1TB.Text = 観点(1) : 観点2TB.Text = 観点(2) : 観点3TB.Text = 観点(3) : 観点4TB.Text = 観点(4)
        観点5TB.Text = 観点(5) : 観点6TB.Text = 観点(6) : 観点7TB.Text = 観点(7) : 観点8TB.Text = 観点(8)
        観点9TB.Text = 観点(9) : 観点10TB.Text = 観点(10) : 観点11TB.Text = 観点(11) : 観点12TB.Text = 観点(12)
        観点13TB.Text = 観点(13) : 観点14TB.Text = 観点(14) : 観点15TB.Text = 観点(15) : 観点16TB.Text = 観点(16)
        観点17TB.Text = 観点(17) : 観点18TB.Text = 観点(18) : 観点19TB.Text = 観点(19) : 観点20TB.Text = 観点(20)
        観点21TB.Text = 観点(21) : 観点22TB.Text = 観点(22) : 観点23TB.Text = 観点(23) : 観点24TB.Text = 観点(24)
        観点25TB.Text = 観点(25) : 観点26TB.Text = 観点(26) : 観点27TB.Text = 観点(27) : 観点28TB.Text = 観点(28)
        観点29TB.Text = 観点(29) : 観点30TB.Text = 観点(30) : 観点31TB.Text = 観点(31) : 観点32TB.Text = 観点(32)
        観点33TB.Text = 観点(33) : 観点34TB.Text = 観点(34) : 観点35TB.Text = 観点(35) : 観点36TB.Text = 観点(36)
        観点37TB.Text = 観点(37)
        様子1TB.Text = 様子(1) : 様子2TB.Text = 様子(2) : 様子3TB.Text = 様子(3) : 様子4TB.Text = 様子(4)
        様子5TB.Text = 様子(5) : 様子6TB.Text = 様子(6) : 様子7TB.Text = 様子(7) : 様子8TB.Text = 様子(8)
        様子9TB.Text = 様子(9) : 様子10TB.Text = 様子(10) : 様子11TB.Text = 様子(11) : 様子12TB.Text = 様子(12)
        様子13TB.Text = 様子(13)

        ' Columns 5 to 9 carry the five 観点 of the first subject. Column 4 maps to field T * 100 +
        ' 1, that subject's 評定, and is left alone.
        For I = 1 To 5
            成績1G.Columns(4 + I).HeaderText = 観点(I)
            成績2G.Columns(4 + I).HeaderText = 観点(I)
            成績3G.Columns(4 + I).HeaderText = 観点(I)
            学年G.Columns(4 + I).HeaderText = 観点(I)
        Next

        ' Each later subject takes five columns, a 評定 and then four 観点. For J = 1 and I = 2,
        ' column 10 + 2 + 5 = 17 gets 観点(2 + 5 + 4) = 観点(11); columns 10, 15, 20 and so on are
        ' skipped.
        For J = 0 To 7
            For I = 1 To 4
                成績1G.Columns(10 + I + 5 * J).HeaderText = 観点(I + 5 + J * 4)
                成績2G.Columns(10 + I + 5 * J).HeaderText = 観点(I + 5 + J * 4)
                成績3G.Columns(10 + I + 5 * J).HeaderText = 観点(I + 5 + J * 4)
                学年G.Columns(10 + I + 5 * J).HeaderText = 観点(I + 5 + J * 4)
            Next
        Next

        For I = 1 To 13
        Next
    End Sub

    Private Sub NewFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewTSMI.Click, NewB.Click
        保存済みかどうか確認() '保存していない新規ファイルは明示的にセーブしないと，保存やめるように出来ない
        ' 保存済みSW = 0 means X still equals XH, so the save question is not asked.
        If 保存済みSW = 0 Then GoTo 10

        ' The current screen's file name is picked, so Yes saves over it, or asks for a name when
        ' there is none.
        If 画面SW = 1 Then FileName = FileName1
        If 画面SW >= 2 Then FileName = FileName2
        Select Case MessageBox.Show("現在表示されているファイルは保存しますか？", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            Case DialogResult.Yes
                If FileName <> "" Then MYSAVE() Else MYSAVE0()
                ' MYSAVE0 leaves FileName empty when its dialog is cancelled. The data is then
                ' kept, and only the title and the student number are reset.
                If FileName = "" Then GoTo 20

            Case DialogResult.No

            Case Else
                GoTo 20
        End Select

10:
        ' Data is cleared only on the student screens; on the 登録 screen (1) only the title and
        ' counters are reset.
        If 画面SW >= 2 Then
            NINZUU = 0
            空文字セット()
            FileName2 = ""
            KN = 0
            DATALOAD()
            ' E = -1 stops 画面チェンジ from writing the screen back over the cleared X before it
            ' redraws the current tab.
            Call 画面チェンジ(-1)
            FileName2 = ""
        End If

20:
        If 画面SW = 1 Then Me.Text = "通知表 － " & FileName1 Else Me.Text = "通知表 － " & FileName2
        NUD1.Text = "1" : NUD2.Text = "1" : KN = 1 : KNB = 1
    End Sub

    ''' <summary>
    ''' Unlike NewFile, Yes saves through UWASAVE(0), which skips the overwrite confirmation and
    ''' still asks for a name when the file has none.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenTSMI.Click, OpenB.Click
        保存済みかどうか確認()
        If 保存済みSW = 0 Then GoTo 10

        Select Case MessageBox.Show("現在表示されているファイルは保存しますか？", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case DialogResult.Yes
                UWASAVE(0)
            Case DialogResult.No
            Case Else
                Exit Sub
        End Select

10:
        Dim openfiledialog1 As New OpenFileDialog()
        If 画面SW = 1 Then openfiledialog1.Filter = "初期登録 ファイル (*.syo)|*.syo"
        If 画面SW >= 2 Then openfiledialog1.Filter = "通知表データ ファイル (*.tuu)|*.tuu"
        If openfiledialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileName = openfiledialog1.FileName
            Call FILEOPEN()
        End If
    End Sub

    ''' <summary>
    ''' Reads the layout MYSAVE writes: a marker line, 16 header lines, 37 観点, 13 様子, 10 filler
    ''' lines and the student count. Then, for each student, come quoted fields one per line, closed
    ''' by an ESC line.
    ''' </summary>
    Private Sub FILEOPEN()
        NUD1.Text = "1" : NUD2.Text = "1" : KN = 1 : KNB = 1
        Dim ss, tks As String
        Dim streamReader As System.IO.StreamReader = Nothing
        Dim i1, i2, i3 As Integer
        'ファイルを開く
        On Error Resume Next
        ' Under On Error Resume Next a failing constructor leaves streamReader Nothing, and the
        ' next line turns that into a message. The handler stays active through the whole read, so
        ' a later failing line is passed over.
        streamReader = New System.IO.StreamReader(FileName, System.Text.Encoding.Default)
        If streamReader Is Nothing Then
            On Error GoTo 0
            MsgBox("ファイルを開けませんでした。" & vbCrLf & FileName, vbExclamation)
            Exit Sub
        End If

100:
        ss = streamReader.ReadLine()
        ' Only the student screens demand the marker; on screen 1 the first line is read and
        ' ignored.
        If 画面SW >= 2 And ss <> "個人データ" Then
            MsgBox("このファイルは個人データ用ではありません。", vbExclamation)
            streamReader.Close()
            Exit Sub
        End If

        年度TB.Text = streamReader.ReadLine() : 学校名1TB.Text = streamReader.ReadLine() : 学年1TB.Text = streamReader.ReadLine()
        校長1TB.Text = streamReader.ReadLine() : 学年2TB.Text = streamReader.ReadLine() : 修了年TB.Text = streamReader.ReadLine()
        修了月TB.Text = streamReader.ReadLine() : 修了日TB.Text = streamReader.ReadLine() : 学校名2TB.Text = streamReader.ReadLine()
        校長2TB.Text = streamReader.ReadLine() : 校是11TB.Text = streamReader.ReadLine() : 校是12TB.Text = streamReader.ReadLine()
        校是21TB.Text = streamReader.ReadLine() : 校是22TB.Text = streamReader.ReadLine() : 校是31TB.Text = streamReader.ReadLine()
        校是32TB.Text = streamReader.ReadLine()

        For I = 1 To 37
            観点(I) = streamReader.ReadLine()
        Next
        For I = 1 To 13
            様子(I) = streamReader.ReadLine()
        Next
        観点様子表示()

        ' These are the ten "*" lines MYSAVE writes; their text is dropped.
        For I = 1 To 10
            ss = streamReader.ReadLine()
        Next

        ' NINZUU limits how many ESC separators the loop below passes. The line's text is
        ' converted to a number implicitly.
        NINZUU = streamReader.ReadLine()
        空文字セット()
        '生徒個別データ
150:
        K = 1 : I = 0
        Do
151:
            I = I + 1
            i1 = streamReader.Read
            If i1 = -1 Then Exit Do
            If i1 = 27 Then
                If K < NINZUU Then
                    i2 = streamReader.Read : i3 = streamReader.Read : K = K + 1 : I = 0 : GoTo 151
                Else
                    Exit Do
                End If
            End If
            tks = ""
            ' A field must open with a quote (34); any other first character ends the reading.
            If i1 = 34 Then
                Do
160:
                    i2 = streamReader.Read
                    ' -1 is end of file, which jumps straight to closing the reader.
                    If i2 = -1 Then GoTo 200
                    If i2 <> 34 Then
                        tks = tks & ChrW(i2)
                    Else
                        ' A quote ends the field only when CR (13) follows it; otherwise the quote
                        ' is kept in the text.
                        If i2 = 34 Then
                            i3 = streamReader.Read
                            If i3 <> 13 Then
                                tks = tks & ChrW(i2)
                            Else
                                Exit Do
                            End If
                        Else
                            GoTo 200
                        End If
                    End If
                Loop
            Else
                Exit Do
            End If
            ' The same text goes into XH, so 保存済みかどうか確認 finds no change until something is edited.
            X(K, I) = tks : XH(K, I) = tks
            ' Consumes the LF after the closing quote and CR.
            i3 = streamReader.Read
        Loop
200:
        'ファイルを閉じる
        streamReader.Close()
        streamReader.Dispose()
        On Error GoTo 0
        ' The name is recorded for the screen family it was opened from: FileName1 for 登録,
        ' FileName2 for the student screens.
        If 画面SW = 1 Then FileName1 = FileName
        If 画面SW >= 2 Then FileName2 = FileName
        If 画面SW >= 2 Then
            KN = 1
            ' Shows student 1 from the data just read. 画面チェンジ(-1) redraws without writing the old
            ' screen over it.
            Call DATALOAD()
            Call 画面チェンジ(-1)
        End If
        Me.Text = "通知表 － " & FileName
        保存済みSW = 0
    End Sub

    ''' <summary>
    ''' Names the 必評/必観 box that shows X(, T * 100 + O), O = 1 to 46 in the order of the term grids:
    ''' each subject's 評定, then its 観点 (国語 five, the others four).
    ''' </summary>
    Private Function 成績名(ByVal T As Integer, ByVal O As Integer) As String
        If O = 1 Then Return "必評" & T & "1"
        ' O = 2 to 6 are the first subject's five 観点; for T = 1 that is 必観101 to 必観105.
        If O <= 6 Then Return "必観" & T & Format(O - 1, "00")
        ' Example with T = 1: O = 12 gives (12 - 7) Mod 5 = 0, so 必評13. O = 13 gives 5 + 1 * 4 + 1
        ' = 10, so 必観110. O = 46 ends at 観点 37, and the 評定 run from 1 to 9.
        If (O - 7) Mod 5 = 0 Then Return "必評" & T & ((O - 7) \ 5 + 2)
        Return "必観" & T & Format(5 + ((O - 7) \ 5) * 4 + (O - 7) Mod 5, "00")
    End Function

    ''' <summary>
    ''' The X field that each student box of 表紙, 学習状況 and 出欠活動行動 holds, built on first use.
    ''' </summary>
    Dim 個人欄 As Dictionary(Of TextBox, Integer)

    ''' <summary>
    ''' Later calls return at once. Each of the 4 × 46 grade boxes must exist, since indexing an
    ''' empty Controls.Find result throws. TB448 to TB547 are added only when found. The grade
    ''' fields are T * 100 + O, from 101 up to 446.
    ''' </summary>
    Private Sub 個人欄SET()
        If 個人欄 IsNot Nothing Then Exit Sub
        個人欄 = New Dictionary(Of TextBox, Integer) From {{学級1TB, 2}, {番号1TB, 3}, {氏名TB, 4}, {生年TB, 5}, {生月TB, 6}, {生日TB, 7}, {担任1TB, 67}}
        For T = 1 To 4
            For O = 1 To 46
                個人欄.Add(Controls.Find(成績名(T, O), True)(0), T * 100 + O)
            Next
        Next
        For N = 448 To 547
            Dim F() As Control = Controls.Find("TB" & N, True)
            If F.Length > 0 Then 個人欄.Add(F(0), N)
        Next
    End Sub

    ''' <summary>
    ''' Shows student KN on the 表紙, 学習状況 and 出欠活動行動 screens and in the boxes beside the
    ''' toolbar.
    ''' </summary>
    Private Sub DATALOAD()
        個人欄SET()
        ' These field numbers are the ones 列X uses, so box screens and grids read and write the
        ' same X fields.
        For Each P In 個人欄
            P.Key.Text = X(KN, P.Value)
        Next
        学級表1TB.Text = X(KN, 2) : 番号表1TB.Text = X(KN, 3) : 氏名2TB.Text = X(KN, 4)
    End Sub

    ''' <summary>
    ''' Keeps what the 表紙, 学習状況 and 出欠活動行動 screens show in X(KN, ...) and the 観点/様子 texts in
    ''' 観点()/様子(), which print reads. E = -1, or another screen, keeps nothing.
    ''' </summary>
    Private Sub DATASAVE(ByVal E)
        ' Values are stored only from screens 2 to 4, the screens whose boxes are in 個人欄.
        If E = -1 Or 画面SW < 2 Or 画面SW > 4 Then Exit Sub
        個人欄SET()
        ' After the boxes are stored, 出欠計算 rewrites the derived 出席 and totals in X; the boxes
        ' themselves are not refreshed here.
        For Each P In 個人欄
            X(KN, P.Value) = P.Key.Text
        Next
        出欠計算(KN)
        観点様子SAVE()
    End Sub

    Private Sub 観点様子SAVE()
        ' Each box is found by name, so a missing 観点nTB or 様子nTB throws.
        For I = 1 To 37
            観点(I) = Controls.Find("観点" & I & "TB", True)(0).Text
        Next
        For I = 1 To 13
            様子(I) = Controls.Find("様子" & I & "TB", True)(0).Text
        Next
    End Sub

    ''' <summary>
    ''' An edited 観点 or 様子 text goes into 観点()/様子() and the grid headers at once, and marks the
    ''' file unsaved.
    ''' </summary>
    Private Sub 観点TB_Leave(sender As Object, e As EventArgs) Handles 観点1TB.Leave, 観点2TB.Leave, 観点3TB.Leave, 観点4TB.Leave, 観点5TB.Leave, 観点6TB.Leave, 観点7TB.Leave, 観点8TB.Leave, 観点9TB.Leave, 観点10TB.Leave, 観点11TB.Leave, 観点12TB.Leave, 観点13TB.Leave, 観点14TB.Leave, 観点15TB.Leave, 観点16TB.Leave, 観点17TB.Leave, 観点18TB.Leave, 観点19TB.Leave, 観点20TB.Leave, 観点21TB.Leave, 観点22TB.Leave, 観点23TB.Leave, 観点24TB.Leave, 観点25TB.Leave, 観点26TB.Leave, 観点27TB.Leave, 観点28TB.Leave, 観点29TB.Leave, 観点30TB.Leave, 観点31TB.Leave, 観点32TB.Leave, 観点33TB.Leave, 観点34TB.Leave, 観点35TB.Leave, 観点36TB.Leave, 観点37TB.Leave, 様子1TB.Leave, 様子2TB.Leave, 様子3TB.Leave, 様子4TB.Leave, 様子5TB.Leave, 様子6TB.Leave, 様子7TB.Leave, 様子8TB.Leave, 様子9TB.Leave, 様子10TB.Leave, 様子11TB.Leave, 様子12TB.Leave, 様子13TB.Leave
        ' In a one-line If, the statements after the colon belong to Then, so Modified is cleared
        ' only when it was set. Storing and redrawing happen on every leave.
        If sender.Modified Then 保存済みSW = 1 : sender.Modified = False
        観点様子SAVE()
        観点様子表示()
    End Sub

    ''' <summary>
    ''' Each month's 出席 (授業日数 - 出停・忌引 - 欠席) and the year's six totals of student K1, from the
    ''' months that hold any entry. A student with none keeps them empty.
    ''' </summary>
    Private Sub 出欠計算(ByVal K1 As Integer)
        ' 計 sums fields B to B+5 over the months, and 有 records whether any month had an entry.
        Dim 計(5) As Integer, 有 As Boolean = False
        For M = 0 To 11
            ' Each month takes six fields: B 授業日数, B+1 出停・忌引, B+2 欠席, B+3 the derived 出席, with B+4
            ' and B+5 counted only into totals. Month 11 ends at field 536.
            Dim B As Integer = 465 + 6 * M
            ' A month whose five entered fields are all empty gets its 出席 cleared rather than set
            ' to 0.
            If X(K1, B) & X(K1, B + 1) & X(K1, B + 2) & X(K1, B + 4) & X(K1, B + 5) = "" Then
                X(K1, B + 3) = ""
                Continue For
            End If
            有 = True
            ' Example: 授業日数 ２０, 出停・忌引 1 and 欠席 2 give 20 - 1 - 2 = 17. The full-width digits are
            ' read through 日数.
            X(K1, B + 3) = (日数(X(K1, B)) - 日数(X(K1, B + 1)) - 日数(X(K1, B + 2))).ToString
            For O = 0 To 5
                計(O) = 計(O) + 日数(X(K1, B + O))
            Next
        Next
        ' Totals go to 537 to 542, one per month offset, the 出席 total included. If no month was
        ' entered, all six are emptied.
        For O = 0 To 5
            If 有 Then X(K1, 537 + O) = 計(O).ToString Else X(K1, 537 + O) = ""
        Next
    End Sub

    Private Function 日数(ByVal S As String) As Integer
        ' StrConv Narrow turns full-width digits half-width so Val can read them, so １２ gives 12.
        ' Text with no leading number gives 0, and Val's Double is converted to Integer on return.
        Return Val(StrConv(S, VbStrConv.Narrow))
    End Function

    ''' <summary>
    ''' The X field of column C of the grid of screen SW, or 0 for none. 総合G (11) joins 基本 (0-19),
    ''' the three terms (20-163), the year (164-209) and 出欠 (210-288).
    ''' </summary>
    Private Function 列X(ByVal SW As Integer, ByVal C As Integer) As Integer
        ' Each term takes 48 総合 columns, matching term-grid columns 4 to 51. Column 68 is (68 -
        ' 20) \ 48 = 1 term on, so 列X(7, 4) = 4 + 97 + 100 = 201. Column 170 is 列X(9, 10) = 407,
        ' and column 288 is 列X(10, 82) = 543.
        If SW = 11 Then
            If C < 20 Then Return 列X(5, C)
            If C < 164 Then Return 列X(6 + (C - 20) \ 48, (C - 20) Mod 48 + 4)
            If C < 210 Then Return 列X(9, C - 160)
            Return 列X(10, C - 206)
        End If
        ' Column 0 is never stored; columns 1 to 3 are fields 2 to 4 on every grid.
        If C = 0 Then Return 0
        If C <= 3 Then Return C + 1
        Select Case SW
            Case 5
                ' 基本: columns 4 to 6 are fields 5 to 7, column 7 is field 67, and column 8 onward
                ' is field 451 onward.
                If C <= 6 Then Return C + 1
                If C = 7 Then Return 67
                Return C + 443
            Case 6, 7, 8
                ' Term grids: columns 4 to 49 are fields T * 100 + 1 to T * 100 + 46 with T = SW -
                ' 5, the fields 成績名 names. Column 50 is 448 to 450, and later columns are 545 to
                ' 547, by term.
                If C <= 49 Then Return C + 97 + (SW - 6) * 100
                If C = 50 Then Return 442 + SW
                Return 539 + SW
            Case 9
                ' Year grid: column 4 is field 401, which is T = 4 in 成績名.
                Return C + 397
            Case 10
                ' 出欠: columns 4 to 81 are fields 465 to 542, the months and totals; any later
                ' column is 543.
                If C <= 81 Then Return C + 461
                Return 543
        End Select
        Return 0
    End Function

    Private Function 画面G() As DataGridView
        ' The index is 画面SW - 5, so only screens 5 to 11 can use this, and the callers check that
        ' range.
        Return New DataGridView() {基本G, 成績1G, 成績2G, 成績3G, 学年G, 出欠G, 総合G}(画面SW - 5)
    End Function

    ''' <summary>
    ''' Keeps the grid of the current screen (5 to 11) in X, Chr(2) in a cell back to CR LF. On the
    ''' 出欠 and 総合 screens the 出席 days and totals are worked out again and shown. E = -1 keeps nothing.
    ''' </summary>
    Private Sub 個人学籍SAVE(ByVal E)
        If E = -1 Or 画面SW < 5 Or 画面SW > 11 Then Exit Sub
        Dim G As DataGridView = 画面G()
        ' EndEdit commits a cell still being edited, so its text is read below.
        G.EndEdit()
        ' Row K1 - 1 holds student K1, so the grid needs at least 1000 rows.
        For K1 = 1 To 1000
            For C = 1 To G.Columns.Count - 1
                Dim N As Integer = 列X(画面SW, C)
                ' Prefixing "" turns a cell value of Nothing into an empty string.
                Dim V As String = "" & G.Item(C, K1 - 1).Value
                If N > 0 Then X(K1, N) = V.Replace(Chr(2), vbCrLf)
            Next
            If 画面SW >= 10 Then
                出欠計算(K1)
                For C = 1 To G.Columns.Count - 1
                    Dim N As Integer = 列X(画面SW, C)
                    ' And binds tighter than Or, so a column qualifies if it is a month's 出席
                    ' (offset 3) or one of the totals 537 to 542. A cell is written only when its
                    ' text differs from X.
                    If (N >= 465 And N <= 542 And (N - 465) Mod 6 = 3 Or N >= 537 And N <= 542) AndAlso "" & G.Item(C, K1 - 1).Value <> X(K1, N) Then G.Item(C, K1 - 1).Value = X(K1, N)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows X in the grid of the current screen (5 to 11), a line break in a field as Chr(2).
    ''' </summary>
    Private Sub 個人学籍LOAD()
        If 画面SW < 5 Or 画面SW > 11 Then Exit Sub
        Dim G As DataGridView = 画面G()
        For K1 = 1 To 1000
            For C = 1 To G.Columns.Count - 1
                Dim N As Integer = 列X(画面SW, C)
                ' Line breaks become Chr(2) in the cell, and 個人学籍SAVE turns them back. A cell is
                ' written only when its text differs.
                If N > 0 AndAlso "" & G.Item(C, K1 - 1).Value <> X(K1, N).Replace(vbCrLf, Chr(2)) Then G.Item(C, K1 - 1).Value = X(K1, N).Replace(vbCrLf, Chr(2))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Both events call 画面チェンジ, so one click can run it twice; the second run stores and reloads
    ''' the same screen.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged, TabControl1.Click
        画面チェンジ(0)
    End Sub

    ''' <summary>
    ''' Keeps the screen being left, sets 画面SW from the tab (its place among the 11 tabs), shows the
    ''' new screen and the toolbar buttons it uses. E = -1 keeps nothing (a file was just read).
    ''' </summary>
    Private Sub 画面チェンジ(ByVal E)
        ' The screen being left is stored while 画面SW still names it; changing 画面SW first would
        ' store under the wrong screen. An unknown tab name gives 画面SW 0.
        DATASAVE(E)
        個人学籍SAVE(E)
        画面SW = Array.IndexOf(New String() {"Tab登録", "Tab表紙", "Tab学習状況", "Tab出欠活動行動", "Tab基本データ", "Tab1学期成績", "Tab2学期成績", "Tab3学期成績", "Tab学年", "Tab出欠", "Tab総合"}, TabControl1.SelectedTab.Name) + 1
        If 画面SW <= 4 Then DATALOAD() Else 個人学籍LOAD()
        切取B.Visible = 画面SW >= 5 : コピB.Visible = 画面SW >= 5 : 貼付B.Visible = 画面SW >= 5
        切貼印刷B.Visible = 画面SW >= 6 And 画面SW <= 9 : 切貼印刷Preview.Visible = 切貼印刷B.Visible : 切貼寸法B.Visible = 切貼印刷B.Visible
        PrintB.Visible = 画面SW <> 10 : PrintTSMI.Visible = PrintB.Visible : PreviewB.Visible = PrintB.Visible : PreviewTSMI.Visible = PrintB.Visible
        NUD2.Visible = 画面SW <= 4 : 学級表1TB.Visible = NUD2.Visible : 番号表1TB.Visible = NUD2.Visible : 氏名2TB.Visible = NUD2.Visible
        Me.Text = "通知表 － " & FileName2
    End Sub

    ''' <summary>
    ''' A typed attendance figure recomputes the student's 出席 days and the year's totals on screen.
    ''' </summary>
    Private Sub 出欠TB_KeyUp(sender As Object, e As EventArgs) Handles TB465.KeyUp, TB466.KeyUp, TB467.KeyUp, TB469.KeyUp, TB470.KeyUp, TB471.KeyUp, TB472.KeyUp, TB473.KeyUp, TB475.KeyUp, TB476.KeyUp, TB477.KeyUp, TB478.KeyUp, TB479.KeyUp, TB481.KeyUp, TB482.KeyUp, TB483.KeyUp, TB484.KeyUp, TB485.KeyUp, TB487.KeyUp, TB488.KeyUp, TB489.KeyUp, TB490.KeyUp, TB491.KeyUp, TB493.KeyUp, TB494.KeyUp, TB495.KeyUp, TB496.KeyUp, TB497.KeyUp, TB499.KeyUp, TB500.KeyUp, TB501.KeyUp, TB502.KeyUp, TB503.KeyUp, TB505.KeyUp, TB506.KeyUp, TB507.KeyUp, TB508.KeyUp, TB509.KeyUp, TB511.KeyUp, TB512.KeyUp, TB513.KeyUp, TB514.KeyUp, TB515.KeyUp, TB517.KeyUp, TB518.KeyUp, TB519.KeyUp, TB520.KeyUp, TB521.KeyUp, TB523.KeyUp, TB524.KeyUp, TB525.KeyUp, TB526.KeyUp, TB527.KeyUp, TB529.KeyUp, TB530.KeyUp, TB531.KeyUp, TB532.KeyUp, TB533.KeyUp, TB535.KeyUp, TB536.KeyUp
        ' The box name gives the field, so TB471 writes X(KN, 471). The derived 出席 boxes (TB468,
        ' TB474, ...) have no handler.
        X(KN, Val(sender.Name.Substring(2))) = sender.Text
        出欠計算(KN)
        ' Refreshes the 出席 boxes 468 to 534 and the totals 537 to 542.
        For N = 468 To 542
            If (N - 465) Mod 6 = 3 Or N >= 537 Then Controls.Find("TB" & N, True)(0).Text = X(KN, N)
        Next
    End Sub

    ''' <summary>
    ''' The boxes beside the toolbar follow the student's 組, 番号 and 氏名 as they are typed; the cover's
    ''' school name follows 学校名1TB.
    ''' </summary>
    Private Sub 氏名TB_KeyUp(sender As Object, e As EventArgs) Handles 氏名TB.KeyUp, 番号1TB.TextChanged, 学級1TB.TextChanged, 学校名1TB.TextChanged
        氏名2TB.Text = 氏名TB.Text : 番号表1TB.Text = 番号1TB.Text : 学級表1TB.Text = 学級1TB.Text
        ' An empty school name leaves the cover label as it was.
        If 学校名1TB.Text <> "" Then 通知表＿中学名.Text = 学校名1TB.Text
    End Sub

    ''' <summary>
    ''' Keeps the student on screen and shows student K1 (1 to 1000) on the student screens.
    ''' </summary>
    Private Sub 移動(ByVal K1 As Integer)
        ' Numbers out of range are ignored; KN stays, and the number boxes keep what was typed.
        If K1 < 1 Or K1 > 1000 Then Exit Sub
        ' The current student is stored under the old KN before KN changes. Setting the number
        ' boxes in code raises none of the KeyUp, Leave or MouseUp events that NUD1_KeyUp handles.
        DATASAVE(0)
        KN = K1 : NUD1.Text = K1.ToString : NUD2.Text = K1.ToString
        DATALOAD()
    End Sub

    Private Sub NUD1_KeyUp(sender As Object, e As EventArgs) Handles NUD1.KeyUp, NUD1.Leave, NUD1.MouseUp, NUD2.KeyUp, NUD2.Leave, NUD2.MouseUp
        If Val(sender.Text) <> KN Then 移動(Val(sender.Text))
    End Sub

    ''' <summary>
    ''' Jumps to the first student of the class chosen in クラスCB (student 1 when none is chosen).
    ''' </summary>
    Private Sub 先頭者BT_Click(sender As Object, e As EventArgs) Handles 先頭者BT.Click, クラスCB.TextChanged
        If クラスCB.Text = "" Then 移動(1) : Exit Sub
        For K1 = 1 To 1000
            ' 組 values are compared as numbers, so a 組 of ２ matches クラスCB text 2. With no match,
            ' nothing moves.
            If X(K1, 2) <> "" And 日数(X(K1, 2)) = Val(クラスCB.Text) Then 移動(K1) : Exit Sub
        Next
    End Sub

    Private Sub 担任全員BT_Click(sender As Object, e As EventArgs) Handles 担任全員BT.Click
        If MsgBox("全員に 担任名(" + 担任1TB.Text.TrimEnd + ") を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then Exit Sub
        全員入力(67)
    End Sub

    Private Sub 授業日数全員BT_Click(sender As Object, e As EventArgs) Handles 授業日数全員BT.Click
        If MsgBox("全員に 授業日数 を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then Exit Sub
        ' Fields 465, 471, ... 531 are the 授業日数 of months 0 to 11.
        For M = 0 To 11
            全員入力(465 + 6 * M)
        Next
    End Sub

    ''' <summary>
    ''' Copies field N of the student on screen to every student with a name, and works out their
    ''' attendance again.
    ''' </summary>
    Private Sub 全員入力(ByVal N As Integer)
        ' The shown student is stored first so X(KN, N) holds what is on screen; this happens only
        ' on screens 2 to 4.
        DATASAVE(0)
        For I = 1 To 1000
            ' Only students with a 氏名 (field 4) receive the value, with trailing spaces trimmed.
            If X(I, 4) <> "" Then
                X(I, N) = X(KN, N).TrimEnd
                出欠計算(I)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the file that the recent-file item shows, after the same save question as OpenFile.
    ''' </summary>
    Private Sub なしToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles なしToolStripMenuItem.Click, なしToolStripMenuItem1.Click
        If sender.Text = "なし" Then Exit Sub
        保存済みかどうか確認()
        ' No goes on without saving; Cancel keeps the current file.
        If 保存済みSW = 1 Then
            Select Case MessageBox.Show("現在表示されているファイルは保存しますか？", "保存確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    UWASAVE(0)
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End If
        FileName = sender.Text
        Call FILEOPEN()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveTSMI.Click, SaveB.Click
        UWASAVE(1)
    End Sub
    Private Sub UWASAVE(ByVal e)
        If e = 0 Then GoTo 10
        ' The confirmation shows both file names; UWASAVE(0), used by the open paths, skips it.
        If MsgBox(FileName1 & vbCrLf & FileName2, vbOKCancel, "上書き保存確認") = MsgBoxResult.Cancel Then Exit Sub
10:
        If 画面SW = 1 Then FileName = FileName1
        If 画面SW >= 2 Then FileName = FileName2

        ' The grid is stored into X first, because MYSAVE stores only the box screens, through
        ' DATASAVE.
        If 画面SW >= 5 And 画面SW <= 11 Then Call 個人学籍SAVE(0)
        If FileName <> "" Then MYSAVE() Else MYSAVE0()
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsTSMI.Click
        MYSAVE0()
    End Sub
    ''' <summary>
    ''' On Cancel FileName keeps its value, which callers test to see whether anything was saved.
    ''' </summary>
    Private Sub MYSAVE0()
        Dim savefiledialog1 As New SaveFileDialog()

        If 画面SW = 1 Then
            savefiledialog1.Title = "初期登録用ファイルの名前を付けて保存"
        Else
            savefiledialog1.Title = "クラス個人データ用ファイルの名前を付けて保存"
        End If
        If 画面SW = 1 Then savefiledialog1.FileName = FileName1
        If 画面SW >= 2 Then savefiledialog1.FileName = FileName2
        If 画面SW = 1 Then savefiledialog1.Filter = "初期登録 ファイル (*.syo)|*.syo"
        If 画面SW >= 2 Then savefiledialog1.Filter = "通知表データ ファイル (*.tuu)|*.tuu"

        If savefiledialog1.ShowDialog(Me) = DialogResult.OK Then
            FileName = savefiledialog1.FileName

            If 画面SW = 1 Then FileName1 = FileName
            If 画面SW >= 2 Then FileName2 = FileName
            If 画面SW >= 5 And 画面SW <= 11 Then Call 個人学籍SAVE(0)
            MYSAVE()
        End If
    End Sub

''' <summary>
''' Writes the whole data file. The trims below drop trailing white space from the header boxes
''' before they are written.
''' </summary>
Private Sub MYSAVE()
    '改ページ文字の削除
    If 学年2TB.Text <> "" Then 学年2TB.Text = 学年2TB.Text.TrimEnd()
    If 修了年TB.Text <> "" Then 修了年TB.Text = 修了年TB.Text.TrimEnd()
    If 修了月TB.Text <> "" Then 修了月TB.Text = 修了月TB.Text.TrimEnd()
    If 修了日TB.Text <> "" Then 修了日TB.Text = 修了日TB.Text.TrimEnd()
    If 学校名2TB.Text <> "" Then 学校名2TB.Text = 学校名2TB.Text.TrimEnd()
    If 校長2TB.Text <> "" Then 校長2TB.Text = 校長2TB.Text.TrimEnd()
    If 年度TB.Text <> "" Then 年度TB.Text = 年度TB.Text.TrimEnd()
    If 学校名1TB.Text <> "" Then 学校名1TB.Text = 学校名1TB.Text.TrimEnd()
    If 学年1TB.Text <> "" Then 学年1TB.Text = 学年1TB.Text.TrimEnd()
    If 校長1TB.Text <> "" Then 校長1TB.Text = 校長1TB.Text.TrimEnd()
    If 校是11TB.Text <> "" Then 校是11TB.Text = 校是11TB.Text.TrimEnd()
    If 校是12TB.Text <> "" Then 校是12TB.Text = 校是12TB.Text.TrimEnd()
    If 校是21TB.Text <> "" Then 校是21TB.Text = 校是21TB.Text.TrimEnd()
    If 校是22TB.Text <> "" Then 校是22TB.Text = 校是22TB.Text.TrimEnd()
    If 校是31TB.Text <> "" Then 校是31TB.Text = 校是31TB.Text.TrimEnd()
    If 校是32TB.Text <> "" Then 校是32TB.Text = 校是32TB.Text.TrimEnd()

10:
    情報保管()
    ' The settings file is written on every save, then the shown student is stored.
    If 画面SW >= 2 Then Call DATASAVE(0)

100:
    Dim s1 As String
    Dim streamWriter As System.IO.StreamWriter = Nothing
    Dim ss2 As Integer
    'ファイルを開く
    On Error GoTo 900
    ' From here on, errors jump to 900. The file is overwritten in the system default encoding,
    ' which FILEOPEN also reads.
    streamWriter = New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
    streamWriter.NewLine = vbCrLf

200:
    ' Finds NINZUU by scanning down from student 1000 for the highest student holding any
    ' character other than half-width or full-width space, CR or LF. Field 1 is skipped because
    ' every saved student gets its number there. With students 1 to 35 filled, NINZUU = 35.
    K = 1000
    Do
        For I = 1 To 700
            If X(K, I) = "" Or I = 1 Then GoTo 201
            For ss2 = 0 To X(K, I).Length - 1
                s1 = X(K, I).Substring(ss2, 1)
                If s1 <> " " And s1 <> "　" And Asc(s1) <> 13 And Asc(s1) <> 10 Then
                    ' Setting I = 700 and K = 1 ends both outer loops after their Next and K - 1,
                    ' so the first hit from the top wins.
                    NINZUU = K : I = 700 : K = 1 : Exit For
                End If
            Next
201:
        Next
        K = K - 1
    Loop Until K < 1

    streamWriter.WriteLine("個人データ")
    streamWriter.WriteLine(年度TB.Text) : streamWriter.WriteLine(学校名1TB.Text) : streamWriter.WriteLine(学年1TB.Text)
    streamWriter.WriteLine(校長1TB.Text) : streamWriter.WriteLine(学年2TB.Text) : streamWriter.WriteLine(修了年TB.Text)
    streamWriter.WriteLine(修了月TB.Text) : streamWriter.WriteLine(修了日TB.Text) : streamWriter.WriteLine(学校名2TB.Text)
    streamWriter.WriteLine(校長2TB.Text) : streamWriter.WriteLine(校是11TB.Text) : streamWriter.WriteLine(校是12TB.Text)
    streamWriter.WriteLine(校是21TB.Text) : streamWriter.WriteLine(校是22TB.Text) : streamWriter.WriteLine(校是31TB.Text)
    streamWriter.WriteLine(校是32TB.Text)

    観点(1) = 観点1TB.Text : 観点(2) = 観点2TB.Text : 観点(3) = 観点3TB.Text : 観点(4) = 観点4TB.Text
    観点(5) = 観点5TB.Text : 観点(6) = 観点6TB.Text : 観点(7) = 観点7TB.Text : 観点(8) = 観点8TB.Text
    観点(9) = 観点9TB.Text : 観点(10) = 観点10TB.Text : 観点(11) = 観点11TB.Text : 観点(12) = 観点12TB.Text
    観点(13) = 観点13TB.Text : 観点(14) = 観点14TB.Text : 観点(15) = 観点15TB.Text : 観点(16) = 観点16TB.Text
    観点(17) = 観点17TB.Text : 観点(18) = 観点18TB.Text : 観点(19) = 観点19TB.Text : 観点(20) = 観点20TB.Text
    観点(21) = 観点21TB.Text : 観点(22) = 観点22TB.Text : 観点(23) = 観点23TB.Text : 観点(24) = 観点24TB.Text
    観点(25) = 観点25TB.Text : 観点(26) = 観点26TB.Text : 観点(27) = 観点27TB.Text : 観点(28) = 観点28TB.Text
    観点(29) = 観点29TB.Text : 観点(30) = 観点30TB.Text : 観点(31) = 観点31TB.Text : 観点(32) = 観点32TB.Text
    観点(33) = 観点33TB.Text : 観点(34) = 観点34TB.Text : 観点(35) = 観点35TB.Text : 観点(36) = 観点36TB.Text
    観点(37) = 観点37TB.Text
    様子(1) = 様子1TB.Text : 様子(2) = 様子2TB.Text : 様子(3) = 様子3TB.Text : 様子(4) = 様子4TB.Text
    様子(5) = 様子5TB.Text : 様子(6) = 様子6TB.Text : 様子(7) = 様子7TB.Text : 様子(8) = 様子8TB.Text
    様子(9) = 様子9TB.Text : 様子(10) = 様子10TB.Text : 様子(11) = 様子11TB.Text : 様子(12) = 様子12TB.Text
    様子(13) = 様子13TB.Text

    ' 観点 and 様子 were just refreshed from the boxes, so the file gets what is on screen.
    For I = 1 To 37
        streamWriter.WriteLine(観点(I))
    Next
    For I = 1 To 13
        streamWriter.WriteLine(様子(I))
    Next
    For I = 1 To 10
        streamWriter.WriteLine("*")
    Next

    streamWriter.WriteLine(NINZUU)
    ' Only students 1 to NINZUU are written, each as 700 field lines plus an ESC line.
    For K = 1 To NINZUU
        X(K, 1) = K.ToString
        For I = 1 To 700
            If X(K, I) <> "" Then
                ' Each field goes on its own line wrapped in quotes. FILEOPEN ends a field only on
                ' a quote followed by CR, so quotes are replaced in the file; X and XH keep them.
                streamWriter.WriteLine(Chr(34) & X(K, I).Replace(CHR34, CHR344).TrimEnd() & Chr(34))
            Else
                ' An empty field is still written as two quotes, so the fields keep their
                ' positions when read back.
                streamWriter.WriteLine(Chr(34) & X(K, I) & Chr(34))
            End If
        Next
        ' ESC (27) on its own line closes the student; FILEOPEN skips the CR and LF after it.
        streamWriter.WriteLine(Chr(27))
    Next
300:
    'ファイルを閉じる
    streamWriter.Close()
    streamWriter.Dispose()
    On Error GoTo 0

    ' XH becomes a copy of X, the baseline that 保存済みかどうか確認 compares against.
    For K = 1 To 1000
        For J = 1 To 700
            XH(K, J) = X(K, J)
        Next
    Next
    ' This comes down to H画面SW = 1 with 画面SW not 1; the title and 保存済みSW are then left as they
    ' were.
    If H画面SW > 0 And H画面SW <> 画面SW And H画面SW = 1 Then Exit Sub
    If 画面SW = 1 Then Me.Text = "通知表 － " & FileName1 Else Me.Text = "通知表 － " & FileName2
    保存済みSW = 0
    Exit Sub
900:
    ' After a failure XH is not updated, so 保存済みかどうか確認 still finds the edits.
    MsgBox(Err.Description, vbExclamation)
    ' GoTo -1 clears the handled error so that Resume Next takes over. Dispose then raises
    ' nothing, even when the writer was never created.
    On Error GoTo -1
    On Error Resume Next
    streamWriter.Dispose()
End Sub

    ''' <summary>
    ''' Writes the settings file that Load reads, line for line (56 lines). The file names of the last
    ''' session stay until another file is opened or saved.
    ''' </summary>
    Private Sub 情報保管()
        ' Errors are passed over without a message.
        On Error Resume Next
        If Me.WindowState = FormWindowState.Maximized Then MAXMIN = 1 Else MAXMIN = 0
        ' The order of this array fixes RBTSW(1) to RBTSW(15) and their lines in the file.
        ' RBTSW(16) to RBTSW(20) are written as they stand.
        Dim CHB() As CheckBox = {表紙外枠CHB, 通知表CHB, 修了証CHB, 印刷外枠CHB, 印刷１学期CHB, 印刷２学期CHB, 印刷３学期CHB, 生徒会前CHB, 生徒会後CHB, 教科CHB, 選択CHB, 出欠備考CHB, 部活動CHB, その他CHB, 印刷氏名CHB}
        For I = 1 To 15
            If CHB(I - 1).Checked Then RBTSW(I) = "1" Else RBTSW(I) = "0"
        Next
        Dim sw As System.IO.StreamWriter = Nothing
        sw = New System.IO.StreamWriter(WINFOR & ":\S4930\fileTyuTuutiGunma.txt", False, System.Text.Encoding.Default)
        If FileName1 <> "" Then sw.WriteLine(FileName1) Else sw.WriteLine(FileName3)
        If FileName2 <> "" Then sw.WriteLine(FileName2) Else sw.WriteLine(FileName4)
        For Each L In New String() {印鑑校長TB.Text, 印鑑校長サイズTB.Text, 印鑑校長左右TB.Text, 印鑑校長上下TB.Text, IMGNAME2, IMGBIG2, "", "",
                                    校章TB.Text, 校章サイズTB.Text, 校章左右TB.Text, 校章上下TB.Text, 印鑑担TB.Text, 印鑑担サイズTB.Text, 印鑑担左右TB.Text, 印鑑担上下TB.Text,
                                    IMGNAME5, IMGBIG5, "", "", IMGNAME6, IMGBIG6, "", ""}
            sw.WriteLine(L)
        Next
        For I = 1 To 20
            sw.WriteLine(RBTSW(I))
        Next
        For Each L In New String() {上下TB.Text, 左右TB.Text, 上下TB2.Text, 左右TB2.Text, 上下TB3.Text, 左右TB3.Text, MAXMIN, mecolor, 横切寸法, 縦切寸法}
            sw.WriteLine(L)
        Next
        sw.Close()
        sw.Dispose()
    End Sub

    Private Sub 保存済みかどうか確認()
        ' The screen is stored first so edits not yet in X are compared too. Field 1 is left out
        ' because MYSAVE renumbers it.
        If 画面SW >= 2 And 画面SW <= 4 Then Call DATASAVE(0)
        If 画面SW >= 5 And 画面SW <= 11 Then Call 個人学籍SAVE(0)
        For K = 1 To 1000
            For J = 1 To 700
                ' Exit For leaves only the J loop. The remaining rows are still scanned, but
                ' 保存済みSW stays 1 once set. The routine never sets it back to 0; MYSAVE and a completed FILEOPEN do that.
                If XH(K, J) <> X(K, J) And J <> 1 Then
                    保存済みSW = 1 : Exit For
                End If
            Next
        Next
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitTSMI.Click, BackTSB.Click
        Me.Close()
    End Sub

    Private Sub MAINFORM_FORMCLOSING(ByVal SENDER As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Settings are written before any question, even when closing is then cancelled.
        Call 情報保管()
        Call 保存済みかどうか確認()
        Dim dr, dr2 As DialogResult
        ' With no edits, OK hides the form and shows Menuu, and Cancel keeps the form open.
        If 保存済みSW = 0 Then
            dr = MessageBox.Show("メニューに戻りますか?", "確認",
                                     MessageBoxButtons.OKCancel,
                                     MessageBoxIcon.Question)
            If dr = DialogResult.Cancel Then
                e.Cancel = True
            End If
            If dr = DialogResult.OK Then
                Me.Hide()
                Menuu.Show()
            End If
        End If

        ' With edits, Cancel keeps the form open, No leaves without saving, and Yes saves through
        ' ENDSUB.
        If 保存済みSW = 1 Then
            dr2 = MessageBox.Show("保存して終了しますか?", "確認",
                                      MessageBoxButtons.YesNoCancel,
                                      MessageBoxIcon.Question)
            If dr2 = DialogResult.Cancel Then
                e.Cancel = True
            End If
            If dr2 = DialogResult.No Then
                Me.Hide()
                Menuu.Show()
            End If
            If dr2 = DialogResult.Yes Then
                Call ENDSUB()
                ' An empty FileName means the save dialog was cancelled, so the form stays open.
                If FileName = "" Then e.Cancel = True
            End If

        End If

    End Sub
    ''' <summary>
    ''' The grid is stored, then 画面SW is set to 2 so MYSAVE or MYSAVE0 use FileName2 and the .tuu
    ''' filter. After a save the form hides and Menuu shows.
    ''' </summary>
    Private Sub ENDSUB()
        If 画面SW >= 5 And 画面SW <= 11 Then Call 個人学籍SAVE(0)

        MsgBox(FileName2)
        画面SW = 2
        FileName = FileName2

        If FileName <> "" Then MYSAVE() Else MYSAVE0()
        If FileName = "" Then Exit Sub
        Me.Hide()
        Menuu.Show()
    End Sub

    '●印刷
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviewB.Click, PreviewTSMI.Click

        ' Every screen but 学習状況 (3) prints landscape on A3; screen 3 prints portrait on A4. The
        ' last matching paper size the printer lists is preselected.
        DBPrintDocument.DefaultPageSettings.Landscape = True
        If 画面SW = 3 Then DBPrintDocument.DefaultPageSettings.Landscape = False
        '用紙がA3存在の確認
        Dim ps_name As String
        Dim ps As System.Drawing.Printing.PaperSize
        Dim what_paper_kind As Printing.PaperKind = System.Drawing.Printing.PaperKind.A3
        If 画面SW = 3 Then what_paper_kind = Printing.PaperKind.A4
        Dim found_a3 As Boolean = False
        ' 利用可能な用紙サイズをループする
        For Each ps In DBPrintDocument.PrinterSettings.PaperSizes
            ' 見つかったら選択する
            If ps.Kind = what_paper_kind Then
                DBPrintDocument.DefaultPageSettings.PaperSize = ps
                found_a3 = True
            End If
        Next
        '用紙の指定指示
        Dim result As DialogResult
L1:
        ' The dialog repeats until the paper name's first two characters are A4 for screen 3, or
        ' A3 otherwise. A name of custom counts as A3, and Cancel leaves without a preview.
        result = PageSetupDialog1.ShowDialog()
        If result = DialogResult.Cancel Then Exit Sub
        ps_name = DBPrintPreviewDialog.Document.DefaultPageSettings.PaperSize.PaperName
        If ps_name = "custom" Then
            DBPrintPreviewDialog.Document.DefaultPageSettings.PaperSize.PaperName = "A3"
            ps_name = "A3"
        End If
        If Mid(ps_name, 1, 2) <> "A4" And 画面SW = 3 Then
            MessageBox.Show("A4サイズに指定し直してください", " ", MessageBoxButtons.OK)
            GoTo L1

        ElseIf Mid(ps_name, 1, 2) <> "A3" And 画面SW <> 3 Then
            MessageBox.Show("A3サイズに指定し直してください", " ", MessageBoxButtons.OK)
            GoTo L1
        End If

        '印刷プレビューダイアログの設定。
        DBPrintPreviewDialog.Document = DBPrintDocument
        DBPrintPreviewDialog.StartPosition = FormStartPosition.CenterScreen
        DBPrintPreviewDialog.Width = 800     '幅
        DBPrintPreviewDialog.Height = 700    '高さ

        '印刷情報設定
        Call 印刷位置LOAD(1)

        '印刷フォーム用初期値設定
        COUNTNIN = 0 : PAGE = 1 : クラスNO = "" : SUPERSW = 1 : SUPERSW2 = 0 : POIP = 0

        ' The print counters were reset just before this, so each preview starts from COUNTNIN 0
        ' and PAGE 1.
        DBPrintPreviewDialog.ShowDialog()
    End Sub
    ''' <summary>
    ''' Stores the shown student and names the document after the screen; screens 5 and 11 get no
    ''' name here. With omourasw = 1, paper, orientation and margins in PageSetupDialog1 and
    ''' selection in PrintDialog1 are enabled.
    ''' </summary>
    Private Sub 印刷位置LOAD(ByVal omourasw)
        '印刷情報設定
        Call DATASAVE(0)

        If 画面SW = 2 Then DBPrintDocument.DocumentName = "通知表表紙"
        If 画面SW = 3 Then DBPrintDocument.DocumentName = "通知表"
        If 画面SW = 4 Then DBPrintDocument.DocumentName = "通知表"
        If 画面SW = 6 Then DBPrintDocument.DocumentName = "１学期成績一覧表"
        If 画面SW = 7 Then DBPrintDocument.DocumentName = "２学期成績一覧表"
        If 画面SW = 8 Then DBPrintDocument.DocumentName = "３学期成績一覧表"
        If 画面SW = 9 Then DBPrintDocument.DocumentName = "学年成績一覧表"
        If 画面SW = 10 Then DBPrintDocument.DocumentName = "選択教科成績一覧表"

        If omourasw = 1 Then
            PageSetupDialog1.AllowPaper = True                        '用紙の指定を使用出来る。
            PageSetupDialog1.AllowOrientation = True                  '印刷の向きの指定を使用出来る。
            PageSetupDialog1.AllowMargins = True                      '余白の指定を使用出来る。
        End If
        If omourasw = 1 Then PrintDialog1.AllowSelection = True           '選択された部分の指定を利用可能にする。

        ' Same orientation rule as the preview: portrait only for screen 3.
        DBPrintDocument.DefaultPageSettings.Landscape = True
        If 画面SW = 3 Then DBPrintDocument.DefaultPageSettings.Landscape = False
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintB.Click, PrintTSMI.Click
        Call PRIN1()
    End Sub

End Class
