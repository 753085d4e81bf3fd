' Loads and saves settings for a form that gathers up to fifteen class data files. On load it
' reads a fixed-order text file in the S4930 folder on drive Chousa.WINFOR into FILEN, the date
' fields and four image settings, fills the text boxes, and resets the shared work arrays and
' counters. Each numbered button passes its slot to tori, which checks a chosen .gun file, records
' its path in the matching text box and FILEN slot, rewrites the settings file through 情報保管, and
' then calls TORIKOMI.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "


#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped until On Error GoTo 0, so a missing settings file leaves the
        ' variables read below unchanged instead of stopping the load.
        On Error Resume Next
        CB高校名.Items.Clear()
        ' Only rows 1 to 100 whose first column is non-empty are listed, in row order.
        For I = 1 To 100
            If Chousa.H高校(I, 1) <> "" Then
                CB高校名.Items.Add(Chousa.H高校(I, 1))
            End If
        Next I
        Dim ORG As String
        ORG = Chousa.WINFOR & ":\S4930"
        Dim sr As System.IO.StreamReader = Nothing
        Directory.CreateDirectory(ORG)
        ' The read order, fifteen file names then year, month, day and the four image values, must
        ' match the write order in 情報保管.
        sr = New StreamReader(Chousa.WINFOR & ":\S4930\GUNMA.txt", System.Text.Encoding.Default)
        For I = 1 To 15
            FILEN(I) = sr.ReadLine
        Next I
        NENDO = sr.ReadLine
        TUKI = sr.ReadLine
        HI = sr.ReadLine
        IMGNAME = sr.ReadLine
        IMGBIG = sr.ReadLine
        IMGSAYUU = sr.ReadLine
        IMGUESITA = sr.ReadLine
        sr.Close()
        sr.Dispose()
        On Error GoTo 0
        TB年.Text = NENDO
        TB月.Text = TUKI
        TB日.Text = HI
        印鑑TB1.Text = IMGNAME
        印鑑TB2.Text = IMGBIG
        印鑑TB3.Text = IMGSAYUU
        印鑑TB4.Text = IMGUESITA
        印鑑表示()
        ' Every cell of XX from 1 to 3000 by 1 to 320 is reset to an empty string, which is
        ' 960,000 assignments on each load.
        For I = 1 To 3000
            For J = 1 To 320
                XX(I, J) = ""
            Next J
        Next I
        ZENNIN = 0
        COUNTNIN = 0
        KEI = 0
        SYOUKEI = 0
        GOUKEI = 0
        PAGE = 0
        JUMPSW = 0
        ' The file names just read are blanked, so the next save through 情報保管 writes empty lines
        ' for every slot not picked again after the form loaded.
        For I = 1 To 15
            FILEN(I) = ""
        Next I
        Exit Sub
    End Sub

    Private Sub BT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT1.Click
        tori(1)
    End Sub
    Private Sub BT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT2.Click
        tori(2)
    End Sub
    Private Sub BT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT3.Click
        tori(3)
    End Sub
    Private Sub BT4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT4.Click
        tori(4)
    End Sub
    Private Sub BT5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT5.Click
        tori(5)
    End Sub
    Private Sub BT6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT6.Click
        tori(6)
    End Sub
    Private Sub BT7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT7.Click
        tori(7)
    End Sub
    Private Sub BT8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT8.Click
        tori(8)
    End Sub
    Private Sub BT9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT9.Click
        tori(9)
    End Sub
    Private Sub BT10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT10.Click
        tori(10)
    End Sub
    Private Sub BT11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT11.Click
        tori(11)
    End Sub
    Private Sub BT12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT12.Click
        tori(12)
    End Sub
    Private Sub BT13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT13.Click
        tori(13)
    End Sub
    Private Sub BT14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT14.Click
        tori(14)
    End Sub
    Private Sub BT15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT15.Click
        tori(15)
    End Sub
    ''' <summary>
    ''' e is the slot number 1 to 15 from the button handlers; it selects which text box and FILEN
    ''' element receive the chosen path.
    ''' </summary>
    Private Sub tori(ByVal e As Object)
        Dim cd As OpenFileDialog = New OpenFileDialog
100:
        cd.Filter = "クラス ファイル (*.gun)|*.gun"
        If cd.ShowDialog(Me) = DialogResult.OK Then
            FileName = cd.FileName
            On Error Resume Next
            Dim sr As System.IO.StreamReader = Nothing
            sr = New StreamReader(FileName, System.Text.Encoding.Default)
            Dim DATAKO As String = sr.ReadLine
            sr.Close()
            sr.Dispose()
            ' A file is accepted only when its first line is exactly 個人データ; any other first line,
            ' or a failed read, shows a warning and jumps back to label 100 to reopen the dialog.
            If DATAKO <> "個人データ" Then
                MsgBox("このファイルは個人データ用ではありません。", vbExclamation)
                GoTo 100
            Else
                GoTo 10
            End If
        End If
        ' When the dialog is cancelled, control skips the slot update and the save but still
        ' reaches TORIKOMI at label 120.
        GoTo 120
10:
        If e = 1 Then
            TB一覧クラス1.Text = "  " + FileName
        End If
        If e = 2 Then
            TB一覧クラス2.Text = "  " + FileName
        End If
        If e = 3 Then
            TB一覧クラス3.Text = "  " + FileName
        End If
        If e = 4 Then
            TB一覧クラス4.Text = "  " + FileName
        End If
        If e = 5 Then
            TB一覧クラス5.Text = "  " + FileName
        End If
        If e = 6 Then
            TB一覧クラス6.Text = "  " + FileName
        End If
        If e = 7 Then
            TB一覧クラス7.Text = "  " + FileName
        End If
        If e = 8 Then
            TB一覧クラス8.Text = "  " + FileName
        End If
        If e = 9 Then
            TB一覧クラス9.Text = "  " + FileName
        End If
        If e = 10 Then
            TB一覧クラス10.Text = "  " + FileName
        End If
        If e = 11 Then
            TB一覧クラス11.Text = "  " + FileName
        End If
        If e = 12 Then
            TB一覧クラス12.Text = "  " + FileName
        End If
        If e = 13 Then
            TB一覧クラス13.Text = "  " + FileName
        End If
        If e = 14 Then
            TB一覧クラス14.Text = "  " + FileName
        End If
        If e = 15 Then
            TB一覧クラス15.Text = "  " + FileName
        End If
        'ファイル名をまもる
        FILEN(e) = FileName
        'ファイル名退避
        On Error GoTo 0
        ' Passing 0 saves the settings file and also clears the school name and matching-person
        ' boxes.
        Call 情報保管(0)
        '情報の保管
120:
        Call TORIKOMI()
    End Sub

    ''' <summary>
    ''' Overwrites the settings file instead of appending, writing the same 22 lines in the order
    ''' Form1_Load reads them.
    ''' </summary>
    Private Sub 情報保管(ByVal e As Object)
        'ファイルの保管
        Dim sw As System.IO.StreamWriter = Nothing
        On Error Resume Next
        sw = New StreamWriter(Chousa.WINFOR & ":\S4930\GUNMA.txt", False, System.Text.Encoding.Default)
        For I = 1 To 15
            sw.WriteLine(FILEN(I))
        Next I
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

        ' Only 0 clears the two boxes; any other value saves without changing the form.
        If e = 0 Then
            CB高校名.Text = ""
            TB該当者.Text = ""
        End If
    End Sub

End Class
