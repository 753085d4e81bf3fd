Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Sidou
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first-year counterpart of 成績2SET: 総合SW 0 adds the column to 成績1G, 1 adds it to 総合G.
    ''' </summary>
    Private Sub 成績1SET(ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        ' Only 0 and 1 do anything, because the two branches are separate tests, so any other 総合SW
        ' value returns without touching either grid. In this branch K is not changed, so it must
        ' already equal the index of the new column. Columns.Add appends at the end, so K should
        ' be the column count of 成績1G before the call.
        If 総合SW = 0 Then
            成績1G.Columns.Add("", IJ0)
            成績1G.Columns.Item(K).DividerWidth = IJ1
            成績1G.Columns.Item(K).Width = IJ2
            ' IJ3 and IJ4 are Object under Option Strict Off, so these comparisons are resolved at
            ' run time against whatever values were passed.
            If IJ3 = 0 Then
                成績1G.Columns.Item(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            ' The colour tests are independent Ifs rather than ElseIf; because the names all
            ' differ, at most one of them can match.
            If IJ4 = "WhiteSmoke" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If IJ4 = "Honeydew" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If IJ4 = "LavenderBlush" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If IJ4 = "MintCream" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If IJ4 = "LightCyan" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If IJ4 = "Azure" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.Azure
            End If
            ' LightYellow is the last colour tested; an unlisted name such as "White" leaves the
            ' back colour the grid applies by default.
            If IJ4 = "LightYellow" Then
                成績1G.Columns.Item(K).DefaultCellStyle.BackColor = Color.LightYellow
            End If
            成績1G.Columns.Item(K).SortMode = DataGridViewColumnSortMode.NotSortable
            ' IJ1 and IJ2 are used twice: as the divider width and the width above, and here as
            ' text checked for "+". A "+" here locks cell editing in this column.
            If IJ1.Contains("+") = True Then
                成績1G.Columns.Item(K).ReadOnly = True
            End If
            ' Frozen keeps the column in place during horizontal scrolling, and DataGridView also
            ' freezes every column displayed to its left.
            If IJ2.Contains("+") = True Then
                成績1G.Columns.Item(K).Frozen = True
            End If
        End If

        ' The 総合G branch uses KP rather than K as the column index, so its position is independent
        ' of the one used for 成績1G.
        If 総合SW = 1 Then
            ' The two long subject names are shortened before the 評定 test. Both short forms still
            ' contain 評定, so the branch below picks the same case either way.
            IJ0 = IJ0.Replace("技術家庭　評定", "技・家　評定")
            IJ0 = IJ0.Replace("保健体育　評定", "保・体　評定")
            If IJ0.CONTAINS("評定") = True Then
                総合G.Columns.Add("", "１年" + IJ0)
            Else
                総合G.Columns.Add("", "１年　" + IJ0)
            End If
            総合G.Columns.Item(KP).DividerWidth = IJ1
            総合G.Columns.Item(KP).Width = IJ2
            ' The same alignment and colour rules as in the 成績1G branch are applied here, to
            ' column KP of 総合G.
            If IJ3 = 0 Then
                総合G.Columns.Item(KP).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If IJ4 = "WhiteSmoke" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If IJ4 = "Honeydew" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If IJ4 = "LavenderBlush" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If IJ4 = "MintCream" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If IJ4 = "LightCyan" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If IJ4 = "Azure" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.Azure
            End If
            If IJ4 = "LightYellow" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.LightYellow
            End If
            総合G.Columns.Item(KP).SortMode = DataGridViewColumnSortMode.NotSortable
            ' The read-only and frozen flags come from the same "+" test on IJ1 and IJ2 as in the
            ' 成績1G branch.
            If IJ1.Contains("+") = True Then
                総合G.Columns.Item(KP).ReadOnly = True
            End If
            If IJ2.Contains("+") = True Then
                総合G.Columns.Item(KP).Frozen = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds and styles one column for second-year grades: 総合SW 0 adds it to 成績2G, 1 adds it to 総合G,
    ''' and any other value adds nothing.
    ''' </summary>
    Private Sub 成績2SET(ByVal IJ0 As Object, ByVal IJ1 As Object, ByVal IJ2 As Object, ByVal IJ3 As Object, ByVal IJ4 As Object, ByVal 総合SW As Object, ByVal KP As Object)
        ' K is never changed here, so the caller must set it to the index of the column this call
        ' adds.
        If 総合SW = 0 Then
            成績2G.Columns.Add("", IJ0)
            成績2G.Columns.Item(K).DividerWidth = IJ1
            成績2G.Columns.Item(K).Width = IJ2
            ' Only 0 forces left alignment; other values keep the grid's default.
            If IJ3 = 0 Then
                成績2G.Columns.Item(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            ' Only these seven colour names are recognised; any other IJ4 leaves the default back
            ' colour.
            If IJ4 = "WhiteSmoke" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            ' Each colour If is still tested after an earlier one has matched, though no later one
            ' can match again.
            If IJ4 = "Honeydew" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If IJ4 = "LavenderBlush" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If IJ4 = "MintCream" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If IJ4 = "LightCyan" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If IJ4 = "Azure" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.Azure
            End If
            If IJ4 = "LightYellow" Then
                成績2G.Columns.Item(K).DefaultCellStyle.BackColor = Color.LightYellow
            End If
            成績2G.Columns.Item(K).SortMode = DataGridViewColumnSortMode.NotSortable
            ' A "+" in IJ1 marks the column read-only, and one in IJ2 freezes it.
            If IJ1.Contains("+") = True Then
                成績2G.Columns.Item(K).ReadOnly = True
            End If
            ' Freezing this column also freezes every 成績2G column displayed to its left.
            If IJ2.Contains("+") = True Then
                成績2G.Columns.Item(K).Frozen = True
            End If
        End If

        ' KP, not K, must be the index of the column added to 総合G.
        If 総合SW = 1 Then
            ' The year-2 path shortens the same two subject names as 成績1SET does for year 1, so
            ' 総合G headers use the same short forms for both years.
            IJ0 = IJ0.Replace("技術家庭　評定", "技・家　評定")
            IJ0 = IJ0.Replace("保健体育　評定", "保・体　評定")
            If IJ0.CONTAINS("評定") = True Then
                総合G.Columns.Add("", "２年" + IJ0)
            Else
                総合G.Columns.Add("", "２年　" + IJ0)
            End If
            総合G.Columns.Item(KP).DividerWidth = IJ1
            総合G.Columns.Item(KP).Width = IJ2
            ' An IJ3 other than 0 leaves 総合G's default alignment for this column.
            If IJ3 = 0 Then
                総合G.Columns.Item(KP).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
            If IJ4 = "WhiteSmoke" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.WhiteSmoke
            End If
            If IJ4 = "Honeydew" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.Honeydew
            End If
            If IJ4 = "LavenderBlush" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.LavenderBlush
            End If
            If IJ4 = "MintCream" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.MintCream
            End If
            If IJ4 = "LightCyan" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.LightCyan
            End If
            If IJ4 = "Azure" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.Azure
            End If
            ' This is the last recognised colour; as in the other branches, an unmatched IJ4
            ' leaves the default back colour.
            If IJ4 = "LightYellow" Then
                総合G.Columns.Item(KP).DefaultCellStyle.BackColor = Color.LightYellow
            End If
            総合G.Columns.Item(KP).SortMode = DataGridViewColumnSortMode.NotSortable
            If IJ1.Contains("+") = True Then
                総合G.Columns.Item(KP).ReadOnly = True
            End If
            ' Freezing column KP of 総合G also freezes all 総合G columns shown to its left.
            If IJ2.Contains("+") = True Then
                総合G.Columns.Item(KP).Frozen = True
            End If
        End If

    End Sub
End Class
