' Lets the user choose up to 15 class data files and then loads all of them into the form's 総合
' grid. The slot buttons store each chosen path in FILEN and show it in the panel. The cancel
' buttons blank both the path and the label, and 取込実行 skips any slot left empty. 取込実行 first blanks
' the data columns of six grids. For each filled slot it then reads the header into the school
' text boxes, parses each student's quoted fields into X and XH, and copies fixed fields into 総合G.
' Each file's students are stacked below the rows of the previous file.
Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BBTT1 to BBTT15 pick the class file of slot n for 取込実行; a file that is not a class file is
    ''' refused and the dialog opens again, as for the 通知表 slots.
    ''' </summary>
    Private Sub BBTT_C(sender As Object, e As EventArgs) Handles BBTT1.Click, BBTT2.Click, BBTT3.Click, BBTT4.Click, BBTT5.Click, BBTT6.Click, BBTT7.Click, BBTT8.Click, BBTT9.Click, BBTT10.Click, BBTT11.Click, BBTT12.Click, BBTT13.Click, BBTT14.Click, BBTT15.Click
        Dim ofd As New OpenFileDialog()
        Dim RDE As String
        ' Button names are BBTT followed by the slot number, so skipping four characters turns
        ' BBTT12 into 12.
        Dim N As Integer = Val(sender.Name.Substring(4))
        ofd.Filter = "クラスデータ ファイル (*.tyu)|*.tyu"
        Do
            ' Cancelling the dialog leaves the slot's earlier path and label unchanged.
            If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' Only the first line is read, using the system default code page, to check what kind
            ' of file was chosen.
            Using sr As New IO.StreamReader(ofd.FileName, System.Text.Encoding.Default)
                RDE = sr.ReadLine
            End Using
            ' Only a file whose first line is exactly 個人データ is accepted; any other file shows the
            ' warning, and the loop reopens the dialog.
            If RDE = "個人データ" Then Exit Do
            MsgBox("このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
        Loop
        学級ﾌｧｲﾙ取込Panel.Controls("TTBB一覧クラス" & N).Text = "  " + ofd.FileName
        FILEN(N) = ofd.FileName
    End Sub

    ''' <summary>
    ''' BBTT取消1 to BBTT取消13 clear their slot as BBTT取消14 and 15 do.
    ''' </summary>
    Private Sub BT取消_C(sender As Object, e As EventArgs) Handles BBTT取消1.Click, BBTT取消2.Click, BBTT取消3.Click, BBTT取消4.Click, BBTT取消5.Click, BBTT取消6.Click, BBTT取消7.Click, BBTT取消8.Click, BBTT取消9.Click, BBTT取消10.Click, BBTT取消11.Click, BBTT取消12.Click, BBTT取消13.Click
        ' BBTT取消 is six characters long, so the rest of the button name is the slot number.
        Dim N As Integer = Val(sender.Name.Substring(6))
        学級ﾌｧｲﾙ取込Panel.Controls("TTBB一覧クラス" & N).Text = ""
        FILEN(N) = ""
    End Sub

    Private Sub BT取消14_C(sender As Object, e As EventArgs) Handles BBTT取消14.Click
        TTBB一覧クラス14.Text = ""
        FILEN(14) = ""
    End Sub

    Private Sub BT取消15_C(sender As Object, e As EventArgs) Handles BBTT取消15.Click
        TTBB一覧クラス15.Text = ""
        FILEN(15) = ""
    End Sub

    ''' <summary>
    ''' The panel is placed at a fixed spot and raised above the other controls so the slots can be
    ''' edited.
    ''' </summary>
    Private Sub 学級ﾌｧｲﾙ取込BT_Click(sender As Object, e As EventArgs) Handles 学級ﾌｧｲﾙ取込BT.Click
        学級ﾌｧｲﾙ取込Panel.Location = New System.Drawing.Point(81, 59)
        学級ﾌｧｲﾙ取込Panel.Visible = True
        学級ﾌｧｲﾙ取込Panel.BringToFront()
    End Sub

    Private Sub 取込実行BT_Click(sender As Object, e As EventArgs) Handles 取込実行BT.Click
        TabControl1.Visible = True
        学級ﾌｧｲﾙ取込Panel.Visible = False
        ' From here on, any runtime error, such as a cell index beyond a grid's size, is passed
        ' over and the next statement runs.
        On Error Resume Next
        ' Each grid is blanked from column 1 onward, keeping column 0, so values from an earlier
        ' import do not remain.
        For J = 1 To 基CC - 1
            For I = 0 To 基RC - 1
                基本G.Item(J, I).Value = ""
            Next I
        Next J
        For J = 1 To 成1CC - 1
            For I = 0 To 成1RC - 1
                成績1G.Item(J, I).Value = ""
            Next I
        Next J
        For J = 1 To 成2CC - 1
            For I = 0 To 成2RC - 1
                成績2G.Item(J, I).Value = ""
            Next I
        Next J
        For J = 1 To 成3CC - 1
            For I = 0 To 成3RC - 1
                成績3G.Item(J, I).Value = ""
            Next I
        Next J
        For J = 1 To 総合学習CC - 1
            For I = 0 To 総合学習RC - 1
                総合学習G.Item(J, I).Value = ""
            Next I
        Next J
        For J = 1 To 総合CC - 1
            For I = 0 To 総合RC - 1
                総合G.Item(J, I).Value = ""
            Next I
        Next J

        Dim REC, GYO As Integer
        Dim MS As String
        Dim SR As IO.StreamReader
        ' REC counts the students placed so far, so each file's rows start just after the previous
        ' file's rows.
        REC = 0

        For KK = 1 To 15
            NINZUU = 0
            If FILEN(KK) = "" Then
            Else
                ' The field arrays are cleared for every file, so fields missing from a shorter
                ' record stay empty instead of keeping another file's values.
                For J = 0 To 550
                    For I = 0 To 1000
                        X(I, J) = ""
                        MODO(J, I) = ""
                        XH(I, J) = ""
                    Next I
                Next J

                SR = New IO.StreamReader(FILEN(KK), System.Text.Encoding.Default)
100:
                ' The first line is the marker checked when the slot was chosen. The next seven
                ' lines overwrite the school boxes, so the last file loaded decides what they
                ' show.
                MS = SR.ReadLine()

                学校名称TB.Text = SR.ReadLine()
                学校住所1TB.Text = SR.ReadLine()
                学校住所2TB.Text = SR.ReadLine()
                学年CB.Text = SR.ReadLine()
                分校名称TB.Text = SR.ReadLine()
                分校住所1TB.Text = SR.ReadLine()
                分校住所2TB.Text = SR.ReadLine()
                ' Thirteen further header lines are skipped; the line after them gives the number
                ' of students in the file.
                For I = 1 To 13
                    MS = SR.ReadLine()
                Next I
                NINZUU = SR.ReadLine()

150:
                K = 1
                I = 0
                Dim R, R1, r2 As Integer
                Dim MS2 As String
151:
                I = I + 1
                ' Each field is a double-quoted value ending in a carriage return. Any character
                ' other than a quote or code 27, or the end of the file, stops the reading.
                R = SR.Read()
                If R = -1 Then GoTo 200
                ' Code 27 ends a student's record. The two characters after it are skipped and the
                ' field count restarts, until NINZUU records have been read.
                If R = 27 Then
                    If K < NINZUU Then
                        R1 = SR.Read() : r2 = SR.Read()
                        K = K + 1
                        I = 0
                        GoTo 151
                    Else
                        GoTo 200
                    End If
                End If

                MS2 = ""

                If R = 34 Then
160:
                    R1 = SR.Read()
                    ' If the file ends inside a field, the text read so far is still stored.
                    If R1 = -1 Then GoTo 170
                    If R1 = 34 Then
                    Else
                        MS2 = MS2 & ChrW(R1)
                        GoTo 160
                    End If
                    ' After a quote, a carriage return (13) closes the field. Any other character
                    ' is dropped and one quote is added, so a doubled quote comes out as a single
                    ' one.
                    If R1 = 34 Then
                        r2 = SR.Read()
                        If r2 = 13 Then GoTo 170
                        MS2 = MS2 & ChrW(R1)
                        GoTo 160
                    End If

170:
                    X(K, I) = MS2 : XH(K, I) = MS2
                    ' Skips the one character that follows the carriage return closing the field.
                    r2 = SR.Read()
                    GoTo 151
                Else
                    GoTo 200
                End If

200:
                SR.Close()
                SR.Dispose()

                ' Student K goes to grid row K + REC - 1; for example, if the first file has 30
                ' students, the second file's first student lands on row 30.
                For K = 1 To NINZUU
                    GYO = K + REC

                    ' Each block of fields maps to columns by a fixed offset, leaving gaps: fields
                    ' 2 to 25 go to columns 1 to 24, and field 36 goes to column 31. Line breaks
                    ' inside the text are stored as ChrW(2).
                    For I = 2 To 25
                        If X(K, I) <> "" Then
                            総合G.Item(I - 1, GYO - 1).Value = X(K, I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I - 1, GYO - 1).Value = X(K, I)
                        End If

                    Next I

                    For I = 27 To 32
                        If X(K, I) <> "" Then
                            総合G.Item(I - 2, GYO - 1).Value = X(K, I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I - 2, GYO - 1).Value = X(K, I)
                        End If
                    Next I

                    For I = 36 To 52
                        If X(K, I) <> "" Then
                            総合G.Item(I - 5, GYO - 1).Value = X(K, I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I - 5, GYO - 1).Value = X(K, I)
                        End If
                    Next I

                    For I = 54 To 60
                        If X(K, I) <> "" Then
                            総合G.Item(I - 6, GYO - 1).Value = X(K, I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I - 6, GYO - 1).Value = X(K, I)
                        End If
                    Next I

                    For I = 63 To 93
                        If X(K, I) <> "" Then
                            総合G.Item(I - 8, GYO - 1).Value = X(K, I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I - 8, GYO - 1).Value = X(K, I)
                        End If
                    Next I

                    ' The three 46-field blocks starting at fields 101, 201 and 301 fill columns
                    ' 86 to 223 and are copied without the line-break replacement.
                    For I = 1 To 46
                        総合G.Item(I + 85, GYO - 1).Value = X(K, I + 100)
                    Next I

                    For I = 1 To 46
                        総合G.Item(I + 131, GYO - 1).Value = X(K, I + 200)
                    Next I

                    For I = 1 To 46
                        総合G.Item(I + 177, GYO - 1).Value = X(K, I + 300)
                    Next I

                    ' Fields 398 to 409 (道徳, then 総合的な学習) go to columns 224 to 235.
                    For I = 1 To 12
                        If X(K, 397 + I) <> "" Then
                            総合G.Item(I + 223, GYO - 1).Value = X(K, 397 + I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I + 223, GYO - 1).Value = X(K, 397 + I)
                        End If
                    Next I

                    ' Fields 95 to 97 go to columns 236 to 238, after the 400 block.
                    For I = 1 To 3
                        If X(K, 94 + I) <> "" Then
                            総合G.Item(I + 235, GYO - 1).Value = X(K, 94 + I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I + 235, GYO - 1).Value = X(K, 94 + I)
                        End If
                    Next I


                    ' Fields 410 to 449 fill columns 239 to 278.
                    For I = 1 To 40
                        If X(K, 409 + I) <> "" Then
                            総合G.Item(I + 238, GYO - 1).Value = X(K, 409 + I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I + 238, GYO - 1).Value = X(K, 409 + I)
                        End If
                    Next I



                    ' Only field 455 is taken here, into column 279; likewise only field 461 goes
                    ' to column 280 below.
                    I = 1

                    If X(K, 454 + I) <> "" Then
                        総合G.Item(I + 278, GYO - 1).Value = X(K, 454 + I).Replace(vbCrLf, ChrW(2))
                    Else
                        総合G.Item(I + 278, GYO - 1).Value = X(K, 454 + I)
                    End If



                    I = 1

                    If X(K, 460 + I) <> "" Then
                        総合G.Item(I + 279, GYO - 1).Value = X(K, 460 + I).Replace(vbCrLf, ChrW(2))
                    Else
                        総合G.Item(I + 279, GYO - 1).Value = X(K, 460 + I)
                    End If



                    ' Fields 467 to 484 fill columns 281 to 298.
                    For I = 1 To 18
                        If X(K, 466 + I) <> "" Then
                            総合G.Item(I + 280, GYO - 1).Value = X(K, 466 + I).Replace(vbCrLf, ChrW(2))
                        Else
                            総合G.Item(I + 280, GYO - 1).Value = X(K, 466 + I)
                        End If
                    Next I

                Next K
                ' Advances the row offset by this file's student count.
                REC = REC + NINZUU
            End If
300:
        Next KK

        ' Normal error handling resumes once every slot has been processed.
        On Error GoTo 0

    End Sub

    ''' <summary>
    ''' Closing the panel leaves the chosen paths in FILEN, so a later 取込実行 still uses them.
    ''' </summary>
    Private Sub 取込中止BT_Click(sender As Object, e As EventArgs) Handles 取込中止BT.Click
        TabControl1.Visible = True
        学級ﾌｧｲﾙ取込Panel.Visible = False

    End Sub

End Class
