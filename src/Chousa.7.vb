' Draws scaled text onto a print page and switches the form between its tabbed screens. PKAN fits
' a string into a given width, converts the position into page units and draws each character at
' its own offset, in black or red. 画面チェンジ runs on a tab change or click. It saves the data of the
' screen being left, records the new screen in the shared 画面SW and loads that screen's data. It
' then shows or hides toolbar and menu items and sets the window title from 画面SW.
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    Private Sub PKAN(TYUOU, ByVal I1, ByVal X1, ByVal Y1, ByVal SIZE0, ByVal MLEN, ByVal MAGX, ByVal MAGY, ByVal e, ByVal EC)
        Dim Font As System.Drawing.Font
        Dim T As String
        ' An empty string draws nothing and leaves the page unchanged.
        If I1 = "" Then
        Else
            Dim B, B2 As Single
            B = I1.Length
            B2 = 0
            ' B2 estimates the printed width in full-width units. A character whose Asc is
            ' positive counts 0.5 and any other counts 1, so two such characters plus one other
            ' give 2.
            For I = 0 To B - 1
                If Asc(I1.Substring(I, 1)) > 0 Then
                    B2 = B2 + 0.5
                Else
                    B2 = B2 + 1
                End If
            Next

            Dim MSIZE, ms2 As Single

            ' The size is what fits B2 units into 95% of MLEN, capped by SIZE0 and then scaled to
            ' 80%. Example: MLEN 254, B2 10 and SIZE0 12.7 give 9.5, above the cap of 5, so MSIZE
            ' becomes 4.
            MSIZE = (MLEN / 2.54) * 0.95 / (B2 - 0)
            If MSIZE > (SIZE0 / 2.54) Then
                MSIZE = (SIZE0 / 2.54) * 0.8
            Else
                MSIZE = MSIZE * 0.8
            End If
            ' ms2 is the horizontal step for one full-width character. Half-width characters
            ' advance ms2/2 below, matching the weights used in B2.
            ms2 = MSIZE / 0.7
            Font = New System.Drawing.Font("ＭＳ 明朝", MSIZE, FontStyle.Regular)

            ' TYUOU shifts the start left by that fraction of the estimated width, so 0 keeps this
            ' point as the left edge and 0.5 centres the text on it.
            X1 = (X1 - 5) / 2.54 - ms2 * B2 * TYUOU
            ' Y1 is scaled by BAIRITU and subtracted from I2800, so larger Y1 values draw higher
            ' on the page.
            Y1 = (I2800 - Y1 * BAIRITU) / 2.54 - MSIZE / 2 - 1.5

            For I = 0 To B - 1
                T = I1.Substring(I, 1)
                ' EC selects the colour. Any value other than 0 or 1 draws nothing but still
                ' advances X1.
                If EC = 0 Then
                    e.Graphics.DrawString(T, Font, Brushes.Black, X1 + MAGX, Y1 + MAGY)
                End If
                If EC = 1 Then
                    e.Graphics.DrawString(T, Font, Brushes.Red, X1 + MAGX, Y1 + MAGY)
                End If
                If Asc(T) > 0 Then
                    X1 = X1 + ms2 / 2
                Else
                    X1 = X1 + ms2
                End If
            Next
            Font.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Bound to both SelectedIndexChanged and Click, so one mouse switch of tab can run 画面チェンジ
    ''' twice, repeating its saves and loads.
    ''' </summary>
    Private Sub TabCONTROL1_Click(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged, TabControl1.Click
        画面チェンジ(0)
    End Sub

    Private Sub 画面チェンジ(ByVal E)
        ' The current data is saved before 画面SW changes and before the new page loads. An
        ' unmatched tab name keeps the old 画面SW.
        ' Leaving 個人調査書 keeps its boxes in X, so the grid about to load shows them.
        If 画面SW = 2 Then DATASAVE(E)
        If TabControl1.SelectedTab.Name = "Tab登録" Then
            個人調査書SAVE(E)
            DATASAVE(E)
            画面SW = 1
        End If
        If TabControl1.SelectedTab.Name = "Tab個人調査書" Then
            個人調査書SAVE(E)
            初期設定DATASAVE(E)
            画面SW = 2
        End If
        If TabControl1.SelectedTab.Name = "Tab基本データ" Then
            個人調査書SAVE(E)
            画面SW = 3
            基本LOAD()
        End If
        If TabControl1.SelectedTab.Name = "Tab1年成績" Then
            個人調査書SAVE(E)
            画面SW = 4
            成績1年LOAD()
        End If
        If TabControl1.SelectedTab.Name = "Tab2年成績" Then
            個人調査書SAVE(E)
            画面SW = 5
            成績2年LOAD()
        End If
        If TabControl1.SelectedTab.Name = "Tab3年成績" Then
            個人調査書SAVE(E)
            画面SW = 6
            成績3年LOAD()
        End If
        If TabControl1.SelectedTab.Name = "Tab総合学習" Then
            個人調査書SAVE(E)
            画面SW = 8
            総合学習LOAD()
        End If
        If TabControl1.SelectedTab.Name = "Tab総合" Then
            個人調査書SAVE(E)
            画面SW = 9
            総合LOAD()
        End If
        If TabControl1.SelectedTab.Name = "Tab取込" Then
            個人調査書SAVE(E)
            画面SW = 10
        End If
        ' Screens 1 and 2 show the file commands and 画面TSL. 前回使用ファイルTSMI is offered only while
        ' either file name is empty.
        If 画面SW <= 2 Then
            NewTSMI.Visible = True
            NewB.Visible = True
            SaveAsTSMI.Visible = True
            画面TSL.Visible = True
            OpenTSMI.Visible = True
            OpenB.Visible = True
            SaveTSMI.Visible = True
            SaveB.Visible = True
            If FileName1 <> "" And FileName2 <> "" Then
                前回使用ファイルTSMI.Visible = False
            Else
                前回使用ファイルTSMI.Visible = True
            End If
        End If
        ' Print, preview, NUD2 and the name box appear only on screen 2. Cut, copy and paste show
        ' on every other screen except 10.
        If 画面SW = 2 Then
            切取B.Visible = False
            コピB.Visible = False
            貼付B.Visible = False
            PrintB.Visible = True
            PrintTSMI.Visible = True
            PreviewB.Visible = True
            PreviewTSMI.Visible = True
            NUD2.Visible = True
            氏名2TB.Visible = True
            PrinTDropDown.Visible = True
        Else
            If 画面SW <> 10 Then
                切取B.Visible = True
                コピB.Visible = True
                貼付B.Visible = True
            End If
            PrintB.Visible = False
            PrintTSMI.Visible = False
            PreviewB.Visible = False
            PreviewTSMI.Visible = False
            NUD2.Visible = False
            氏名2TB.Visible = False
            PrinTDropDown.Visible = False

        End If

        ' Screens 3 to 9 keep the file commands but hide 画面TSL.
        If 画面SW >= 3 And 画面SW < 10 Then
            NewTSMI.Visible = True
            NewB.Visible = True
            SaveAsTSMI.Visible = True
            画面TSL.Visible = False
            OpenTSMI.Visible = True
            OpenB.Visible = True
            SaveTSMI.Visible = True
            SaveB.Visible = True
            If FileName1 <> "" And FileName2 <> "" Then
                前回使用ファイルTSMI.Visible = False
            Else
                前回使用ファイルTSMI.Visible = True
            End If
        End If
        ' Screen 10 hides every file and edit command, including the open and save buttons.
        If 画面SW = 10 Then
            NewTSMI.Visible = False
            NewB.Visible = False
            SaveAsTSMI.Visible = False
            画面TSL.Visible = False
            OpenTSMI.Visible = False
            OpenB.Visible = False
            SaveTSMI.Visible = False
            SaveB.Visible = False
            切取B.Visible = False
            コピB.Visible = False
            貼付B.Visible = False
        End If
        ' The title shows FileName1 only on screen 1 and FileName2 on every other screen.
        If 画面SW = 1 Then
            Me.Text = "調査書作成 － " & FileName1
        Else
            Me.Text = "調査書作成 － " & FileName2
        End If
    End Sub

End Class
