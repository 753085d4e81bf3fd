Option Strict Off
Option Explicit On
Imports System.IO
Imports VB = Microsoft.VisualBasic
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BT1 to BT15 pick the class file of their import slot, as BT取消1 to 15 clear it.
    ''' </summary>
    Private Sub BT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT1.Click, BT2.Click, BT3.Click, BT4.Click, BT5.Click, BT6.Click, BT7.Click, BT8.Click, BT9.Click, BT10.Click, BT11.Click, BT12.Click, BT13.Click, BT14.Click, BT15.Click
        ' Mid from position 3 drops the two-letter prefix, so BT12 yields "12", and Val turns that
        ' into the number 12 that TORI compares against each slot.
        TORI(Val(Mid(CType(sender, Button).Name, 3)))
    End Sub

    '***************************************************
    '*　機能　：　ファイル選択
    '***************************************************
    Private Sub TORI(ByVal e As Object)
        Dim INTEXT As String
        Dim sr As System.IO.StreamReader
        ' The dialog is created once and reused by every GoTo 100 jump below, so a rejected file
        ' reopens the same dialog instead of leaving the method; only Cancel exits.
        Dim dlg As New OpenFileDialog()

100:    dlg.Filter = "通知票ﾌｧｲﾙ(*.tuu) 指導要録ﾌｧｲﾙ(*.tyu) |*.tuu;*.tyu"


        'OKボタンがクリックされたとき、選択されたファイル名を表示する
        If dlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            FileName = dlg.FileName
            ' The extension is checked again after the dialog closes; a mismatch shows a warning
            ' and jumps back to the label on the Filter line to reopen the dialog.
            If Path.GetExtension(FileName) <> ".tyu" And Path.GetExtension(FileName) <> ".tuu" Then
                MsgBox("通知票ﾌｧｲﾙ(*.tuu) 指導要録ﾌｧｲﾙ(*.tyu)だけです", MsgBoxStyle.Exclamation)
                GoTo 100
            End If
        Else
            Exit Sub
        End If

        ' From here until On Error GoTo 0, a runtime error in any statement is skipped and
        ' execution goes on with the next one, and this stays in effect if GoTo 100 returns to the
        ' dialog.
        On Error Resume Next

        sr = Nothing
        sr = New StreamReader(FileName, System.Text.Encoding.Default)
        '一行ずつ読み込む
        INTEXT = sr.ReadLine
        ' Only a file whose first line is exactly 個人データ is accepted; otherwise the reader is
        ' closed before jumping back, so the file is not held open while the dialog is shown
        ' again.
        If INTEXT = "個人データ" Then
        Else
            MsgBox("このファイルは個人データ用ではありません。", MsgBoxStyle.Exclamation)
            sr.Close()
            GoTo 100
        End If

        ' e carries the number from BT_Click, so for any value from 1 to 15 exactly one of these
        ' fifteen tests matches; the two leading spaces only affect how the path is displayed.
        If e = 1 Then
            TB一覧クラス1.Text = "  " & FileName
        End If

        If e = 2 Then
            TB一覧クラス2.Text = "  " & FileName
        End If

        If e = 3 Then
            TB一覧クラス3.Text = "  " & FileName
        End If

        If e = 4 Then
            TB一覧クラス4.Text = "  " & FileName
        End If

        If e = 5 Then
            TB一覧クラス5.Text = "  " & FileName
        End If

        If e = 6 Then
            TB一覧クラス6.Text = "  " & FileName
        End If

        If e = 7 Then
            TB一覧クラス7.Text = "  " & FileName
        End If

        If e = 8 Then
            TB一覧クラス8.Text = "  " & FileName
        End If

        If e = 9 Then
            TB一覧クラス9.Text = "  " & FileName
        End If

        If e = 10 Then
            TB一覧クラス10.Text = "  " & FileName
        End If
        If e = 11 Then
            TB一覧クラス11.Text = "  " & FileName
        End If
        If e = 12 Then
            TB一覧クラス12.Text = "  " & FileName
        End If
        If e = 13 Then
            TB一覧クラス13.Text = "  " & FileName
        End If
        If e = 14 Then
            TB一覧クラス14.Text = "  " & FileName
        End If
        If e = 15 Then
            TB一覧クラス15.Text = "  " & FileName
        End If

        ' The two formats treat the slot's text box differently: a .tyu file leaves it empty and
        ' editable, while a .tuu file fills it from the file and makes it read-only.
        If Path.GetExtension(FileName) = ".tyu" Then
            If e = 1 Then
                TB1.Text = ""
                TB1.ReadOnly = False
            End If
            If e = 2 Then
                TB2.Text = ""
                TB2.ReadOnly = False
            End If
            If e = 3 Then
                TB3.Text = ""
                TB3.ReadOnly = False
            End If
            If e = 4 Then
                TB4.Text = ""
                TB4.ReadOnly = False
            End If
            If e = 5 Then
                TB5.Text = ""
                TB5.ReadOnly = False
            End If
            If e = 6 Then
                TB6.Text = ""
                TB6.ReadOnly = False
            End If
            If e = 7 Then
                TB7.Text = ""
                TB7.ReadOnly = False
            End If
            If e = 8 Then
                TB8.Text = ""
                TB8.ReadOnly = False
            End If
            If e = 9 Then
                TB9.Text = ""
                TB9.ReadOnly = False
            End If
            If e = 10 Then
                TB10.Text = ""
                TB10.ReadOnly = False
            End If
            If e = 11 Then
                TB11.Text = ""
                TB11.ReadOnly = False
            End If
            If e = 12 Then
                TB12.Text = ""
                TB12.ReadOnly = False
            End If
            If e = 13 Then
                TB13.Text = ""
                TB13.ReadOnly = False
            End If
            If e = 14 Then
                TB14.Text = ""
                TB14.ReadOnly = False
            End If
            If e = 15 Then
                TB15.Text = ""
                TB15.ReadOnly = False
            End If

            For I = 1 To 20
                INTEXT = sr.ReadLine
            Next I

            NINZUU = sr.ReadLine

            ' The count box receives the number followed by 名; 合 reads it back with Val, which
            ' stops at that suffix.
            If e = 1 Then
                TBN1.Text = NINZUU.ToString & "名"
            End If
            If e = 2 Then
                TBN2.Text = NINZUU.ToString & "名"
            End If
            If e = 3 Then
                TBN3.Text = NINZUU.ToString & "名"
            End If
            If e = 4 Then
                TBN4.Text = NINZUU.ToString & "名"
            End If
            If e = 5 Then
                TBN5.Text = NINZUU.ToString & "名"
            End If
            If e = 6 Then
                TBN6.Text = NINZUU.ToString & "名"
            End If
            If e = 7 Then
                TBN7.Text = NINZUU.ToString & "名"
            End If
            If e = 8 Then
                TBN8.Text = NINZUU.ToString & "名"
            End If
            If e = 9 Then
                TBN9.Text = NINZUU.ToString & "名"
            End If
            If e = 10 Then
                TBN10.Text = NINZUU.ToString & "名"
            End If
            If e = 11 Then
                TBN11.Text = NINZUU.ToString & "名"
            End If
            If e = 12 Then
                TBN12.Text = NINZUU.ToString & "名"
            End If
            If e = 13 Then
                TBN13.Text = NINZUU.ToString & "名"
            End If
            If e = 14 Then
                TBN14.Text = NINZUU.ToString & "名"
            End If
            If e = 15 Then
                TBN15.Text = NINZUU.ToString & "名"
            End If
        End If

        If Path.GetExtension(FileName) = ".tuu" Then
            INTEXT = sr.ReadLine
            INTEXT = sr.ReadLine
            INTEXT = sr.ReadLine

            If e = 1 Then
                TB1.Text = INTEXT
                TB1.ReadOnly = True
            End If
            If e = 2 Then
                TB2.Text = INTEXT
                TB2.ReadOnly = True
            End If
            If e = 3 Then
                TB3.Text = INTEXT
                TB3.ReadOnly = True
            End If
            If e = 4 Then
                TB4.Text = INTEXT
                TB4.ReadOnly = True
            End If
            If e = 5 Then
                TB5.Text = INTEXT
                TB5.ReadOnly = True
            End If
            If e = 6 Then
                TB6.Text = INTEXT
                TB6.ReadOnly = True
            End If
            If e = 7 Then
                TB7.Text = INTEXT
                TB7.ReadOnly = True
            End If
            If e = 8 Then
                TB8.Text = INTEXT
                TB8.ReadOnly = True
            End If
            If e = 9 Then
                TB9.Text = INTEXT
                TB9.ReadOnly = True
            End If
            If e = 10 Then
                TB10.Text = INTEXT
                TB10.ReadOnly = True
            End If
            If e = 11 Then
                TB11.Text = INTEXT
                TB11.ReadOnly = True
            End If
            If e = 12 Then
                TB12.Text = INTEXT
                TB12.ReadOnly = True
            End If
            If e = 13 Then
                TB13.Text = INTEXT
                TB13.ReadOnly = True
            End If
            If e = 14 Then
                TB14.Text = INTEXT
                TB14.ReadOnly = True
            End If
            If e = 15 Then
                TB15.Text = INTEXT
                TB15.ReadOnly = True
            End If

            For I = 1 To 17
                INTEXT = sr.ReadLine
            Next I

            NINZUU = sr.ReadLine

            If e = 1 Then
                TBN1.Text = NINZUU.ToString & "名"
            End If
            If e = 2 Then
                TBN2.Text = NINZUU.ToString & "名"
            End If
            If e = 3 Then
                TBN3.Text = NINZUU.ToString & "名"
            End If
            If e = 4 Then
                TBN4.Text = NINZUU.ToString & "名"
            End If
            If e = 5 Then
                TBN5.Text = NINZUU.ToString & "名"
            End If
            If e = 6 Then
                TBN6.Text = NINZUU.ToString & "名"
            End If
            If e = 7 Then
                TBN7.Text = NINZUU.ToString & "名"
            End If
            If e = 8 Then
                TBN8.Text = NINZUU.ToString & "名"
            End If
            If e = 9 Then
                TBN9.Text = NINZUU.ToString & "名"
            End If
            If e = 10 Then
                TBN10.Text = NINZUU.ToString & "名"
            End If
            If e = 11 Then
                TBN11.Text = NINZUU.ToString & "名"
            End If
            If e = 12 Then
                TBN12.Text = NINZUU.ToString & "名"
            End If
            If e = 13 Then
                TBN13.Text = NINZUU.ToString & "名"
            End If
            If e = 14 Then
                TBN14.Text = NINZUU.ToString & "名"
            End If
            If e = 15 Then
                TBN15.Text = NINZUU.ToString & "名"
            End If
        End If
        合()

        ' The total has already been recomputed by 合 from the updated count boxes before the
        ' reader is released.
        sr.Close()
        sr.Dispose()

        ' FILEN keeps the chosen path under the slot number, replacing any earlier choice for the
        ' same slot.
        FILEN(e) = FileName

        On Error GoTo 0

    End Sub

    ''' <summary>
    ''' Recomputes the grand total from all fifteen count boxes rather than adjusting it by one
    ''' slot, so the result stays consistent no matter which slot changed.
    ''' </summary>
    Private Sub 合()
        ' Val reads only the leading digits, so "32名" counts as 32 and an empty box as 0; for
        ' example, boxes holding 32名 and 30名 with the rest empty give 62.
        ZENNIN = Val(TBN1.Text) + Val(TBN2.Text) + Val(TBN3.Text) + Val(TBN4.Text) + Val(TBN5.Text) + Val(TBN6.Text) + Val(TBN7.Text) + Val(TBN8.Text) + Val(TBN9.Text) + Val(TBN10.Text) + Val(TBN11.Text) + Val(TBN12.Text) + Val(TBN13.Text) + Val(TBN14.Text) + Val(TBN15.Text)
        TB全人数.Text = ZENNIN.ToString
        ' The import start button is shown only while at least one pupil is counted, so a total of
        ' zero hides it again.
        If ZENNIN > 0 Then
            取込開始BT.Visible = True
        Else
            取込開始BT.Visible = False
        End If
    End Sub
End Class
