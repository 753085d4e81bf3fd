' Imports rows from up to 15 selected files into the array X, matching each X row to file records
' by a name with spaces stripped out. The click handler makes two passes over FILEN. The first
' pass reads ".tyu" files and takes each file's grade from the matching TB1–TB15 box. The second
' pass reads ".tuu" files and takes the grade and one more value from the file's own header. Each
' pass parses quoted, one-field-per-line records into XX, appending files one after another
' through the running offset ZENNIN, then copies matched fields into grade-dependent columns of X;
' the .tuu writes come later and replace earlier values in cells both passes set.
Imports System.IO

Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole import in one go. Two Yes/No prompts decide whether the slots in columns
    ''' 182–229 and column 230 are emptied, at most once per row, before new data is added to them.
    ''' </summary>
    Private Sub 取込開始BT_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles 取込開始BT.Click
        ' KAMOK holds seven four-entry groups at 0, 4, …, 24 (heading then three captions) and two
        ' five-entry groups at 28 and 33 (heading then four captions). The slot code below indexes
        ' it as (J - 1) * 4 for J = 1–7 and 28 + (J - 8) * 5 for J = 8–9, so J = 9 lands on 33.
        Dim KAMOK(37) As String
        KAMOK(0) = "国語"
        KAMOK(1) = "課題やテーマをもって積極的に取り組めた"
        KAMOK(2) = "他者によく伝わるような表現の力が身についた"
        KAMOK(3) = "課題やテーマに応じた表現の工夫ができた"


        KAMOK(4) = "社会"
        KAMOK(5) = "学習に積極的に取り組めた"
        KAMOK(6) = "資料のまとめ方が身についた"
        KAMOK(7) = "考えをまとめ表現する力が身についた"


        KAMOK(8) = "数学"
        KAMOK(9) = "学習に意欲的に取り組めた"
        KAMOK(10) = "課題やテーマをもってそれを追求できた"
        KAMOK(11) = "数学科の学び方を生活の中で利用する能力が身についた"


        KAMOK(12) = "理科"
        KAMOK(13) = "課題の探究に主体的に取り組めた"
        KAMOK(14) = "科学的に調べることができた"
        KAMOK(15) = "観察、実験の技能が高まった"


        KAMOK(16) = "音楽"
        KAMOK(17) = "学習に積極的に取り組めた"
        KAMOK(18) = "音楽の楽しさを感じ取り創造的に表現できた"
        KAMOK(19) = "課題を持って学習に取り組めた"

        KAMOK(20) = "美術"
        KAMOK(21) = "学習への関心・意欲・態度"
        KAMOK(22) = "表現、鑑賞の能力"
        KAMOK(23) = "課題解決の技能"

        KAMOK(24) = "保健体育"
        KAMOK(25) = "運動や健康安全への関心・意欲・態度"
        KAMOK(26) = "運動の技能"
        KAMOK(27) = "課題学習能力"

        KAMOK(28) = "技術･家庭"
        KAMOK(29) = "創意工夫する能力"
        KAMOK(30) = "学習に積極的に取り組めた"
        KAMOK(31) = "実生活により生かす学び方ができたか"
        KAMOK(32) = "課題を持って学習に取り組めたか"

        KAMOK(33) = "外国語"
        KAMOK(34) = "意欲的に学習に取り組んだ"
        KAMOK(35) = "英語の学習の仕方を身につけた"
        KAMOK(36) = "身近で簡単なことを英語でいえる"
        KAMOK(37) = "日常英会話の基本的表現が使える"

        ' 初期 and SK初期 become 1 only on a Yes answer. They gate the one-time clearing of columns
        ' 182–229 and of column 230.
        Dim 初期, SK初期 As Object
        初期 = 0
        If MsgBox("選択教科は初期化(ﾘｾｯﾄ)していいですか", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
            初期 = 1
        End If
        SK初期 = 0
        If MsgBox("総合的な学習の時間の記録は初期化(ﾘｾｯﾄ)していいですか", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
            SK初期 = 1
        End If


        Dim AA As Integer

        AA = 0

        ' Per-row flags indexed by KK (1–1000). Each X row is cleared at most once per run even
        ' when several records match it, so later matches append to what earlier matches wrote.
        Dim CLR_SW(1000), SKSW(1000) As Integer

        ' NINZU, XX rows 1–3000 (columns 1–550), ZENNIN and COUNTNIN are reset so the first pass
        ' starts from an empty buffer; column 0 of XX is set per kept record later.
        For I = 1 To 16
            NINZU(I) = 0
        Next

        For I = 1 To 3000
            For J = 1 To 550
                XX(I, J) = ""
            Next
        Next

        ZENNIN = 0
        COUNTNIN = 0
        Dim objSR As StreamReader = Nothing
        Dim SS, A As String
        Dim B, C, D, DATANO, TAIOU As Integer
        'tyu

        For K = 1 To 15
            ' A skipped file jumps to 31, past the ZENNIN update, so it adds no rows.
            NINZUU = 0

            If FILEN(K) = "" Then GoTo 31

            ' Only ".tyu" files are read in this pass; ".tuu" files are left for the second pass.
            If System.IO.Path.GetExtension(FILEN(K)) <> ".tyu" Then GoTo 31
            ' The grade for file K comes from text box TBK, pairing boxes 1–15 with
            ' FILEN(1)–FILEN(15).
            If K = 1 Then
                学年K = TB1.Text
            End If
            If K = 2 Then
                学年K = TB2.Text
            End If
            If K = 3 Then
                学年K = TB3.Text
            End If
            If K = 4 Then
                学年K = TB4.Text
            End If
            If K = 5 Then
                学年K = TB5.Text
            End If
            If K = 6 Then
                学年K = TB6.Text
            End If
            If K = 7 Then
                学年K = TB7.Text
            End If
            If K = 8 Then
                学年K = TB8.Text
            End If
            If K = 9 Then
                学年K = TB9.Text
            End If
            If K = 10 Then
                学年K = TB10.Text
            End If
            If K = 11 Then
                学年K = TB11.Text
            End If
            If K = 12 Then
                学年K = TB12.Text
            End If
            If K = 13 Then
                学年K = TB13.Text
            End If
            If K = 14 Then
                学年K = TB14.Text
            End If
            If K = 15 Then
                学年K = TB15.Text
            End If
            ' Only 1, 2 or 3, half- or full-width, is accepted. Any other value ends the whole
            ' handler at that file, before the matching and the clean-up at the end run.
            If 学年K <> "1" And 学年K <> "2" And 学年K <> "3" And 学年K <> "１" And 学年K <> "２" And 学年K <> "３" Then
                MsgBox("成績の学年が入力されてないので中止します")
                Exit Sub
            End If

            ' From here to On Error GoTo 0, a run-time error in any statement is passed over and
            ' execution continues with the next statement, so a failed read or conversion does not
            ' stop the file loop.
            On Error Resume Next
            objSR = New StreamReader(FILEN(K), System.Text.Encoding.Default)
            SS = objSR.ReadLine()
            ' The first line must be exactly 個人データ; otherwise the file is reported and skipped
            ' without touching XX.
            If SS <> "個人データ" Then
                MsgBox(FILEN(K) & vbCrLf & "このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
                objSR.Close()
                GoTo 31
            End If

            ' Twenty header lines are skipped, so the record count is the file's 22nd line; the
            ' .tuu pass uses the same layout but keeps its 4th and 5th lines.
            SS = objSR.ReadLine()
            SS = objSR.ReadLine()
            SS = objSR.ReadLine()
            SS = objSR.ReadLine()
            For I = 1 To 16
                SS = objSR.ReadLine()
            Next
            ' The count line is converted to NINZUU. It caps how many records are read, because
            ' the separator handling below stops after record NINZUU.
            NINZUU = objSR.ReadLine()
21:
            DATANO = 1
            I = 0
22:
            I = I + 1
            ' One character decides the next step: end of stream ends the file, code 27 separates
            ' records, a double quote (code 34) opens a field, and any other character ends
            ' reading of this file.
            B = objSR.Read
            If B = -1 Then
                GoTo 24
            ElseIf B = 27 Then
                If DATANO < NINZUU Then
                    C = objSR.Read()
                    D = objSR.Read()
                    DATANO = DATANO + 1
                    I = 0
                    GoTo 22
                Else
                    GoTo 24
                End If
            Else
                A = ""
                If B = 34 Then
23:
                    ' Characters are collected until a double quote is directly followed by a
                    ' carriage return (&HD). A quote followed by anything else is kept as text, so
                    ' each field is one quoted line. Example: the line "abc" plus a carriage
                    ' return yields A = abc.
                    C = objSR.Read()
                    If C = -1 Then GoTo 24
                    If C <> 34 Then
                        A = A & ChrW(C)
                        GoTo 23
                    ElseIf C = 34 Then
                        D = objSR.Read()
                        If D <> &HD Then
                            A = A & ChrW(C)
                            GoTo 23
                        End If
                    Else
                        GoTo 24
                    End If
                    XX(DATANO + ZENNIN, I) = A
                    D = objSR.Read()
                Else
                    GoTo 24
                End If
                GoTo 22
            End If
24:
            ' Every exit from the parse loop arrives here, including end of stream and an
            ' unexpected leading character.
            objSR.Close()
            objSR.Dispose()
            On Error GoTo 0
25:
            ' Trailing records with an empty column 2 are dropped from the count. Example: a count
            ' of 40 where records 39 and 40 have no column 2 leaves NINZUU = 38; those two rows
            ' are then overwritten by the next file's records.
            If NINZUU > 0 AndAlso XX(ZENNIN + NINZUU, 2) = "" Then
                NINZUU = NINZUU - 1
                GoTo 25
            End If

            NINZU(K) = NINZUU
            For I = 1 To NINZUU
                ' Each kept record gets the file's grade text in column 0, which the matching loop
                ' turns into AA.
                XX(ZENNIN + I, 0) = 学年K
            Next
30:
            ' ZENNIN grows by the kept count only, so records from all .tyu files occupy XX rows 1
            ' to ZENNIN without gaps.
            ZENNIN = ZENNIN + NINZUU
31:
        Next

        Dim XXX1, XXX2 As String
        ' For each X row with a non-empty column 3, every parsed record is scanned. One row can
        ' match several records, for example one per grade file, and the matches are applied in
        ' file order.
        For KK = 1 To 1000
            If X(KK, 3) = "" Then GoTo 50
            XXX1 = X(KK, 3).Replace("　", "")
            XXX1 = XXX1.Replace(" ", "")
            For K = 1 To ZENNIN
                If XX(K, 2) = "" Then GoTo 40
                XXX2 = XX(K, 2).Replace("　", "")
                XXX2 = XXX2.Replace(" ", "")
                If XXX1 <> XXX2 Then
                    GoTo 40
                End If
                If XX(K, 0) = "" Then GoTo 40
                ' AA is the grade found in column 0. The digits are tested in the order 1, 2, 3,
                ' so text containing both 1 and 3 yields 1; text with none of them skips the
                ' record.
                If XX(K, 0).Contains("1") Or _
                    XX(K, 0).Contains("１") Then
                    AA = 1
                ElseIf XX(K, 0).Contains("2") Or _
                    XX(K, 0).Contains("２") Then
                    AA = 2
                ElseIf XX(K, 0).Contains("3") Or _
                    XX(K, 0).Contains("３") Then
                    AA = 3
                Else
                    GoTo 40
                End If
35:
                ' These copies replace an X cell only when the source field is non-empty, so a
                ' blank field in a later match keeps an earlier value.
                If XX(K, 3) <> "" Then
                    X(KK, 4) = XX(K, 3) '名前
                End If
                If XX(K, 10) <> "" Then
                    X(KK, 5) = XX(K, 10) '部活動
                End If
                If XX(K, 11) <> "" Then
                    X(KK, 6) = XX(K, 11) '委員会
                End If
                If XX(K, 12) <> "" Then
                    X(KK, 7) = XX(K, 12) '指導者
                End If
                If XX(K, 13) <> "" Then
                    X(KK, 8) = XX(K, 13) '主張
                End If
                If XX(K, 14) <> "" Then
                    X(KK, 9) = XX(K, 14) '課題
                End If
                If XX(K, 15) <> "" Then
                    X(KK, 35) = XX(K, 15) '外国語で身近で簡単なことがいえる程度
                End If
                If XX(K, 16) & XX(K, 17) <> "" Then
                    X(KK, 36) = XX(K, 16) & XX(K, 17) '日常英会話程度
                End If

                If XX(K, 52) <> "" Then
                    X(KK, 17) = XX(K, 52) '生活の様子
                End If
                If XX(K, 53) <> "" Then
                    X(KK, 18) = XX(K, 53) '特技
                End If
                If XX(K, 54) <> "" Then
                    X(KK, 19) = XX(K, 54) '健康・健勝
                End If
                If XX(K, 55) <> "" Then
                    X(KK, 20) = XX(K, 55) '学力の向上
                End If
                ' Columns 39 and 40 are filled here only for grade 3 records; the .tuu pass writes
                ' the same two columns for grade 3 matches afterwards.
                If AA = 3 And XX(K, 74) <> "" Then
                    X(KK, 40) = XX(K, 74) '作曲回数
                End If
                If AA = 3 And XX(K, 75) <> "" Then
                    X(KK, 39) = XX(K, 75) '読書冊数
                End If

                ' Each grade has its own target column and its own six-column source group.
                ' Example: AA = 2 copies XX column 476 into X column 23 and XX column 478 into X
                ' column 26.
                X(KK, 21 + AA) = XX(K, 470 + (AA - 1) * 6) '段階評価
                X(KK, 24 + AA) = XX(K, 472 + (AA - 1) * 6) '段階評価
                For I = 0 To 9
                    X(KK, 243 + (AA - 1) + I * 3) = XX(K, 419 + (AA - 1) * 10 + I) '校外校内
                Next

                ' Column 230 is emptied only on a row's first match and only if the user chose
                ' reset; every match then appends two fields, each followed by a full-width space.
                If SK初期 = 1 And SKSW(KK) = 0 Then
                    X(KK, 230) = "" 'クリア
                    SKSW(KK) = 1
                End If
                X(KK, 230) = X(KK, 230) & XX(K, 401 + (AA - 1) * 3) & "　" & XX(K, 403 + (AA - 1) * 3) & "　" '副部科目
                ' Each grade owns a 46-column X block starting at 44, 90 or 136, read from a .tyu
                ' source block starting at 101, 201 or 301. After the base field, seven cells take
                ' fields spaced five apart in the order 0, 1, 2, 7, 3, 4, 5, 6. Example: for AA =
                ' 1, XX column 142 (I = 7) goes to X column 48 and XX column 122 (I = 3) to X
                ' column 49.
                If AA = 1 Or AA = 2 Or AA = 3 Then
                    X(KK, 44 + (AA - 1) * 46) = XX(K, 101 + (AA - 1) * 100)    '教科の５段階評定
                    For I = 0 To 2
                        X(KK, 45 + (AA - 1) * 46 + I) = XX(K, 107 + (AA - 1) * 100 + 5 * I)
                    Next
                    I = 7
                    X(KK, 48 + (AA - 1) * 46) = XX(K, 107 + (AA - 1) * 100 + 5 * I)
                    For I = 3 To 6
                        X(KK, 46 + (AA - 1) * 46 + I) = XX(K, 107 + (AA - 1) * 100 + 5 * I)
                    Next
                End If
                ' The rest of the block follows the same reordering. Cells 53–57 come from fields
                ' 102–106. Then four cells per group come from groups 0, 1, 2 (58–69), group 7
                ' (70–73) and groups 3–6 (74–89), each group starting at 108 + J * 5. These
                ' offsets are for AA = 1; add 46 to X and 100 to XX per grade.
                If AA = 1 Or AA = 2 Or AA = 3 Then
                    For I = 0 To 4
                        X(KK, 53 + I + (AA - 1) * 46) = XX(K, 102 + (AA - 1) * 100 + I)    '教科の絶対評価
                    Next
                    For J = 0 To 2
                        For I = 0 To 3
                            X(KK, 58 + J * 4 + I + (AA - 1) * 46) = XX(K, 108 + (AA - 1) * 100 + J * 5 + I)
                        Next
                    Next
                    J = 7
                    For I = 0 To 3
                        X(KK, 70 + I + (AA - 1) * 46) = XX(K, 108 + (AA - 1) * 100 + J * 5 + I)
                    Next
                    For J = 3 To 6
                        For I = 0 To 3
                            X(KK, 74 + (J - 3) * 4 + I + (AA - 1) * 46) = XX(K, 108 + (AA - 1) * 100 + J * 5 + I)
                        Next
                    Next
                End If
                ' Columns 182–229 are cleared at most once per row and only after a reset answer.
                ' Without reset, new entries go into whichever slots are still empty.
                If 初期 = 1 And CLR_SW(KK) = 0 Then 'クリア
                    For I = 182 To 229
                        X(KK, I) = ""
                    Next
                    CLR_SW(KK) = 1
                End If

                ' J selects a subject. For 1–7, four-column source groups start at 147 + (J - 1) *
                ' 4 and use KAMOK at (J - 1) * 4; for 8 and 9, five-column groups start at 175 and
                ' 180 and use KAMOK at 28 and 33. A subject is added only when its first source
                ' field is non-empty.
                For J = 1 To 9
                    If (J <= 7 And XX(K, 147 + (J - 1) * 4 + (AA - 1) * 100) <> "") Or (J = 8 And XX(K, 175 + (AA - 1) * 100) <> "") Or (J = 9 And XX(K, 180 + (AA - 1) * 100) <> "") Then
                        ' The 12 slots are four columns each, holding heading, grade, caption list
                        ' and value at 182 + (I - 1) * 4 onward. The first slot whose heading is
                        ' blank after Trim is filled and the search stops; when all 12 are taken,
                        ' the subject is not recorded.
                        For I = 1 To 12
                            If X(KK, 182 + (I - 1) * 4).Trim = "" Then
                                If J <= 7 Then
                                    X(KK, 182 + (I - 1) * 4) = KAMOK(0 + (J - 1) * 4)
                                    X(KK, 183 + (I - 1) * 4) = AA.ToString
                                    X(KK, 185 + (I - 1) * 4) = XX(K, 147 + (J - 1) * 4 + (AA - 1) * 100)
                                    ' The caption list is rebuilt from the check fields. Each
                                    ' non-empty one adds its KAMOK caption with a full-width space
                                    ' after it, except the last caption, which adds no space.
                                    X(KK, 184 + (I - 1) * 4) = ""
                                    If XX(K, 148 + (J - 1) * 4 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(1 + (J - 1) * 4) & "　"
                                    End If
                                    If XX(K, 149 + (J - 1) * 4 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(2 + (J - 1) * 4) & "　"
                                    End If
                                    If XX(K, 150 + (J - 1) * 4 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(3 + (J - 1) * 4)
                                    End If
                                    Exit For
                                ElseIf J >= 8 Then
                                    ' Example for AA = 1: J = 9 uses KAMOK(33) as heading, XX
                                    ' column 180 as value, and columns 181–184 to pick captions
                                    ' KAMOK(34)–KAMOK(37).
                                    X(KK, 182 + (I - 1) * 4) = KAMOK(28 + (J - 8) * 5)
                                    X(KK, 183 + (I - 1) * 4) = AA.ToString
                                    X(KK, 185 + (I - 1) * 4) = XX(K, 175 + (J - 8) * 5 + (AA - 1) * 100)
                                    X(KK, 184 + (I - 1) * 4) = ""
                                    If XX(K, 176 + (J - 8) * 5 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(29 + (J - 8) * 5) & "　"
                                    End If
                                    If XX(K, 177 + (J - 8) * 5 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(30 + (J - 8) * 5) & "　"
                                    End If
                                    If XX(K, 178 + (J - 8) * 5 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(31 + (J - 8) * 5) & "　"
                                    End If
                                    If XX(K, 179 + (J - 8) * 5 + (AA - 1) * 100) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(32 + (J - 8) * 5)
                                    End If
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                Next
36:
                ' COUNTNIN counts matched records, not distinct X rows, and keeps running into the
                ' second pass.
                COUNTNIN = COUNTNIN + 1
                TB該当者.Text = COUNTNIN.ToString
40:
            Next
50:
        Next

        ' The scratch state is reset again so .tuu records start at row 1; COUNTNIN is not reset
        ' here.
        For I = 1 To 16
            NINZU(I) = 0        'クリア1234学年別人数
        Next
        For I = 1 To 3000
            For J = 1 To 550
                XX(I, J) = ""
            Next
        Next
        ZENNIN = 0
        Dim objSR2 As StreamReader = Nothing
        For K = 1 To 15
            NINZUU = 0
            If FILEN(K) = "" Then GoTo 310
            ' Second pass: only ".tuu" files. Their grade comes from the header rather than the TB
            ' boxes, and a header value without 1–3 leaves those records unmatched.
            If System.IO.Path.GetExtension(FILEN(K)) <> ".tuu" Then GoTo 310
            On Error Resume Next
            objSR2 = New StreamReader(FILEN(K), System.Text.Encoding.Default)
            SS = objSR2.ReadLine()
            If SS <> "個人データ" Then
                MsgBox(FILEN(K) & vbCrLf & "このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
                objSR2.Close()
                GoTo 310
            End If
            SS = objSR2.ReadLine()
            SS = objSR2.ReadLine()
            学年K = objSR2.ReadLine()
            校長K = objSR2.ReadLine()
            For I = 1 To 16
                SS = objSR2.ReadLine()
            Next
            NINZUU = objSR2.ReadLine()
210:
            ' Record and field parsing mirrors the first pass, with TAIOU as the record number.
            TAIOU = 1
            I = 0
220:
            I = I + 1
            B = objSR2.Read
            If B = -1 Then
                GoTo 240
            ElseIf B = 27 Then
                If TAIOU < NINZUU Then
                    C = objSR2.Read()
                    D = objSR2.Read()
                    TAIOU = TAIOU + 1
                    I = 0
                    GoTo 220
                Else
                    GoTo 240
                End If
            Else
                A = ""
                If B = 34 Then
230:
                    C = objSR2.Read()
                    If C = -1 Then GoTo 240
                    If C <> 34 Then
                        A = A & ChrW(C)
                        GoTo 230
                    ElseIf C = 34 Then
                        D = objSR2.Read()
                        If D <> &HD Then
                            A = A & ChrW(C)
                            GoTo 230
                        End If
                    Else
                        GoTo 240
                    End If
                    XX(TAIOU + ZENNIN, I) = A
                    D = objSR2.Read()
                Else
                    GoTo 240
                End If
                GoTo 220
            End If
240:
            objSR2.Close()
            objSR2.Dispose()
            On Error GoTo 0
250:
            ' Trailing records are trimmed on column 4, the same column this pass uses for name
            ' matching.
            If NINZUU > 0 AndAlso XX(ZENNIN + NINZUU, 4) = "" Then
                NINZUU = NINZUU - 1
                GoTo 250
            End If
            NINZU(K) = NINZUU
            For I = 1 To NINZUU
                ' Column 0 gets the file's header grade and column 66 the fifth header line for
                ' each kept record, so column 66 is the same across one file's records.
                XX(ZENNIN + I, 0) = 学年K   '生徒用カードの前年の学年の部分処理用
                XX(ZENNIN + I, 66) = 校長K
            Next
300:
            ZENNIN = ZENNIN + NINZUU
310:
        Next
        For KK = 1 To 1000
            If X(KK, 3) = "" Then GoTo 500
            XXX1 = X(KK, 3).Replace("　", "")
            XXX1 = XXX1.Replace(" ", "")

            For K = 1 To ZENNIN
                ' Names are matched on XX column 4 instead of column 2, with the same space
                ' stripping.
                If XX(K, 4) = "" Then GoTo 400
                XXX2 = XX(K, 4).Replace("　", "")
                XXX2 = XXX2.Replace(" ", "")
                If XXX1 <> XXX2 Then
                    GoTo 400
                End If
                If XX(K, 0) = "" Then GoTo 400
                If XX(K, 0).Contains("1") Or _
                    XX(K, 0).Contains("１") Then
                    AA = 1
                ElseIf XX(K, 0).Contains("2") Or _
                    XX(K, 0).Contains("２") Then
                    AA = 2
                ElseIf XX(K, 0).Contains("3") Or _
                    XX(K, 0).Contains("３") Then
                    AA = 3
                Else
                    GoTo 400
                End If
100:
                ' For grade 3 matches, columns 40 and 39 take XX columns 66 and 67, replacing
                ' anything the .tyu pass put there for the same row.
                If AA = 3 Then
                    X(KK, 40) = XX(K, 66) '校長氏名
                End If
                If AA = 3 Then
                    X(KK, 39) = XX(K, 67) '記載責任者氏名
                End If

                ' Source columns are fixed in this pass and only the X target moves with AA.
                ' Example: AA = 1 writes columns 22 and 25, AA = 3 writes 24 and 27. These writes
                ' are unconditional, so an empty source blanks an earlier value.
                X(KK, 21 + AA) = XX(K, 482) '段階評価
                X(KK, 24 + AA) = XX(K, 486) '段階評価
                ' Three per-grade cells are filled: 234–236 from XX 535, 231–233 from 536 and 537
                ' joined by a full-width space, and 240–242 from 539. Each is written only when
                ' its source is non-empty.
                If XX(K, 535) <> "" Then
                    X(KK, 233 + AA) = XX(K, 535)
                End If
                If XX(K, 536) <> "" Or XX(K, 537) <> "" Then
                    X(KK, 230 + AA) = XX(K, 536) & "　" & XX(K, 537) '特別活動の記録
                End If
                If XX(K, 539) <> "" Then
                    X(KK, 239 + AA) = XX(K, 539)
                End If
                For I = 0 To 9
                    ' Same interleaved layout as the first pass, read from the ten fixed fields
                    ' 520–529.
                    X(KK, 243 + (AA - 1) + I * 3) = XX(K, 520 + I) '校外校内
                Next

                If SK初期 = 1 And SKSW(KK) = 0 Then
                    X(KK, 230) = "" 'クリア
                    SKSW(KK) = 1
                End If
                ' Appends to column 230 as in the first pass. SKSW is shared between passes, so a
                ' row already cleared in the first pass is not cleared again.
                X(KK, 230) = X(KK, 230) & XX(K, 448) & "　" & XX(K, 449) & "　" '副部科目

                ' The 46-column grade block is filled with the same reordering as before, but from
                ' fixed source columns starting at 401.
                If AA = 1 Or AA = 2 Or AA = 3 Then
                    X(KK, 44 + (AA - 1) * 46) = XX(K, 401) '教科の５段階評定
                    For I = 0 To 2
                        X(KK, 45 + (AA - 1) * 46 + I) = XX(K, 407 + 5 * I)
                    Next
                    I = 7
                    X(KK, 48 + (AA - 1) * 46) = XX(K, 407 + 5 * I)
                    For I = 3 To 6
                        X(KK, 46 + (AA - 1) * 46 + I) = XX(K, 407 + 5 * I)
                    Next
                End If
                If AA = 1 Or AA = 2 Or AA = 3 Then
                    For I = 0 To 4
                        X(KK, 53 + I + (AA - 1) * 46) = XX(K, 402 + I)    '教科の絶対評価
                    Next
                    For J = 0 To 2
                        For I = 0 To 3
                            X(KK, 58 + J * 4 + I + (AA - 1) * 46) = XX(K, 408 + J * 5 + I)
                        Next
                    Next
                    J = 7
                    For I = 0 To 3
                        X(KK, 70 + I + (AA - 1) * 46) = XX(K, 408 + J * 5 + I)
                    Next
                    For J = 3 To 6
                        For I = 0 To 3
                            X(KK, 74 + (J - 3) * 4 + I + (AA - 1) * 46) = XX(K, 408 + J * 5 + I)
                        Next
                    Next
                End If
                If 初期 = 1 And CLR_SW(KK) = 0 Then 'クリア
                    For I = 182 To 229
                        X(KK, I) = ""
                    Next
                    CLR_SW(KK) = 1
                End If

                For J = 1 To 9
                    ' A subject counts as present when either of two source groups 100 columns
                    ' apart has a value (147… and 247…, or 180 and 280 for J = 9). J = 8 passes
                    ' through the J <= 8 clause, whose offsets equal 175 and 275, and is then
                    ' handled by the five-field branch.
                    If (J <= 8 And (XX(K, 147 + (J - 1) * 4) <> "" Or XX(K, 247 + (J - 1) * 4) <> "")) Or (J = 9 And (XX(K, 180) <> "" Or XX(K, 280) <> "")) Then
                        For I = 1 To 12
                            If X(KK, 182 + (I - 1) * 4).Trim = "" Then
                                If J <= 7 Then
                                    X(KK, 182 + (I - 1) * 4) = KAMOK(0 + (J - 1) * 4)
                                    X(KK, 183 + (I - 1) * 4) = AA.ToString
                                    ' Both values are kept, joined by a comma when both are
                                    ' non-empty; otherwise the single value, or an empty string,
                                    ' is stored.
                                    If XX(K, 147 + (J - 1) * 4) <> "" And XX(K, 247 + (J - 1) * 4) <> "" Then
                                        X(KK, 185 + (I - 1) * 4) = XX(K, 147 + (J - 1) * 4) & "," & XX(K, 247 + (J - 1) * 4)
                                    Else
                                        X(KK, 185 + (I - 1) * 4) = XX(K, 147 + (J - 1) * 4) & XX(K, 247 + (J - 1) * 4)
                                    End If
                                    X(KK, 184 + (I - 1) * 4) = ""
                                    ' A caption is added when the check field in either group is
                                    ' non-empty.
                                    If XX(K, 148 + (J - 1) * 4) <> "" Or XX(K, 248 + (J - 1) * 4) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(1 + (J - 1) * 4) & "　"
                                    End If
                                    If XX(K, 149 + (J - 1) * 4) <> "" Or XX(K, 249 + (J - 1) * 4) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(2 + (J - 1) * 4) & "　"
                                    End If
                                    If XX(K, 150 + (J - 1) * 4) <> "" Or XX(K, 250 + (J - 1) * 4) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(3 + (J - 1) * 4)
                                    End If
                                    Exit For
                                ElseIf J >= 8 Then
                                    X(KK, 182 + (I - 1) * 4) = KAMOK(28 + (J - 8) * 5)
                                    X(KK, 183 + (I - 1) * 4) = AA.ToString
                                    If XX(K, 175 + (J - 8) * 5) <> "" And XX(K, 275 + (J - 8) * 5) <> "" Then
                                        X(KK, 185 + (I - 1) * 4) = XX(K, 175 + (J - 8) * 5) & "," & XX(K, 275 + (J - 8) * 5)
                                    Else
                                        X(KK, 185 + (I - 1) * 4) = XX(K, 175 + (J - 8) * 5) & XX(K, 275 + (J - 8) * 5)
                                    End If
                                    X(KK, 184 + (I - 1) * 4) = ""
                                    If XX(K, 176 + (J - 8) * 5) <> "" Or XX(K, 276 + (J - 8) * 5) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(29 + (J - 8) * 5) & "　"
                                    End If
                                    If XX(K, 177 + (J - 8) * 5) <> "" Or XX(K, 277 + (J - 8) * 5) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(30 + (J - 8) * 5) & "　"
                                    End If
                                    If XX(K, 178 + (J - 8) * 5) <> "" Or XX(K, 278 + (J - 8) * 5) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(31 + (J - 8) * 5) & "　"
                                    End If
                                    If XX(K, 179 + (J - 8) * 5) <> "" Or XX(K, 279 + (J - 8) * 5) <> "" Then
                                        X(KK, 184 + (I - 1) * 4) = X(KK, 184 + (I - 1) * 4) & KAMOK(32 + (J - 8) * 5)
                                    End If
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                Next
                ' Adds to the total carried over from the first pass.
                COUNTNIN = COUNTNIN + 1
                TB該当者.Text = COUNTNIN.ToString
400:
            Next
500:
        Next
        取込開始BT.Visible = False
        ' After both passes, the import button is hidden, and the per-run state, the file list
        ' FILEN and the input boxes are cleared, so a new import needs files and grades entered
        ' again.
        MsgBox("取込みは完了しました。")
        For I = 1 To 16
            NINZU(I) = 0            'クリア
        Next
        For I = 1 To 15
            FILEN(I) = ""
        Next
        For I = 1 To 3000
            For J = 1 To 550
                XX(I, J) = ""
            Next
        Next
        ZENNIN = 0
        COUNTNIN = 0
        TB一覧クラス1.Text = ""
        TB一覧クラス2.Text = ""
        TB一覧クラス3.Text = ""
        TB一覧クラス4.Text = ""
        TB一覧クラス5.Text = ""
        TB一覧クラス6.Text = ""
        TB一覧クラス7.Text = ""
        TB一覧クラス8.Text = ""
        TB一覧クラス9.Text = ""
        TB一覧クラス10.Text = ""
        TB一覧クラス11.Text = ""
        TB一覧クラス12.Text = ""
        TB一覧クラス13.Text = ""
        TB一覧クラス14.Text = ""
        TB一覧クラス15.Text = ""

        TBN1.Text = ""
        TBN2.Text = ""
        TBN3.Text = ""
        TBN4.Text = ""
        TBN5.Text = ""
        TBN6.Text = ""
        TBN7.Text = ""
        TBN8.Text = ""
        TBN9.Text = ""
        TBN10.Text = ""
        TBN11.Text = ""
        TBN12.Text = ""
        TBN13.Text = ""
        TBN14.Text = ""
        TBN15.Text = ""

        TB1.Text = ""
        TB2.Text = ""
        TB3.Text = ""
        TB4.Text = ""
        TB5.Text = ""
        TB6.Text = ""
        TB7.Text = ""
        TB8.Text = ""
        TB9.Text = ""
        TB10.Text = ""
        TB11.Text = ""
        TB12.Text = ""
        TB13.Text = ""
        TB14.Text = ""
        TB15.Text = ""
        TB該当者.Text = ""
        TB全人数.Text = ""
        ' Val yields 0 for text that does not start with a number; KN is set before DATALOAD runs.
        KN = Val(NUD1.Text)
        DATALOAD()
        画面SW = 2
        KNB = 0

        Call 基本LOAD()
        ' Switches to the third tab, index 2.
        TabControl1.SelectTab(2)
    End Sub
End Class
