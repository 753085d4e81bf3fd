' Builds grid columns and handles the school-info editing and bulk-fill buttons of the Sidou form.
' 成績3SET adds one styled, unsortable column either to 成績3G or, with a third-year prefix on the
' header, to 総合G. The school and branch name and address boxes are unlocked together by 学校TSB and
' locked again once focus leaves all six. Each 全員 button asks for confirmation, calls DATASAVE(0),
' then copies the trimmed text of its boxes into fixed columns of every row of X whose column 2 is
' not empty.
Imports System.Drawing.Imaging

Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameters are untyped and late-bound: IJ0 is the header, IJ1 the divider width, IJ2 the
    ''' width, IJ3 = 0 left-aligns cells, and IJ4 names a back color. IJ1 and IJ2 must arrive as
    ''' strings, because String.Contains is called on them to test for "+". 総合SW = 0 targets 成績3G at
    ''' index K, 総合SW = 1 targets 総合G at index KP, and any other value does nothing.
    ''' </summary>
    Private Sub 成績3SET(ByVal IJ0, ByVal IJ1, ByVal IJ2, ByVal IJ3, ByVal IJ4, ByVal 総合SW, ByVal KP)
        ' The new column is addressed through the field K rather than the index that Add returns,
        ' so K must already equal the position this column takes in 成績3G.
        If 総合SW = 0 Then
            成績3G.Columns.Add("", IJ0)
            成績3G.Columns(K).DividerWidth = IJ1
            成績3G.Columns(K).Width = IJ2
            If IJ3 = 0 Then
                成績3G.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            ' Only these seven color names are recognised. Any other IJ4 keeps the grid's default
            ' back color.
            If IJ4 = "WhiteSmoke" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If IJ4 = "Honeydew" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If IJ4 = "LavenderBlush" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If IJ4 = "MintCream" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If IJ4 = "LightCyan" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If IJ4 = "Azure" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.Azure
            End If
            If IJ4 = "LightYellow" Then
                成績3G.Columns(K).DefaultCellStyle.BackColor = Color.LightYellow
            End If

            成績3G.Columns(K).SortMode = DataGridViewColumnSortMode.NotSortable

            ' A "+" in the divider-width text marks the column read-only. A "+" in the width text
            ' freezes it.
            If IJ1.Contains("+") = True Then
                成績3G.Columns(K).ReadOnly = True
            End If
            If IJ2.Contains("+") = True Then
                成績3G.Columns(K).Frozen = True
            End If
        End If

        If 総合SW = 1 Then
            IJ0 = IJ0.Replace("技術家庭　評定", "技・家　評定")
            IJ0 = IJ0.Replace("保健体育　評定", "保・体　評定")

            If IJ0.CONTAINS("評定") = True Then
                総合G.Columns.Add("", "３年" + IJ0)
            Else
                総合G.Columns.Add("", "３年　" + IJ0)
            End If
            総合G.Columns(KP).DividerWidth = IJ1
            総合G.Columns(KP).Width = IJ2
            If IJ3 = 0 Then
                総合G.Columns(KP).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If IJ4 = "WhiteSmoke" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If IJ4 = "Honeydew" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If IJ4 = "LavenderBlush" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If IJ4 = "MintCream" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If IJ4 = "LightCyan" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If IJ4 = "Azure" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.Azure
            End If
            If IJ4 = "LightYellow" Then
                総合G.Columns(KP).DefaultCellStyle.BackColor = Color.LightYellow
            End If

            総合G.Columns(KP).SortMode = DataGridViewColumnSortMode.NotSortable

            If IJ1.Contains("+") = True Then
                総合G.Columns(KP).ReadOnly = True
            End If
            If IJ2.Contains("+") = True Then
                総合G.Columns(KP).Frozen = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets 保存済みSW to 1, then makes all six school and branch boxes editable and white. Focus goes
    ''' to the name box, so the shared Leave handler below relocks them only after the user leaves
    ''' the whole group.
    ''' </summary>
    Private Sub 学校TSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学校TSB.Click
        保存済みSW = 1

        学校名称TB.ReadOnly = False
        学校住所1TB.ReadOnly = False
        学校住所2TB.ReadOnly = False
        学校名称TB.BackColor = Color.White
        学校住所1TB.BackColor = Color.White
        学校住所2TB.BackColor = Color.White
        分校名称TB.ReadOnly = False
        分校住所1TB.ReadOnly = False
        分校住所2TB.ReadOnly = False
        分校名称TB.BackColor = Color.White
        分校住所1TB.BackColor = Color.White
        分校住所2TB.BackColor = Color.White
        学校名称TB.Focus()
    End Sub
    ''' <summary>
    ''' Shared Leave handler for all six boxes.
    ''' </summary>
    Private Sub 学校名称TB_nyu(ByVal sender As Object, ByVal e As System.EventArgs) Handles 学校名称TB.Leave, 学校住所1TB.Leave, 学校住所2TB.Leave, 分校名称TB.Leave, 分校住所1TB.Leave, 分校住所2TB.Leave
        ' Relocks the boxes and greys them only when none of the six reports Focused. Moving
        ' between boxes in the group keeps them all editable.
        If 学校名称TB.Focused = False And 学校住所1TB.Focused = False And 学校住所2TB.Focused = False And 分校名称TB.Focused = False And 分校住所1TB.Focused = False And 分校住所2TB.Focused = False Then
            学校名称TB.ReadOnly = True
            学校住所1TB.ReadOnly = True
            学校住所2TB.ReadOnly = True
            学校名称TB.BackColor = Color.Gainsboro
            学校住所1TB.BackColor = Color.Gainsboro
            学校住所2TB.BackColor = Color.Gainsboro
            分校名称TB.ReadOnly = True
            分校住所1TB.ReadOnly = True
            分校住所2TB.ReadOnly = True
            分校名称TB.BackColor = Color.Gainsboro
            分校住所1TB.BackColor = Color.Gainsboro
            分校住所2TB.BackColor = Color.Gainsboro
        End If
    End Sub
    ''' <summary>
    ''' Mirrors every change of the school name into 学校名TB.
    ''' </summary>
    Private Sub 学校名称TB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学校名称TB.TextChanged
        学校名TB.Text = 学校名称TB.Text
    End Sub
    ''' <summary>
    ''' Each bulk handler shares one pattern: a Cancel answer exits with nothing saved or changed,
    ''' and otherwise DATASAVE(0) runs before any row of X is overwritten.
    ''' </summary>
    Private Sub 生号全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生号全員BT.Click
        If MsgBox("全員に 生年号(" + 生年号TB.Text.TrimEnd + ") を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        ' Rows 1 to 1000 are visited. Row 0 is never touched, and a row counts as a student only
        ' when X(I, 2) is not empty, so blank rows stay blank.
        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' TrimEnd drops only trailing whitespace. Leading spaces typed into the box are
                ' kept in the data.
                X(I, 11) = 生年号TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 入学全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入学全員BT.Click
        If MsgBox("全員に 入学年月日 を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Entry date is stored as four columns, 27 to 30, holding era, year, month and
                ' day.
                X(I, 27) = 入学年号TB.Text.TrimEnd
                X(I, 28) = 入学年TB.Text.TrimEnd
                X(I, 29) = 入学月TB.Text.TrimEnd
                X(I, 30) = 入学日TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 卒業全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 卒業全員BT.Click
        If MsgBox("全員に 卒業年月日 を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Graduation date uses the same four-part layout in columns 57 to 60.
                X(I, 57) = 卒業年号TB.Text.TrimEnd
                X(I, 58) = 卒業年TB.Text.TrimEnd
                X(I, 59) = 卒業月TB.Text.TrimEnd
                X(I, 60) = 卒業日TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 年度全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年度全員BT.Click
        If MsgBox("全員に 年度（年号・年）を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Each school year has a block of ten columns starting at 64 + 10 × (year − 1).
                ' Year 1 starts at 64, year 2 at 74 and year 3 at 84, with era at the block's
                ' offset 0 and year at offset 1.
                X(I, 64) = 年度年号1TB.Text.TrimEnd
                X(I, 65) = 年度年1TB.Text.TrimEnd
                X(I, 74) = 年度年号2TB.Text.TrimEnd
                X(I, 75) = 年度年2TB.Text.TrimEnd
                X(I, 84) = 年度年号3TB.Text.TrimEnd
                X(I, 85) = 年度年3TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 校長全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 校長全員BT.Click
        If MsgBox("全員に 校長 を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Principal fields sit at offsets 2 to 5 of each yearly block, so year 2 uses
                ' columns 76 to 79. Two principals, each with a period, are stored per year.
                X(I, 66) = 校長1TB.Text.TrimEnd
                X(I, 76) = 校長2TB.Text.TrimEnd
                X(I, 86) = 校長3TB.Text.TrimEnd
                X(I, 67) = 校長期間1TB.Text.TrimEnd
                X(I, 77) = 校長期間2TB.Text.TrimEnd
                X(I, 87) = 校長期間3TB.Text.TrimEnd
                X(I, 68) = 校長11TB.Text.TrimEnd
                X(I, 78) = 校長22TB.Text.TrimEnd
                X(I, 88) = 校長33TB.Text.TrimEnd
                X(I, 69) = 校長期間11TB.Text.TrimEnd
                X(I, 79) = 校長期間22TB.Text.TrimEnd
                X(I, 89) = 校長期間33TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 坦任１全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坦任１全員BT.Click
        If MsgBox("全員に １年担任を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' First-year homeroom teachers fill offsets 6 to 9 of the year-1 block, columns 70
                ' to 73: two teachers, each followed by a period.
                X(I, 70) = 担任1TB.Text.TrimEnd
                X(I, 71) = 担任期間1TB.Text.TrimEnd
                X(I, 72) = 担任11TB.Text.TrimEnd
                X(I, 73) = 担任期間11TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 坦任２全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坦任２全員BT.Click
        If MsgBox("全員に ２年担任を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Same layout for year 2, columns 80 to 83.
                X(I, 80) = 担任2TB.Text.TrimEnd
                X(I, 81) = 担任期間2TB.Text.TrimEnd
                X(I, 82) = 担任22TB.Text.TrimEnd
                X(I, 83) = 担任期間22TB.Text.TrimEnd
            End If
        Next I
    End Sub
    Private Sub 坦任３全員BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坦任３全員BT.Click
        If MsgBox("全員に ３年担任を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Same layout for year 3, columns 90 to 93, which closes the year-3 block begun at
                ' 84.
                X(I, 90) = 担任3TB.Text.TrimEnd
                X(I, 91) = 担任期間3TB.Text.TrimEnd
                X(I, 92) = 担任33TB.Text.TrimEnd
                X(I, 93) = 担任期間33TB.Text.TrimEnd
            End If
        Next I
    End Sub

    Private Sub 総学全員BT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 総学全員BT.Click
        If MsgBox("全員に 学習活動と観点　を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' Activity and viewpoint pairs go to columns 401/402, 404/405 and 407/408. Columns
                ' 403, 406 and 409 are left as they were for every row.
                X(I, 401) = 学習活動1TB_Multi.Text.TrimEnd
                X(I, 402) = 観点1TB_Multi.Text.TrimEnd

                X(I, 404) = 学習活動2TB_Multi.Text.TrimEnd
                X(I, 405) = 観点2TB_Multi.Text.TrimEnd

                X(I, 407) = 学習活動3TB_Multi.Text.TrimEnd
                X(I, 408) = 観点3TB_Multi.Text.TrimEnd
            End If
        Next I
    End Sub

    Private Sub 特活全員BT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 特活全員BT.Click
        If MsgBox("全員に 観点　を一括入力", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DATASAVE(0)

        For I = 1 To 1000
            If X(I, 2) <> "" Then
                ' The three special-activity viewpoint texts go to consecutive columns 95 to 97,
                ' just after the year-3 block.
                X(I, 95) = 特別活動観点1TB_Multi.Text.TrimEnd
                X(I, 96) = 特別活動観点2TB_Multi.Text.TrimEnd
                X(I, 97) = 特別活動観点3TB_Multi.Text.TrimEnd
            End If
        Next I
    End Sub
End Class
