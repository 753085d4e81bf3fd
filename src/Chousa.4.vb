' Handles new, open, save, save-as and close for the form's two data files. The setup file (.syo,
' header 初期登録) is used when 画面SW is 1, and the class file of per-person data (.gun, header 個人データ)
' is used when 画面SW is 2 or more. Loading goes from the file through FILEOPEN into the S*, Hクラス,
' H高校 and X arrays, then onto the screen through 初期設定DATALOAD or DATALOAD. Saving goes from the
' screen into the working arrays and through MYSAVE to the file, with MYSAVE0 asking for a name
' first when none is set. Loads and saves copy the working values into the snapshot fields ending
' in H (and XH), and 保存済みかどうか確認 sets 保存済みSW to 1 when the screen differs from that snapshot.
' FILEOPEN and MYSAVE read the path from FileName, so callers set it from FileName1 or FileName2
' first.
Imports System.Text
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts an empty file of the current screen kind. When 保存済みかどうか確認 reports changes, the user
    ''' is asked to save first. If that save ends with no file name because the Save As dialog was
    ''' cancelled, clearing is skipped and only the title and page counters at label 100 are reset.
    ''' </summary>
    Private Sub NewFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTSMI.Click, NewB.Click
        '新規
        保存済みかどうか確認()
        If 保存済みSW = 0 Then
        Else
            ' MYSAVE writes to FileName, so it is pointed at the file of the current screen kind
            ' before saving.
            If 画面SW = 1 Then FileName = FileName1
            If 画面SW >= 2 Then FileName = FileName2
            Dim AA As MsgBoxResult = MessageBox.Show("現在表示されているファイルは保存しますか？",
            "保存確認", MessageBoxButtons.YesNo,
            MessageBoxIcon.Question)
            Select Case AA
                Case MsgBoxResult.Yes
                    If FileName <> "" Then
                        MYSAVE()
                    Else
                        MYSAVE0()
                    End If
                    ' MYSAVE0 sets FileName only when its dialog returns OK, so an empty name here
                    ' means the user cancelled.
                    If FileName = "" Then GoTo 100
                Case MsgBoxResult.No
                Case Else
                    GoTo 100
            End Select
        End If
        ' Screens 2 and up clear the per-person data and the class file name; screens below 2
        ' clear the setup fields instead.
        If 画面SW >= 2 Then
            NINZUU = 0
            空文字セット()
            FileName2 = ""
            KN = 0
            DATALOAD()
            ' The grid of the current screen shows the emptied data too, as after FILEOPEN.
            画面チェンジ(-1)
            'クラス個人一括データ
            FileName2 = ""
        Else
            '初期登録
            FileName1 = ""
            S中学名 = ""
            S校長 = ""
            S郵便1 = ""
            S郵便2 = ""
            S中学住所1 = ""
            S中学住所2 = ""
            S中学電話番号 = ""
            ' The 20×3 class table and the 100×11 high-school table have the same bounds as their
            ' grids and as the setup file layout that FILEOPEN reads.
            For K = 1 To 20
                For I = 1 To 3
                    Hクラス(K, I) = ""
                Next
            Next
            For K = 1 To 100
                For I = 1 To 11
                    H高校(K, I) = ""
                Next
            Next
            ' Copying the blank values into the snapshot makes 保存済みかどうか確認 treat the new empty file
            ' as unchanged, so no save prompt follows right away.
            S中学名H = S中学名
            S校長H = S校長
            S郵便1H = S郵便1
            S郵便2H = S郵便2
            S中学住所1H = S中学住所1
            S中学住所2H = S中学住所2
            S中学電話番号H = S中学電話番号
            For K = 1 To 20
                For J = 1 To 3
                    HクラスH(K, J) = Hクラス(K, J)
                Next
            Next
            For K = 1 To 100
                For J = 1 To 11
                    H高校H(K, J) = H高校(K, J)
                Next
            Next
            初期設定DATALOAD()
            FileName1 = ""
            中学名.Focus()
        End If
100:    If 画面SW = 1 Then
            ' Label 100 is reached both after clearing and after a cancelled save. The title shows
            ' the file name of the current screen, which is empty after clearing.
            Me.Text = "調査書作成 － " & FileName1
        Else
            Me.Text = "調査書作成 － " & FileName2
        End If
        NUD1.Text = "1"
        NUD2.Text = "1"
        KN = 1
        KNB = 1
    End Sub

    ''' <summary>
    ''' Offers to save changes, then lets the user pick a file of the current screen kind and loads
    ''' it. Cancelling the open dialog leaves the data, file names and title as they were.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenTSMI.Click, OpenB.Click
        保存済みかどうか確認()
        If 保存済みSW = 0 Then
        Else
            Dim AA As MsgBoxResult = MessageBox.Show("現在表示されているファイルは保存しますか？",
            "保存確認", MessageBoxButtons.YesNo,
            MessageBoxIcon.Question)
            Select Case AA
                Case MsgBoxResult.Yes
                    ' UWASAVE(0) saves without the overwrite confirmation that the Save button
                    ' shows.
                    UWASAVE(0)
                Case MsgBoxResult.No
                Case Else
                    Exit Sub
            End Select
        End If
        Dim ofd As New System.Windows.Forms.OpenFileDialog()
        If 画面SW = 1 Then ofd.Filter = "初期登録 ファイル (*.syo)|*.syo"
        If 画面SW >= 2 Then ofd.Filter = "クラスデータ ファイル (*.gun)|*.gun"
        If ofd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileName = ofd.FileName
            ' FileName1 or FileName2 is updated before loading, so later saves and 情報保管 use the
            ' opened path.
            If 画面SW = 1 Then FileName1 = FileName
            If 画面SW >= 2 Then FileName2 = FileName
            FILEOPEN()
        End If
    End Sub
    ''' <summary>
    ''' The two 前回使用ファイル items open the setup file (FileName3) and the class file
    ''' (FileName4) that they show, each in the format of its own screen.
    ''' </summary>
    Private Sub 前回ファイル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles なしToolStripMenuItem.Click, なしToolStripMenuItem1.Click
        ' An empty name means no file of that kind is recorded, so nothing is asked or loaded.
        Dim 名前 As String = IIf(sender Is なしToolStripMenuItem, FileName3, FileName4)
        If 名前 = "" Then Exit Sub
        保存済みかどうか確認()
        If 保存済みSW = 1 Then
            Dim AA As MsgBoxResult = MessageBox.Show("現在表示されているファイルは保存しますか？",
            "保存確認", MessageBoxButtons.YesNo,
            MessageBoxIcon.Question)
            Select Case AA
                Case MsgBoxResult.Yes
                    UWASAVE(0)
                Case MsgBoxResult.No
                Case Else
                    Exit Sub
            End Select
        End If
        ' FILEOPEN picks its format from 画面SW. The setup file is read with 画面SW forced to 1, and
        ' the screen is restored afterwards. The class file keeps any screen from 2 up and only
        ' lifts a lower value to 2, which is not restored.
        Dim 画面 As Integer = 画面SW
        FileName = 名前
        If sender Is なしToolStripMenuItem Then
            FileName1 = 名前
            画面SW = 1
            FILEOPEN()
            画面SW = 画面
        Else
            FileName2 = 名前
            If 画面SW < 2 Then 画面SW = 2
            FILEOPEN()
        End If
    End Sub
    ''' <summary>
    ''' Reads FileName into the working arrays and their snapshots, then shows the data. The setup
    ''' layout is a header line, seven school lines, 60 class lines and 1100 high-school lines, 1168
    ''' lines in all. The class layout is a header line and the person count, followed for each
    ''' person by quoted fields, each ending in a quote plus CRLF, and then a line holding only ESC
    ''' (27).
    ''' </summary>
    Private Sub FILEOPEN()
        NUD1.Text = "1"
        NUD2.Text = "1"
        KN = 1
        KNB = 1
        Dim WORD, JRT As String
        Dim CHR, CHR1, CHR2 As Integer
        Dim FS As System.IO.StreamReader = Nothing
        ' Until On Error GoTo 0, any statement that raises an error is skipped and the next one
        ' runs.
        On Error Resume Next
        FS = New System.IO.StreamReader(FileName, System.Text.Encoding.Default)
        If 画面SW < 2 Then
            JRT = FS.ReadLine
            ' The header is checked only when 画面SW is exactly 1. A wrong header exits before any
            ' working array is changed.
            If 画面SW = 1 And JRT <> "初期登録" Then
                MsgBox("初期登録用のファイルがありません。", MsgBoxStyle.Exclamation)
                FS.Close()
                Exit Sub
            End If
            S中学名 = FS.ReadLine
            S校長 = FS.ReadLine
            S郵便1 = FS.ReadLine
            S郵便2 = FS.ReadLine
            S中学住所1 = FS.ReadLine
            S中学住所2 = FS.ReadLine
            S中学電話番号 = FS.ReadLine
            For K = 1 To 20
                For J = 1 To 3
                    Hクラス(K, J) = FS.ReadLine
                Next
            Next
            For K = 1 To 100
                For J = 1 To 11
                    H高校(K, J) = FS.ReadLine
                Next
            Next
            ' The snapshot copies make the loaded data count as saved.
            S中学名H = S中学名
            S校長H = S校長
            S郵便1H = S郵便1
            S郵便2H = S郵便2
            S中学住所1H = S中学住所1
            S中学住所2H = S中学住所2
            S中学電話番号H = S中学電話番号
            For K = 1 To 20
                For J = 1 To 3
                    HクラスH(K, J) = Hクラス(K, J)
                Next
            Next
            For K = 1 To 100
                For J = 1 To 11
                    H高校H(K, J) = H高校(K, J)
                Next
            Next
        Else
100:        JRT = FS.ReadLine
            If 画面SW >= 2 And JRT <> "個人データ" Then
                MsgBox("このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
                FS.Close()
                Exit Sub
            End If
            NINZUU = FS.ReadLine
            空文字セット()
150:        K = 1
            I = 0
151:        I = I + 1
            CHR = FS.Read
            If CHR = -1 Then GoTo 200
            ' ESC ends a person, and the two reads after it consume the CR and LF that WriteLine
            ' put there. With NINZUU = 3, the third ESC is met with K = 3 and parsing stops; a
            ' count of 0 or 1 stops at the first ESC.
            If CHR = 27 Then
                If K >= NINZUU Then
                    GoTo 200
                End If
                CHR1 = FS.Read
                CHR2 = FS.Read
                K = K + 1
                I = 0
                GoTo 151
            End If
            WORD = ""
            ' A field must start with a quote. Any other character ends parsing at label 200, and
            ' the fields read so far are kept.
            If CHR = 34 Then
160:            CHR1 = FS.Read
                ' Reaching the end of the file inside a field stops parsing without storing the
                ' partial field.
                If CHR1 = -1 Then GoTo 200
                If CHR1 <> 34 Then
                    WORD = WORD & ChrW(CHR1)
                Else
                    If CHR1 = 34 Then
                        CHR2 = FS.Read
                        ' A quote followed by CR closes the field. For example, the line "abc"
                        ' plus CRLF gives X(K, I) = "abc", and a line of two quotes gives an empty
                        ' field.
                        If CHR2 <> 13 Then
                            WORD = WORD & ChrW(CHR1)
                        Else
                            GoTo 170
                        End If
                    Else
                        GoTo 200
                    End If
                End If
                GoTo 160
170:            X(K, I) = WORD
                ' Storing the field in the snapshot too keeps a freshly loaded file from being
                ' reported as changed.
                XH(K, I) = WORD
                ' This read consumes the LF after the closing quote and CR.
                CHR2 = FS.Read
            Else
                GoTo 200
            End If
            GoTo 151
200:    End If
        FS.Close()
        FS.Dispose()
        On Error GoTo 0
        ' The data is pushed to the screen that matches the format just read.
        If 画面SW = 1 Then 初期設定DATALOAD()
        If 画面SW >= 2 Then
            KN = 1
            DATALOAD()
            画面チェンジ(-1)
        End If
        ' The title uses FileName, the path just read, even when 前回ファイル_Click switched 画面SW back
        ' afterwards.
        Me.Text = "調査書作成 － " & FileName
    End Sub
    Private Sub 初期設定DATALOAD()
        中学名.Text = S中学名
        校長.Text = S校長
        郵便1.Text = S郵便1
        郵便2.Text = S郵便2
        中学住所1.Text = S中学住所1
        中学住所2.Text = S中学住所2
        中学電話番号.Text = S中学電話番号
        ' Grid cells are addressed as (column, row) with rows counted from 0, so array row K sits
        ' in grid row K - 1.
        For K = 1 To 20
            For I = 1 To 3
                クラスG(I, K - 1).Value = Hクラス(K, I)
            Next
        Next
        For K = 1 To 100
            For I = 1 To 11
                高校G(I, K - 1).Value = H高校(K, I)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Reads the setup controls back into the working fields, trimming trailing white space. E = -1
    ''' leaves the fields unchanged, and empty text is stored as an empty string.
    ''' </summary>
    Private Sub 初期設定DATASAVE(ByVal E)
        If E = -1 Then Exit Sub
        If 中学名.Text <> "" Then
            S中学名 = 中学名.Text.TrimEnd
        Else
            S中学名 = ""
        End If
        If 校長.Text <> "" Then
            S校長 = 校長.Text.TrimEnd
        Else
            S校長 = ""
        End If
        If 郵便1.Text <> "" Then
            S郵便1 = 郵便1.Text.TrimEnd
        Else
            S郵便1 = ""
        End If
        If 郵便2.Text <> "" Then
            S郵便2 = 郵便2.Text.TrimEnd
        Else
            S郵便2 = ""
        End If
        If 中学住所1.Text <> "" Then
            S中学住所1 = 中学住所1.Text.TrimEnd
        Else
            S中学住所1 = ""
        End If
        If 中学住所2.Text <> "" Then
            S中学住所2 = 中学住所2.Text.TrimEnd
        Else
            S中学住所2 = ""
        End If
        If 中学電話番号.Text <> "" Then
            S中学電話番号 = 中学電話番号.Text.TrimEnd
        Else
            S中学電話番号 = ""
        End If
        For K = 1 To 20
            For I = 1 To 3
                Hクラス(K, I) = クラスG(I, K - 1).Value
                If Hクラス(K, I) <> "" Then Hクラス(K, I) = Hクラス(K, I).TrimEnd
            Next
        Next
        For K = 1 To 100
            For I = 1 To 11
                H高校(K, I) = 高校G(I, K - 1).Value
                If H高校(K, I) <> "" Then H高校(K, I) = H高校(K, I).TrimEnd
            Next
        Next
    End Sub
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTSMI.Click, SaveB.Click
        UWASAVE(1)
    End Sub
    ''' <summary>
    ''' Saves the current screen's file. A nonzero e first shows the file name in an OK/Cancel box
    ''' and stops on Cancel, while 0 saves without asking. Without a file name it goes to the Save
    ''' As dialog.
    ''' </summary>
    Private Sub UWASAVE(ByVal e)
        If e = 0 Then
        Else
            If 画面SW = 1 Then
                Dim A As Integer = MsgBox(FileName1, MsgBoxStyle.OkCancel, "上書き保存確認")
                If A = vbCancel Then
                    Exit Sub
                End If
            End If
            If 画面SW >= 2 Then
                Dim A As Integer = MsgBox(FileName2, MsgBoxStyle.OkCancel, "上書き保存確認")
                If A = vbCancel Then
                    Exit Sub
                End If
            End If
        End If
        If 画面SW = 1 Then FileName = FileName1
        If 画面SW >= 2 Then FileName = FileName2
        ' Only screens 3 to 9 need this extra step; screen 2 data is gathered by DATASAVE inside
        ' MYSAVE.
        If 画面SW >= 3 And 画面SW <= 9 Then 個人調査書SAVE(0)
        If FileName <> "" Then
            MYSAVE()
        Else
            MYSAVE0()
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsTSMI.Click
        MYSAVE0()
    End Sub
    ''' <summary>
    ''' Asks for a file name with a dialog preset to the current screen's name and extension. On
    ''' Cancel nothing is saved and FileName keeps its old value, which NewFile and ENDSUB test to
    ''' detect a cancelled save.
    ''' </summary>
    Private Sub MYSAVE0()
        Dim sfd As New System.Windows.Forms.SaveFileDialog()
        If 画面SW = 1 Then
            sfd.Title = "初期登録用ファイルの名前を付けて保存"
        Else
            sfd.Title = "クラス個人データ用ファイルの名前を付けて保存"
        End If
        'ダイアログを表示する
        If 画面SW = 1 Then sfd.FileName = FileName1
        If 画面SW >= 2 Then sfd.FileName = FileName2
        If 画面SW = 1 Then sfd.Filter = "初期登録 ファイル (*.syo)|*.syo"
        If 画面SW >= 2 Then sfd.Filter = "クラスデータ ファイル (*.gun)|*.gun"
        If sfd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileName = sfd.FileName
            If 画面SW = 1 Then FileName1 = FileName
            If 画面SW >= 2 Then FileName2 = FileName
            If 画面SW >= 3 And 画面SW <= 9 Then 個人調査書SAVE(0)
            MYSAVE()
        End If
    End Sub
    ''' <summary>
    ''' Writes the current screen's data to FileName in the layout FILEOPEN reads, after first
    ''' writing the settings file through 情報保管. The snapshots are updated afterwards, so 保存済みかどうか確認
    ''' then reports no changes. Setup values are copied from the controls as typed, without
    ''' trimming.
    ''' </summary>
    Private Sub MYSAVE()
10:     情報保管()
        If 画面SW >= 2 Then
            DATASAVE(0)
        Else
            S中学名 = 中学名.Text
            S校長 = 校長.Text
            S郵便1 = 郵便1.Text
            S郵便2 = 郵便2.Text
            S中学住所1 = 中学住所1.Text
            S中学住所2 = 中学住所2.Text
            S中学電話番号 = 中学電話番号.Text
            For K = 1 To 20
                For I = 1 To 3
                    Hクラス(K, I) = クラスG(I, K - 1).Value
                Next
            Next
            For K = 1 To 100
                For I = 1 To 11
                    H高校(K, I) = 高校G(I, K - 1).Value
                Next
            Next
        End If
100:    Dim WORD As String
        Dim t As Integer
        Dim FS As System.IO.StreamWriter = Nothing
        On Error Resume Next
        ' The file is overwritten. If the writer cannot be created, FS stays Nothing and a message
        ' is shown instead.
        FS = New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
        If FS Is Nothing Then
            On Error GoTo 0
            MsgBox("ファイルを保存できませんでした。" & vbCrLf & FileName, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' FILEOPEN ends a field on a quote followed by CR.
        FS.NewLine = vbCrLf
        If 画面SW < 2 Then
            FS.WriteLine("初期登録")
            FS.WriteLine(S中学名)
            FS.WriteLine(S校長)
            FS.WriteLine(S郵便1)
            FS.WriteLine(S郵便2)
            FS.WriteLine(S中学住所1)
            FS.WriteLine(S中学住所2)
            FS.WriteLine(S中学電話番号)
            For K = 1 To 20
                For J = 1 To 3
                    FS.WriteLine(Hクラス(K, J))
                Next
            Next
            For K = 1 To 100
                For J = 1 To 11
                    FS.WriteLine(H高校(K, J))
                Next
            Next
            S中学名H = S中学名
            S校長H = S校長
            S郵便1H = S郵便1
            S郵便2H = S郵便2
            S中学住所1H = S中学住所1
            S中学住所2H = S中学住所2
            S中学電話番号H = S中学電話番号
            For K = 1 To 20
                For J = 1 To 3
                    HクラスH(K, J) = Hクラス(K, J)
                Next
            Next
            For K = 1 To 100
                For J = 1 To 11
                    H高校H(K, J) = H高校(K, J)
                Next
            Next
        Else
200:        For K = 1000 To 1 Step -1
                For I = 1 To 300
                    If X(K, I) = "" Or I = 2 Then
                    Else
                        For t = 0 To X(K, I).Length - 1
                            WORD = X(K, I).Substring(t, 1)
                            If WORD <> " " And WORD <> "　" And Asc(WORD) <> 13 And Asc(WORD) <> 10 Then
                                NINZUU = K
                                I = 300
                                K = 1
                                Exit For
                            End If
                        Next
                    End If
201:            Next
            Next
            FS.WriteLine("個人データ")
            FS.WriteLine(NINZUU)
            ' Each field becomes one quoted line, and each person ends with an ESC line that
            ' WriteLine follows with CRLF for FILEOPEN to consume. Only persons up to NINZUU are
            ' written, so blank persons after the last filled one are dropped.
            For K = 1 To NINZUU
                For I = 1 To 300
                    If X(K, I) <> "" Then
                        ' Quotes are replaced and trailing spaces trimmed only in the file. X and
                        ' the snapshot copied below keep the text as the screen shows it.
                        FS.WriteLine("""" & X(K, I).Replace(CHR34, CHR344).TrimEnd & """")
                    Else
                        ' An empty field is written as two quotes, which FILEOPEN reads back as an
                        ' empty string.
                        FS.WriteLine("""" & X(K, I) & """")
                    End If
                Next
                FS.WriteLine(Chr(27))
            Next
            ' The whole 1000×300 array is copied, not only the saved persons, so the snapshot
            ' matches X exactly.
            For K = 1 To 1000
                For J = 1 To 300
                    XH(K, J) = X(K, J)
                Next
            Next
        End If
300:    FS.Close()
        FS.Dispose()
        On Error GoTo 0
        ' When 学習ToolStripMenuItem_Click starts from the setup screen (H画面SW = 1), its class-file
        ' save leaves the title as it was.
        If H画面SW > 0 And H画面SW <> 画面SW And H画面SW = 1 Then Exit Sub
        If 画面SW = 1 Then
            Me.Text = "調査書作成 － " & FileName1
        Else
            Me.Text = "調査書作成 － " & FileName2
        End If
    End Sub
    ''' <summary>
    ''' Before leaving for Form1, offers to save both files when anything changed. On Yes it saves
    ''' the setup file with 画面SW set to 1 and the class file with 画面SW set to 2. The screen is
    ''' remembered in H画面SW for MYSAVE and restored afterwards. No, or a cancelled Save As dialog,
    ''' still leaves the form.
    ''' </summary>
    Private Sub 学習ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学習ToolStripMenuItem.Click
        保存済みかどうか確認()
        If 保存済みSW = 0 Then
        Else
            Dim A As DialogResult
            A = MessageBox.Show("追加・削除・変更により、一覧表の正常な集計のために、" & vbCrLf & "このデータファイルを保存する必要はありますか！", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If A = DialogResult.No Then GoTo 100
            If 画面SW >= 3 And 画面SW <= 9 Then 個人調査書SAVE(0)
            H画面SW = 画面SW
            画面SW = 1
            FileName = FileName1
            If FileName <> "" Then
                MYSAVE()
            Else
                MYSAVE0()
            End If
            画面SW = 2
            FileName = FileName2
            If FileName <> "" Then
                MYSAVE()
            Else
                MYSAVE0()
            End If
            画面SW = H画面SW
            H画面SW = 0
        End If
100:    Me.Hide() : Form1.Show()
    End Sub
    ''' <summary>
    ''' Sets 保存済みSW to 1 when the screen differs from the last loaded or saved snapshot, otherwise
    ''' to 0. It first overwrites the setup working fields with the untrimmed control text and stops
    ''' at the first difference. Only when the setup data matches does it gather the class data and
    ''' compare X with XH.
    ''' </summary>
    Private Sub 保存済みかどうか確認()
        保存済みSW = 0
        S中学名 = 中学名.Text
        S校長 = 校長.Text
        S郵便1 = 郵便1.Text
        S郵便2 = 郵便2.Text
        S中学住所1 = 中学住所1.Text
        S中学住所2 = 中学住所2.Text
        S中学電話番号 = 中学電話番号.Text
        For K = 1 To 20
            For I = 1 To 3
                Hクラス(K, I) = クラスG(I, K - 1).Value
            Next
        Next
        For K = 1 To 100
            For I = 1 To 11
                H高校(K, I) = 高校G(I, K - 1).Value
            Next
        Next
        If S中学名H <> S中学名 Or S校長H <> S校長 Or S郵便1H <> S郵便1 Or S郵便2H <> S郵便2 Or S中学住所1H <> S中学住所1 Or S中学住所2H <> S中学住所2 Or S中学電話番号H <> S中学電話番号 Then
            保存済みSW = 1
            Exit Sub
        End If
        For K = 1 To 20
            For J = 1 To 3
                If HクラスH(K, J) <> Hクラス(K, J) Then
                    保存済みSW = 1 : Exit For
                End If
            Next
        Next
        ' Exit For leaves only the inner loop, so this check is what stops the method once a
        ' difference is found.
        If 保存済みSW = 1 Then Exit Sub
        For K = 1 To 100
            For J = 1 To 11
                If H高校H(K, J) <> H高校(K, J) Then
                    保存済みSW = 1 : Exit For
                End If
            Next
        Next
        If 保存済みSW = 1 Then Exit Sub
        If 画面SW = 2 Then DATASAVE(0)
        If 画面SW >= 3 And 画面SW <= 9 Then 個人調査書SAVE(0)
        For K = 1 To 1000
            For J = 1 To 300
                If XH(K, J) <> X(K, J) Then
                    保存済みSW = 1 : Exit For
                End If
            Next
        Next
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitTSMI.Click, BackTSB.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closing writes the settings first. With no changes, OK hides the form and shows Menuu while
    ''' the close goes on, and Cancel keeps the form open. With changes, No returns to Menuu without
    ''' saving. Yes runs ENDSUB, and the close is cancelled if the form is still visible because a
    ''' Save As dialog was cancelled.
    ''' </summary>
    Private Sub MAINFORM_FORMCLOSING(ByVal SENDER As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        情報保管()
        保存済みかどうか確認()
        If 保存済みSW = 0 Then
            Dim A As DialogResult
            A = MessageBox.Show("メニューに戻りますか?", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If A = Windows.Forms.DialogResult.Cancel Then e.Cancel = True
            If A = Windows.Forms.DialogResult.OK Then Me.Hide() : Menuu.Show()
        End If
        If 保存済みSW = 1 Then
            Dim A As DialogResult
            A = MessageBox.Show("保存して終了しますか?", "確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If A = Windows.Forms.DialogResult.Cancel Then e.Cancel = True
            If A = Windows.Forms.DialogResult.No Then Me.Hide() : Menuu.Show()
            If A = DialogResult.Yes Then ENDSUB() : If Me.Visible Then e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Saves each file only when it holds something. The setup file is saved if the school name,
    ''' the principal or any high-school cell is not blank, and the class file if any X cell is not
    ''' blank. A file without a name brings its tab forward and opens the Save As dialog, and
    ''' cancelling exits with the form still visible. 画面SW is left at the last file saved.
    ''' </summary>
    Private Sub ENDSUB()
        If 画面SW >= 3 And 画面SW <= 9 Then 個人調査書SAVE(0)
        Dim Q
        Q = 0
        If S中学名.Trim <> "" Then
            Q = 1 : GoTo 1
        End If
        If S校長.Trim <> "" Then
            Q = 1 : GoTo 1
        End If
        For I = 1 To 100
            For J = 1 To 11
                ' High-school cells are trimmed in place while scanning, up to the first one found
                ' not blank.
                If H高校(I, J) <> "" Then H高校(I, J) = H高校(I, J).Trim
                If H高校(I, J) <> "" Then Q = 1 : GoTo 1
            Next
        Next
        GoTo 2
1:      画面SW = 1
        FileName = FileName1
        If FileName <> "" Then
            MYSAVE()
        Else
            TabControl1.SelectTab(0)
            MYSAVE0()
            If FileName = "" Then Exit Sub
        End If
2:
        For K = 1 To 1000
            For J = 1 To 300
                If X(K, J) <> "" Then
                    ' Q, declared without a type, holds the trimmed text here, where earlier it
                    ' held a flag.
                    Q = X(K, J).Trim
                    If Q <> "" Then GoTo 3
                End If
            Next
        Next
        GoTo 4
3:      画面SW = 2
        FileName = FileName2
        If FileName <> "" Then
            MYSAVE()
        Else
            TabControl1.SelectTab(1)
            MYSAVE0()
            If FileName = "" Then Exit Sub
        End If
4:
        Me.Hide() : Menuu.Show()
    End Sub

    ''' <summary>
    ''' Writes filegun1.txt in the order MDIParent_Load reads it back.
    ''' </summary>
    Private Sub 情報保管()
        ' Errors while writing are skipped, so closing and saving go on even when the settings
        ' file cannot be written.
        On Error Resume Next
        If Me.WindowState = FormWindowState.Maximized Then
            MAXMIN = 1
        Else
            MAXMIN = 0
        End If
        If 様式CHB.Checked = True Then
            RBTSW(5) = "1"
        Else
            RBTSW(5) = "0"
        End If
        Dim sw As System.IO.StreamWriter = Nothing
        ' The path is built from the drive letter in WINFOR. Fifteen lines are written: two file
        ' names, four image values, the 上下TB and 左右TB texts, five RBTSW values, MAXMIN and
        ' mecolor.
        sw = New System.IO.StreamWriter(WINFOR & ":\S4930\filegun1.txt", False, System.Text.Encoding.Default)
        sw.WriteLine(FileName1)
        sw.WriteLine(FileName2)
        sw.WriteLine(IMGNAME)
        sw.WriteLine(IMGBIG)
        sw.WriteLine(IMGSAYUU)
        sw.WriteLine(IMGUESITA)
        sw.WriteLine(上下TB.Text)
        sw.WriteLine(左右TB.Text)
        For I = 1 To 5
            sw.WriteLine(RBTSW(I))
        Next
        sw.WriteLine(MAXMIN)
        sw.WriteLine(mecolor)
        sw.Close()
        sw.Dispose()
        On Error GoTo 0
    End Sub

End Class
