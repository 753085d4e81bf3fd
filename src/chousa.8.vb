' Moves one student's record between row KN of the shared table X and the controls of this entry
' form, and supports navigation and input on it. DATALOAD copies the row's columns onto the
' screen, turning marker text into check states and columns 275 to 277 into one checked radio
' button per group. DATASAVE copies back by the same column layout, and rewrites a field derived
' from checks only when the screen no longer shows what DATALOAD read from it. Changing the
' student, or copying a date to everyone, always saves row KN first so the screen's edits are not
' lost. Combo lists are filled on click from the H and S tables, one handler keeps each check box
' pair exclusive, and another records each font size group's choice in RBTSW.
Imports VB = Microsoft.VisualBasic

Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Year y's nine T boxes start at column 44 + 46(y - 1) and its 37 K boxes at 53 + 46(y - 1);
    ''' DATASAVE computes the same columns in loops, so the two must change together.
    ''' </summary>
    Private Sub DATALOAD()
        ' Error trapping stays on until the end, so a step that raises an error does not abort the
        ' rest of the load.
        On Error Resume Next
        組TB.Text = X(KN, 1)
        番TB.Text = X(KN, 2)
        氏名.Text = X(KN, 3)
        ふりがな.Text = X(KN, 4)
        性別CB.Text = X(KN, 5)
        生年.Text = X(KN, 7)
        生月.Text = X(KN, 8)
        生日.Text = X(KN, 9)

        課程CB.Text = X(KN, 10)
        出願種別CB.Text = X(KN, 11)
        出願校CB.Text = X(KN, 12)
        受検学科CB.Text = X(KN, 13)

        コース.Text = X(KN, 14)
        受検番号TB.Text = X(KN, 15)
        一覧表番号TB.Text = X(KN, 16)
        卒年.Text = X(KN, 18)

        卒月.Text = X(KN, 19)
        卒日.Text = X(KN, 20)
        ' An empty era field clears both boxes. Text containing 令 checks 令和, and text containing 平
        ' checks 平成; that test comes second, so 平 wins when both characters appear.
        If X(KN, 17) <> "" Then
            If X(KN, 17).Contains("令") = True Then
                令和CHB.Checked = True
                平成CHB.Checked = False
            End If
            If X(KN, 17).Contains("平") = True Then
                平成CHB.Checked = True
                令和CHB.Checked = False
            End If
        Else
            令和CHB.Checked = False
            平成CHB.Checked = False
        End If
        If X(KN, 21) <> "" Then
            ' 卒 without 見 or 込 means graduated, while any 見 or 込 means expected, so "卒業見込" fails
            ' the first test and checks 卒見込CHB through the second.
            If X(KN, 21).Contains("卒") = True And X(KN, 21).Contains("見") = False And X(KN, 21).Contains("込") = False Then
                卒業CHB.Checked = True
                卒見込CHB.Checked = False
            End If
            If X(KN, 21).Contains("見") = True Or X(KN, 21).Contains("込") = True Then
                卒業CHB.Checked = False
                卒見込CHB.Checked = True
            End If
        Else
            卒業CHB.Checked = False
            卒見込CHB.Checked = False
        End If

        欠数1.Text = X(KN, 22)
        欠数2.Text = X(KN, 23)
        欠数3.Text = X(KN, 24)
        欠理由1.Text = X(KN, 25)
        欠理由2.Text = X(KN, 26)
        欠理由3.Text = X(KN, 27)

        ' 入 marks 転編入学 and any other non-empty text counts as 転学: "転学" checks 転学CHB, while "編入"
        ' checks 転編入学CHB.
        If X(KN, 32) <> "" Then
            If X(KN, 32).Contains("入") = True Then
                転編入学CHB.Checked = True
                転学CHB.Checked = False
            End If
            If X(KN, 32).Contains("入") = False Then
                転学CHB.Checked = True
                転編入学CHB.Checked = False
            End If
        Else
            転学CHB.Checked = False
            転編入学CHB.Checked = False
        End If
        転月.Text = X(KN, 30)
        転日.Text = X(KN, 31)
        転学名TB.Text = X(KN, 33)

        '支援チェック
        If X(KN, 34) = "" Then
            支援CHB.Checked = False
        Else
            ' Either of the two circle marks counts as yes; any other text, such as a cross,
            ' leaves the box unchecked.
            If X(KN, 34).Contains("○") = True Or X(KN, 34).Contains("〇") = True Then
                支援CHB.Checked = True
            Else
                支援CHB.Checked = False
            End If
        End If


        現住所TB.Text = X(KN, 36)
        学校名CB.Text = X(KN, 38)
        校長名CB.Text = X(KN, 40)

        記載年.Text = X(KN, 41)
        記載月.Text = X(KN, 42)
        記載日.Text = X(KN, 43)
        'A
        T101.Text = X(KN, 44)
        T102.Text = X(KN, 45)
        T103.Text = X(KN, 46)
        T104.Text = X(KN, 47)
        T105.Text = X(KN, 48)
        T106.Text = X(KN, 49)
        T107.Text = X(KN, 50)
        T108.Text = X(KN, 51)
        T109.Text = X(KN, 52)

        ' Year 2's T boxes start one 46-column year block later, 44 + 46 = 90.
        T201.Text = X(KN, 90)
        T202.Text = X(KN, 91)
        T203.Text = X(KN, 92)
        T204.Text = X(KN, 93)
        T205.Text = X(KN, 94)
        T206.Text = X(KN, 95)
        T207.Text = X(KN, 96)
        T208.Text = X(KN, 97)
        T209.Text = X(KN, 98)

        ' Year 3's T boxes start at 90 + 46 = 136.
        T301.Text = X(KN, 136)
        T302.Text = X(KN, 137)
        T303.Text = X(KN, 138)
        T304.Text = X(KN, 139)
        T305.Text = X(KN, 140)
        T306.Text = X(KN, 141)
        T307.Text = X(KN, 142)
        T308.Text = X(KN, 143)
        T309.Text = X(KN, 144)
        'K
        K101.Text = X(KN, 53)
        ' K1nn is column 52 + nn, so K101 to K137 fill columns 53 to 89, right after year 1's T
        ' boxes.
        K102.Text = X(KN, 54)
        K103.Text = X(KN, 55)
        K104.Text = X(KN, 56)
        K105.Text = X(KN, 57)
        K106.Text = X(KN, 58)
        K107.Text = X(KN, 59)
        K108.Text = X(KN, 60)
        K109.Text = X(KN, 61)
        K110.Text = X(KN, 62)
        K111.Text = X(KN, 63)
        K112.Text = X(KN, 64)
        K113.Text = X(KN, 65)
        K114.Text = X(KN, 66)
        K115.Text = X(KN, 67)
        K116.Text = X(KN, 68)
        K117.Text = X(KN, 69)
        K118.Text = X(KN, 70)
        K119.Text = X(KN, 71)
        K120.Text = X(KN, 72)
        K121.Text = X(KN, 73)
        K122.Text = X(KN, 74)
        K123.Text = X(KN, 75)
        K124.Text = X(KN, 76)
        K125.Text = X(KN, 77)
        K126.Text = X(KN, 78)
        K127.Text = X(KN, 79)
        K128.Text = X(KN, 80)
        K129.Text = X(KN, 81)
        K130.Text = X(KN, 82)
        K131.Text = X(KN, 83)
        K132.Text = X(KN, 84)
        K133.Text = X(KN, 85)
        K134.Text = X(KN, 86)
        K135.Text = X(KN, 87)
        K136.Text = X(KN, 88)
        K137.Text = X(KN, 89)

        ' Year 2's K boxes are 52 + 46 + nn, so K201 is 99 and K237 is 135.
        K201.Text = X(KN, 99)
        K202.Text = X(KN, 100)
        K203.Text = X(KN, 101)
        K204.Text = X(KN, 102)
        K205.Text = X(KN, 103)
        K206.Text = X(KN, 104)
        K207.Text = X(KN, 105)
        K208.Text = X(KN, 106)
        K209.Text = X(KN, 107)
        K210.Text = X(KN, 108)
        K211.Text = X(KN, 109)
        K212.Text = X(KN, 110)
        K213.Text = X(KN, 111)
        K214.Text = X(KN, 112)
        K215.Text = X(KN, 113)
        K216.Text = X(KN, 114)
        K217.Text = X(KN, 115)
        K218.Text = X(KN, 116)
        K219.Text = X(KN, 117)
        K220.Text = X(KN, 118)
        K221.Text = X(KN, 119)
        K222.Text = X(KN, 120)
        K223.Text = X(KN, 121)
        K224.Text = X(KN, 122)
        K225.Text = X(KN, 123)
        K226.Text = X(KN, 124)
        K227.Text = X(KN, 125)
        K228.Text = X(KN, 126)
        K229.Text = X(KN, 127)
        K230.Text = X(KN, 128)
        K231.Text = X(KN, 129)
        K232.Text = X(KN, 130)
        K233.Text = X(KN, 131)
        K234.Text = X(KN, 132)
        K235.Text = X(KN, 133)
        K236.Text = X(KN, 134)
        K237.Text = X(KN, 135)

        ' Year 3's K boxes are 52 + 92 + nn, which gives columns 145 to 181.
        K301.Text = X(KN, 145)
        K302.Text = X(KN, 146)
        K303.Text = X(KN, 147)
        K304.Text = X(KN, 148)
        K305.Text = X(KN, 149)
        K306.Text = X(KN, 150)
        K307.Text = X(KN, 151)
        K308.Text = X(KN, 152)
        K309.Text = X(KN, 153)
        K310.Text = X(KN, 154)
        K311.Text = X(KN, 155)
        K312.Text = X(KN, 156)
        K313.Text = X(KN, 157)
        K314.Text = X(KN, 158)
        K315.Text = X(KN, 159)
        K316.Text = X(KN, 160)
        K317.Text = X(KN, 161)
        K318.Text = X(KN, 162)
        K319.Text = X(KN, 163)
        K320.Text = X(KN, 164)
        K321.Text = X(KN, 165)
        K322.Text = X(KN, 166)
        K323.Text = X(KN, 167)
        K324.Text = X(KN, 168)
        K325.Text = X(KN, 169)
        K326.Text = X(KN, 170)
        K327.Text = X(KN, 171)
        K328.Text = X(KN, 172)
        K329.Text = X(KN, 173)
        K330.Text = X(KN, 174)
        K331.Text = X(KN, 175)
        K332.Text = X(KN, 176)
        K333.Text = X(KN, 177)
        K334.Text = X(KN, 178)
        K335.Text = X(KN, 179)
        K336.Text = X(KN, 180)
        K337.Text = X(KN, 181)

        'S
        SN1.Text = X(KN, 182)
        ' SNn is column 181 + n, so SN48 ends at 229, just before the activity texts.
        SN2.Text = X(KN, 183)
        SN3.Text = X(KN, 184)
        SN4.Text = X(KN, 185)
        SN5.Text = X(KN, 186)
        SN6.Text = X(KN, 187)
        SN7.Text = X(KN, 188)
        SN8.Text = X(KN, 189)
        SN9.Text = X(KN, 190)
        SN10.Text = X(KN, 191)
        SN11.Text = X(KN, 192)
        SN12.Text = X(KN, 193)
        SN13.Text = X(KN, 194)
        SN14.Text = X(KN, 195)
        SN15.Text = X(KN, 196)
        SN16.Text = X(KN, 197)
        SN17.Text = X(KN, 198)
        SN18.Text = X(KN, 199)
        SN19.Text = X(KN, 200)
        SN20.Text = X(KN, 201)
        SN21.Text = X(KN, 202)
        SN22.Text = X(KN, 203)
        SN23.Text = X(KN, 204)
        SN24.Text = X(KN, 205)
        SN25.Text = X(KN, 206)
        SN26.Text = X(KN, 207)
        SN27.Text = X(KN, 208)
        SN28.Text = X(KN, 209)
        SN29.Text = X(KN, 210)
        SN30.Text = X(KN, 211)
        SN31.Text = X(KN, 212)
        SN32.Text = X(KN, 213)
        SN33.Text = X(KN, 214)
        SN34.Text = X(KN, 215)
        SN35.Text = X(KN, 216)
        SN36.Text = X(KN, 217)
        SN37.Text = X(KN, 218)
        SN38.Text = X(KN, 219)
        SN39.Text = X(KN, 220)
        SN40.Text = X(KN, 221)
        SN41.Text = X(KN, 222)
        SN42.Text = X(KN, 223)
        SN43.Text = X(KN, 224)
        SN44.Text = X(KN, 225)
        SN45.Text = X(KN, 226)
        SN46.Text = X(KN, 227)
        SN47.Text = X(KN, 228)
        SN48.Text = X(KN, 229)

        '活動
        総合学習TB.Text = X(KN, 230)
        学級活動1TB.Text = X(KN, 231)
        学級活動2TB.Text = X(KN, 232)
        学級活動3TB.Text = X(KN, 233)
        生徒会1TB.Text = X(KN, 234)
        生徒会2TB.Text = X(KN, 235)
        生徒会3TB.Text = X(KN, 236)
        学校行事1TB.Text = X(KN, 237)
        学校行事2TB.Text = X(KN, 238)
        学校行事3TB.Text = X(KN, 239)
        その他1TB.Text = X(KN, 240)
        その他2TB.Text = X(KN, 241)
        その他3TB.Text = X(KN, 242)

        ' Behaviour columns 243 to 272 interleave the three years. Column 243 + 3(item - 1) +
        ' (year - 1) drives 行動 followed by the year digit and the two-digit item, so 246 is 行動102
        ' and 247 is 行動202. These checks have no separate empty test, because an empty field
        ' simply contains no mark.
        If X(KN, 243).Contains("○") = True Or X(KN, 243).Contains("〇") = True Then
            行動101.Checked = True
        Else
            行動101.Checked = False
        End If

        If X(KN, 244).Contains("○") = True Or X(KN, 244).Contains("〇") = True Then
            行動201.Checked = True
        Else
            行動201.Checked = False
        End If

        If X(KN, 245).Contains("○") = True Or X(KN, 245).Contains("〇") = True Then
            行動301.Checked = True
        Else
            行動301.Checked = False
        End If

        If X(KN, 246).Contains("○") = True Or X(KN, 246).Contains("〇") = True Then
            行動102.Checked = True
        Else
            行動102.Checked = False
        End If

        If X(KN, 247).Contains("○") = True Or X(KN, 247).Contains("〇") = True Then
            行動202.Checked = True
        Else
            行動202.Checked = False
        End If

        If X(KN, 248).Contains("○") = True Or X(KN, 248).Contains("〇") = True Then
            行動302.Checked = True
        Else
            行動302.Checked = False
        End If

        If X(KN, 249).Contains("○") = True Or X(KN, 249).Contains("〇") = True Then
            行動103.Checked = True
        Else
            行動103.Checked = False
        End If

        If X(KN, 250).Contains("○") = True Or X(KN, 250).Contains("〇") = True Then
            行動203.Checked = True
        Else
            行動203.Checked = False
        End If

        If X(KN, 251).Contains("○") = True Or X(KN, 251).Contains("〇") = True Then
            行動303.Checked = True
        Else
            行動303.Checked = False
        End If

        If X(KN, 252).Contains("○") = True Or X(KN, 252).Contains("〇") = True Then
            行動104.Checked = True
        Else
            行動104.Checked = False
        End If

        If X(KN, 253).Contains("○") = True Or X(KN, 253).Contains("〇") = True Then
            行動204.Checked = True
        Else
            行動204.Checked = False
        End If

        If X(KN, 254).Contains("○") = True Or X(KN, 254).Contains("〇") = True Then
            行動304.Checked = True
        Else
            行動304.Checked = False
        End If

        If X(KN, 255).Contains("○") = True Or X(KN, 255).Contains("〇") = True Then
            行動105.Checked = True
        Else
            行動105.Checked = False
        End If

        If X(KN, 256).Contains("○") = True Or X(KN, 256).Contains("〇") = True Then
            行動205.Checked = True
        Else
            行動205.Checked = False
        End If

        If X(KN, 257).Contains("○") = True Or X(KN, 257).Contains("〇") = True Then
            行動305.Checked = True
        Else
            行動305.Checked = False
        End If

        If X(KN, 258).Contains("○") = True Or X(KN, 258).Contains("〇") = True Then
            行動106.Checked = True
        Else
            行動106.Checked = False
        End If

        If X(KN, 259).Contains("○") = True Or X(KN, 259).Contains("〇") = True Then
            行動206.Checked = True
        Else
            行動206.Checked = False
        End If

        If X(KN, 260).Contains("○") = True Or X(KN, 260).Contains("〇") = True Then
            行動306.Checked = True
        Else
            行動306.Checked = False
        End If

        If X(KN, 261).Contains("○") = True Or X(KN, 261).Contains("〇") = True Then
            行動107.Checked = True
        Else
            行動107.Checked = False
        End If

        If X(KN, 262).Contains("○") = True Or X(KN, 262).Contains("〇") = True Then
            行動207.Checked = True
        Else
            行動207.Checked = False
        End If

        If X(KN, 263).Contains("○") = True Or X(KN, 263).Contains("〇") = True Then
            行動307.Checked = True
        Else
            行動307.Checked = False
        End If

        If X(KN, 264).Contains("○") = True Or X(KN, 264).Contains("〇") = True Then
            行動108.Checked = True
        Else
            行動108.Checked = False
        End If

        If X(KN, 265).Contains("○") = True Or X(KN, 265).Contains("〇") = True Then
            行動208.Checked = True
        Else
            行動208.Checked = False
        End If

        If X(KN, 266).Contains("○") = True Or X(KN, 266).Contains("〇") = True Then
            行動308.Checked = True
        Else
            行動308.Checked = False
        End If

        If X(KN, 267).Contains("○") = True Or X(KN, 267).Contains("〇") = True Then
            行動109.Checked = True
        Else
            行動109.Checked = False
        End If

        If X(KN, 268).Contains("○") = True Or X(KN, 268).Contains("〇") = True Then
            行動209.Checked = True
        Else
            行動209.Checked = False
        End If

        If X(KN, 269).Contains("○") = True Or X(KN, 269).Contains("〇") = True Then
            行動309.Checked = True
        Else
            行動309.Checked = False
        End If

        If X(KN, 270).Contains("○") = True Or X(KN, 270).Contains("〇") = True Then
            行動110.Checked = True
        Else
            行動110.Checked = False
        End If

        If X(KN, 271).Contains("○") = True Or X(KN, 271).Contains("〇") = True Then
            行動210.Checked = True
        Else
            行動210.Checked = False
        End If

        If X(KN, 272).Contains("○") = True Or X(KN, 272).Contains("〇") = True Then
            行動310.Checked = True
        Else
            行動310.Checked = False
        End If

        '参考事項
        参考事項TB.Text = X(KN, 273)


        '総評タブ
        RBTSW(1) = X(KN, 275)
        'ラジオボタン初期値
        If RBTSW(1) <> "8" And RBTSW(1) <> "9" And RBTSW(1) <> "10" And RBTSW(1) <> "11" And RBTSW(1) <> "12" Then
            ' Any value outside 8 to 12, including an empty field, falls back to 8, so exactly one
            ' of the five tests below matches.
            RBTSW(1) = "8"
        End If

        ' Checking a button fires RBT_CheckedChanged, which stores that button's own text back
        ' into RBTSW(1).
        If RBTSW(1) = "8" Then RBT0.Checked = True
        If RBTSW(1) = "9" Then RBT1.Checked = True
        If RBTSW(1) = "10" Then RBT2.Checked = True
        If RBTSW(1) = "11" Then RBT3.Checked = True
        If RBTSW(1) = "12" Then RBT4.Checked = True


        ' The second group accepts 7 to 11 instead of 8 to 12, but its fallback is still 8, which
        ' selects RBT21 and not the group's first button.
        RBTSW(2) = X(KN, 276)
        'ラジオボタン初期値
        If RBTSW(2) <> "7" And RBTSW(2) <> "8" And RBTSW(2) <> "9" And RBTSW(2) <> "10" And RBTSW(2) <> "11" Then
            RBTSW(2) = "8"
        End If

        If RBTSW(2) = "7" Then RBT20.Checked = True
        If RBTSW(2) = "8" Then RBT21.Checked = True
        If RBTSW(2) = "9" Then RBT22.Checked = True
        If RBTSW(2) = "10" Then RBT23.Checked = True
        If RBTSW(2) = "11" Then RBT24.Checked = True


        ' The third group follows the first group's rule: values 8 to 12, with a fallback of 8.
        RBTSW(3) = X(KN, 277)
        'ラジオボタン初期値
        If RBTSW(3) <> "8" And RBTSW(3) <> "9" And RBTSW(3) <> "10" And RBTSW(3) <> "11" And RBTSW(3) <> "12" Then
            RBTSW(3) = "8"
        End If

        If RBTSW(3) = "8" Then RBT30.Checked = True
        If RBTSW(3) = "9" Then RBT31.Checked = True
        If RBTSW(3) = "10" Then RBT32.Checked = True
        If RBTSW(3) = "11" Then RBT33.Checked = True
        If RBTSW(3) = "12" Then RBT34.Checked = True


        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' The inverse of DATALOAD for student KN; -1 saves nothing. A check box or radio group writes
    ''' its field only when it no longer shows what DATALOAD derived from it, so a field the screen
    ''' shows unchanged keeps its text and the change check sees no edit.
    ''' </summary>
    Private Sub DATASAVE(ByVal E As Object)
        ' E is used only for this comparison, and each call in this file passes 0.
        If E = -1 Then Exit Sub
        ' Plain text fields are copied back unconditionally to the columns DATALOAD read from.
        ' Columns 6, 28, 29, 35, 37, 39 and 274 are neither read nor written by this pair.
        X(KN, 1) = 組TB.Text
        X(KN, 2) = 番TB.Text
        X(KN, 3) = 氏名.Text
        X(KN, 4) = ふりがな.Text
        X(KN, 5) = 性別CB.Text
        X(KN, 7) = 生年.Text
        X(KN, 8) = 生月.Text
        X(KN, 9) = 生日.Text
        X(KN, 10) = 課程CB.Text
        X(KN, 11) = 出願種別CB.Text
        X(KN, 12) = 出願校CB.Text
        X(KN, 13) = 受検学科CB.Text
        X(KN, 14) = コース.Text
        X(KN, 15) = 受検番号TB.Text
        X(KN, 16) = 一覧表番号TB.Text
        X(KN, 18) = 卒年.Text
        X(KN, 19) = 卒月.Text
        X(KN, 20) = 卒日.Text
        ' The right-hand sides rebuild what DATALOAD showed: 令和 only for 令 without 平, and 平成 for
        ' any 平. For example, if the field is "平成" and the user checks 令和, the pair handler clears
        ' 平成, both comparisons differ, and the field becomes "令和". Boxes left as loaded keep the
        ' original text.
        If 令和CHB.Checked <> (InStr(X(KN, 17), "令") > 0 And Not InStr(X(KN, 17), "平") > 0) Or 平成CHB.Checked <> (InStr(X(KN, 17), "平") > 0) Then
            ' The field is emptied first so that unchecking both boxes leaves it empty; 令和 is
            ' tested last and wins if both are checked.
            X(KN, 17) = ""
            If 平成CHB.Checked = True Then X(KN, 17) = "平成"
            If 令和CHB.Checked = True Then X(KN, 17) = "令和"
        End If
        ' Example: a field "見込" gives 見込 True and a derived 卒業 of False. If 卒見込CHB is still
        ' checked, nothing is written, so the text stays "見込" and is not replaced by "卒業見込".
        Dim 見込 As Boolean = InStr(X(KN, 21), "見") > 0 Or InStr(X(KN, 21), "込") > 0
        If 卒業CHB.Checked <> (InStr(X(KN, 21), "卒") > 0 And Not 見込) Or 卒見込CHB.Checked <> 見込 Then
            X(KN, 21) = ""
            If 卒業CHB.Checked = True Then X(KN, 21) = "卒業"
            If 卒見込CHB.Checked = True Then X(KN, 21) = "卒業見込"
        End If
        X(KN, 22) = 欠数1.Text
        X(KN, 23) = 欠数2.Text
        X(KN, 24) = 欠数3.Text
        X(KN, 25) = 欠理由1.Text
        X(KN, 26) = 欠理由2.Text
        X(KN, 27) = 欠理由3.Text
        X(KN, 30) = 転月.Text
        X(KN, 31) = 転日.Text
        ' 転学 is derived as non-empty text without 入, as in DATALOAD; writing "転編入学" keeps the 入
        ' that a later load looks for.
        If 転編入学CHB.Checked <> (InStr(X(KN, 32), "入") > 0) Or 転学CHB.Checked <> (X(KN, 32) <> "" And Not InStr(X(KN, 32), "入") > 0) Then
            X(KN, 32) = ""
            If 転学CHB.Checked = True Then X(KN, 32) = "転学"
            If 転編入学CHB.Checked = True Then X(KN, 32) = "転編入学"
        End If
        X(KN, 33) = 転学名TB.Text
        ' Only the circle mark or an empty string is ever written here. A field holding other text
        ' that shows as unchecked keeps that text while the box stays unchecked.
        If 支援CHB.Checked <> (InStr(X(KN, 34), "○") > 0 Or InStr(X(KN, 34), "〇") > 0) Then
            X(KN, 34) = IIf(支援CHB.Checked, "○", "")
        End If
        X(KN, 36) = 現住所TB.Text
        X(KN, 38) = 学校名CB.Text
        X(KN, 40) = 校長名CB.Text
        X(KN, 41) = 記載年.Text
        X(KN, 42) = 記載月.Text
        X(KN, 43) = 記載日.Text
        ' T1nn, K1nn and so on, by the index rules of DATALOAD: each year's block is 46 fields wide.
        For Y As Integer = 1 To 3
            For N As Integer = 1 To 9
                ' The name "T" & Y & "0" & N gives T205 for Y = 2 and N = 5, written to column 43
                ' + 46 + 5 = 94, as in DATALOAD. Panel5.Controls finds a name only among Panel5's
                ' direct children, so each box must sit directly on Panel5.
                X(KN, 43 + (Y - 1) * 46 + N) = Panel5.Controls("T" & Y & "0" & N).Text
            Next
            For N As Integer = 1 To 37
                ' Y * 100 + N forms the three digits: Y = 3 and N = 7 give K307, at column 52 + 92
                ' + 7 = 151.
                X(KN, 52 + (Y - 1) * 46 + N) = Panel5.Controls("K" & (Y * 100 + N)).Text
            Next
        Next
        For N As Integer = 1 To 48
            ' SNn goes to column 181 + n, which covers 182 to 229.
            X(KN, 181 + N) = Panel5.Controls("SN" & N).Text
        Next
        X(KN, 230) = 総合学習TB.Text
        X(KN, 231) = 学級活動1TB.Text
        X(KN, 232) = 学級活動2TB.Text
        X(KN, 233) = 学級活動3TB.Text
        X(KN, 234) = 生徒会1TB.Text
        X(KN, 235) = 生徒会2TB.Text
        X(KN, 236) = 生徒会3TB.Text
        X(KN, 237) = 学校行事1TB.Text
        X(KN, 238) = 学校行事2TB.Text
        X(KN, 239) = 学校行事3TB.Text
        X(KN, 240) = その他1TB.Text
        X(KN, 241) = その他2TB.Text
        X(KN, 242) = その他3TB.Text
        For C As Integer = 243 To 272
            ' This decodes the interleaved order. C = 247 gives (4 Mod 3) + 1 = 2 for the year and
            ' 4 \ 3 + 1 = 2, formatted "02", for the item, so the box is 行動202, matching DATALOAD.
            Dim 行動 As CheckBox = Panel5.Controls("行動" & ((C - 243) Mod 3 + 1) & Format((C - 243) \ 3 + 1, "00"))
            ' As with the support box, only a disagreement with the shown state rewrites the
            ' field, so unchanged non-circle text survives.
            If 行動.Checked <> (InStr(X(KN, C), "○") > 0 Or InStr(X(KN, C), "〇") > 0) Then
                X(KN, C) = IIf(行動.Checked, "○", "")
            End If
        Next
        X(KN, 273) = 参考事項TB.Text
        ' The font size of each free-text area is the text of its checked button. DATALOAD shows an
        ' empty or unknown size as "8", so only a button other than that one changes the field.
        Dim 組 As RadioButton()() = {New RadioButton() {RBT0, RBT1, RBT2, RBT3, RBT4},
                                     New RadioButton() {RBT20, RBT21, RBT22, RBT23, RBT24},
                                     New RadioButton() {RBT30, RBT31, RBT32, RBT33, RBT34}}
        For N As Integer = 0 To 2
            ' 表示 repeats DATALOAD's fallback: it is the field's own text if a button in the group
            ' carries that text, and "8" otherwise.
            Dim 表示 As String = "8"
            For Each RB As RadioButton In 組(N)
                If RB.Text = X(KN, 275 + N) Then 表示 = RB.Text
            Next
            For Each RB As RadioButton In 組(N)
                ' Example: an empty field shows as 8. If that button stays checked, the field
                ' stays empty; checking the button whose text is 10 writes "10".
                If RB.Checked = True And RB.Text <> 表示 Then X(KN, 275 + N) = RB.Text
            Next
        Next
    End Sub

    ''' <summary>
    ''' Moves to the student whose number NUD1 or NUD2 shows: the current one is saved first, and
    ''' both boxes then show the new number.
    ''' </summary>
    Private Sub 生徒移動(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD1.KeyUp, NUD1.Leave, NUD1.MouseUp, NUD2.KeyUp, NUD2.Leave, NUD2.MouseUp
        ' Val reads the leading number of the text, so text that is not a number gives 0, which
        ' the range test then rejects.
        Dim N As Integer = Val(CType(sender, NumericUpDown).Text)
        ' Rows 1 to 1000 hold students. The current number is ignored, so a Leave or MouseUp
        ' without a change does not save and reload.
        If N < 1 Or N > 1000 Or N = KN Then Exit Sub
        ' This must run before KN changes, or the screen would be written into the new student's
        ' row.
        DATASAVE(0)
        KN = N
        ' Both boxes are synced so either one shows the current student. This handler is not
        ' attached to ValueChanged, so setting Value does not call it again.
        NUD1.Value = KN
        NUD2.Value = KN
        DATALOAD()
    End Sub

    ''' <summary>
    ''' DATALOAD sets 氏名.Text, so this copy also follows every change of student.
    ''' </summary>
    Private Sub 氏名_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 氏名.TextChanged
        氏名2TB.Text = 氏名.Text
    End Sub

    ''' <summary>
    ''' Enter moves on to the next field in tab order.
    ''' </summary>
    Private Sub 次欄KD(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles K101.KeyDown, K102.KeyDown, K103.KeyDown, K104.KeyDown, K105.KeyDown, K106.KeyDown, K107.KeyDown, K108.KeyDown, K109.KeyDown, K110.KeyDown, _
            K111.KeyDown, K112.KeyDown, K113.KeyDown, K114.KeyDown, K115.KeyDown, K116.KeyDown, K117.KeyDown, K118.KeyDown, K119.KeyDown, K120.KeyDown, _
            K121.KeyDown, K122.KeyDown, K123.KeyDown, K124.KeyDown, K125.KeyDown, K126.KeyDown, K127.KeyDown, K128.KeyDown, K129.KeyDown, K130.KeyDown, _
            K131.KeyDown, K132.KeyDown, K133.KeyDown, K134.KeyDown, K135.KeyDown, K136.KeyDown, K137.KeyDown, K201.KeyDown, K202.KeyDown, K203.KeyDown, _
            K204.KeyDown, K205.KeyDown, K206.KeyDown, K207.KeyDown, K208.KeyDown, K209.KeyDown, K210.KeyDown, K211.KeyDown, K212.KeyDown, K213.KeyDown, _
            K214.KeyDown, K215.KeyDown, K216.KeyDown, K217.KeyDown, K218.KeyDown, K219.KeyDown, K220.KeyDown, K221.KeyDown, K222.KeyDown, K223.KeyDown, _
            K224.KeyDown, K225.KeyDown, K226.KeyDown, K227.KeyDown, K228.KeyDown, K229.KeyDown, K230.KeyDown, K231.KeyDown, K232.KeyDown, K233.KeyDown, _
            K234.KeyDown, K235.KeyDown, K236.KeyDown, K237.KeyDown, K301.KeyDown, K302.KeyDown, K303.KeyDown, K304.KeyDown, K305.KeyDown, K306.KeyDown, _
            K307.KeyDown, K308.KeyDown, K309.KeyDown, K310.KeyDown, K311.KeyDown, K312.KeyDown, K313.KeyDown, K314.KeyDown, K315.KeyDown, K316.KeyDown, _
            K317.KeyDown, K318.KeyDown, K319.KeyDown, K320.KeyDown, K321.KeyDown, K322.KeyDown, K323.KeyDown, K324.KeyDown, K325.KeyDown, K326.KeyDown, _
            K327.KeyDown, K328.KeyDown, K329.KeyDown, K330.KeyDown, K331.KeyDown, K332.KeyDown, K333.KeyDown, K334.KeyDown, K335.KeyDown, K336.KeyDown, _
            K337.KeyDown, T101.KeyDown, T102.KeyDown, T103.KeyDown, T104.KeyDown, T105.KeyDown, T106.KeyDown, T107.KeyDown, T108.KeyDown, T109.KeyDown, _
            T201.KeyDown, T202.KeyDown, T203.KeyDown, T204.KeyDown, T205.KeyDown, T206.KeyDown, T207.KeyDown, T208.KeyDown, T209.KeyDown, T301.KeyDown, _
            T302.KeyDown, T303.KeyDown, T304.KeyDown, T305.KeyDown, T306.KeyDown, T307.KeyDown, T308.KeyDown, T309.KeyDown, SN1.KeyDown, SN2.KeyDown, _
            SN3.KeyDown, SN4.KeyDown, SN5.KeyDown, SN6.KeyDown, SN7.KeyDown, SN8.KeyDown, SN9.KeyDown, SN10.KeyDown, SN11.KeyDown, SN12.KeyDown, _
            SN13.KeyDown, SN14.KeyDown, SN15.KeyDown, SN16.KeyDown, SN17.KeyDown, SN18.KeyDown, SN19.KeyDown, SN20.KeyDown, SN21.KeyDown, SN22.KeyDown, _
            SN23.KeyDown, SN24.KeyDown, SN25.KeyDown, SN26.KeyDown, SN27.KeyDown, SN28.KeyDown, SN29.KeyDown, SN30.KeyDown, SN31.KeyDown, SN32.KeyDown, _
            SN33.KeyDown, SN34.KeyDown, SN35.KeyDown, SN36.KeyDown, SN37.KeyDown, SN38.KeyDown, SN39.KeyDown, SN40.KeyDown, SN41.KeyDown, SN42.KeyDown, _
            SN43.KeyDown, SN44.KeyDown, SN45.KeyDown, SN46.KeyDown, SN47.KeyDown, SN48.KeyDown, ふりがな.KeyDown, コース.KeyDown, 一覧表番号TB.KeyDown, 中学住所1.KeyDown, _
            中学住所2.KeyDown, 中学名.KeyDown, 中学電話番号.KeyDown, 出願校CB.KeyDown, 出願種別CB.KeyDown, 卒年.KeyDown, 卒月.KeyDown, 卒日.KeyDown, 印鑑TB2.KeyDown, 印鑑TB3.KeyDown, _
            印鑑TB4.KeyDown, 受検学科CB.KeyDown, 受検番号TB.KeyDown, 性別CB.KeyDown, 校長.KeyDown, 校長名CB.KeyDown, 欠数1.KeyDown, 欠数2.KeyDown, 欠数3.KeyDown, 氏名.KeyDown, _
            生年.KeyDown, 生月.KeyDown, 生日.KeyDown, 記載年.KeyDown, 記載月.KeyDown, 記載日.KeyDown, 課程CB.KeyDown, 転学名TB.KeyDown, 転月.KeyDown, 転日.KeyDown, _
            郵便1.KeyDown, 郵便2.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Moves forward among tab stops, including controls nested in containers, and
                ' wraps from the last control back to the first.
                SelectNextControl(sender, True, True, True, True)
        End Select
    End Sub

    ''' <summary>
    ''' Fills a combo box's list with the non-empty values, keeping the text it shows.
    ''' </summary>
    Private Sub 候補セット(ByVal CB As ComboBox, ByVal ParamArray 候補() As String)
        ' The shown text is kept aside because clearing Items can also clear what a combo box
        ' displays.
        Dim 表示 As String = CB.Text
        CB.Items.Clear()
        For Each S As String In 候補
            ' Empty entries and Nothing, which VB compares equal to "", are skipped; a repeated
            ' value is added once, at its first position.
            If S <> "" AndAlso Not CB.Items.Contains(S) Then CB.Items.Add(S)
        Next
        CB.Text = 表示
    End Sub

    Private Sub 性別CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 性別CB.Click
        候補セット(性別CB, "男", "女")
    End Sub

    ''' <summary>
    ''' Only column 1 of rows 1 to 3 of H課程 is offered; 出願種別CB below uses rows 1 to 5 of H出願 the
    ''' same way.
    ''' </summary>
    Private Sub 課程CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 課程CB.Click
        候補セット(課程CB, H課程(1, 1), H課程(2, 1), H課程(3, 1))
    End Sub

    Private Sub 出願種別CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 出願種別CB.Click
        候補セット(出願種別CB, H出願(1, 1), H出願(2, 1), H出願(3, 1), H出願(4, 1), H出願(5, 1))
    End Sub

    Private Sub 出願校CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 出願校CB.Click
        ' 高校(99) has 100 slots, indices 0 to 99, one for each of H高校 rows 1 to 100.
        Dim 高校(99) As String
        For N As Integer = 1 To 100
            高校(N - 1) = H高校(N, 1)
        Next
        候補セット(出願校CB, 高校)
    End Sub

    ''' <summary>
    ''' The 学科 registered for the chosen high school; an entry "学科/コース" holds its course.
    ''' </summary>
    Private Sub 受検学科CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 受検学科CB.Click
        Dim 学科(9) As String
        For N As Integer = 1 To 100
            ' The empty test stops an empty 出願校CB from matching an empty row. Columns 2 to 11 of
            ' the first matching row become the list; if no row matches, every slot stays Nothing
            ' and the list ends up empty.
            If H高校(N, 1) <> "" And H高校(N, 1) = 出願校CB.Text Then
                For J2 As Integer = 2 To 11
                    学科(J2 - 2) = H高校(N, J2)
                Next
                Exit For
            End If
        Next
        候補セット(受検学科CB, 学科)
    End Sub

    Private Sub 受検学科CB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 受検学科CB.SelectedIndexChanged
        ' -1 means no item is selected, and SelectedItem would then be Nothing.
        If 受検学科CB.SelectedIndex < 0 Then Exit Sub
        ' Example: "普通/理数" puts 理数 into コース and leaves 普通 in the combo box, while an entry without
        ' a slash clears コース.
        Dim 学科() As String = 受検学科CB.SelectedItem.ToString.Split("/"c)
        If 学科.Length > 1 Then
            コース.Text = 学科(1)
            受検学科CB.Text = 学科(0)
        Else
            コース.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The lists come from S中学名 and S校長 through the ParamArray of 候補セット.
    ''' </summary>
    Private Sub 学校名CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 学校名CB.Click
        候補セット(学校名CB, S中学名)
    End Sub

    Private Sub 校長名CB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 校長名CB.Click
        候補セット(校長名CB, S校長)
    End Sub

    ''' <summary>
    ''' 全員4BT: the 卒業 date of the screen (年号, 年, 月, 日) goes to every student with a name;
    ''' 全員3BT does the same with the 記載 date.
    ''' </summary>
    Private Sub 全員BT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 全員4BT.Click, 全員3BT.Click
        ' Saving first puts the screen's dates into row KN, which is the source of the copy.
        DATASAVE(0)
        ' Columns 17 to 20 are the era and the 卒 year, month and day; columns 41 to 43 are the 記載
        ' year, month and day.
        Dim 始 As Integer = IIf(sender Is 全員4BT, 17, 41)
        Dim 終 As Integer = IIf(sender Is 全員4BT, 20, 43)
        For N As Integer = 1 To 1000
            ' A row counts only when its name in column 3 has non-blank text; row KN is copied
            ' onto itself unchanged.
            If Trim(X(N, 3)) <> "" Then
                For C As Integer = 始 To 終
                    X(N, C) = X(KN, C)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Of each pair 令和/平成, 卒業/卒見込 and 転編入学/転学 only one stays checked.
    ''' </summary>
    Private Sub 対CHB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 令和CHB.CheckedChanged, 平成CHB.CheckedChanged, 卒業CHB.CheckedChanged, 卒見込CHB.CheckedChanged, 転編入学CHB.CheckedChanged, 転学CHB.CheckedChanged
        ' Only a box turning on acts. Clearing its partner fires this handler again with Checked
        ' False, which returns at once, so there is no loop, and both boxes of a pair may still be
        ' off.
        If CType(sender, CheckBox).Checked = False Then Exit Sub
        If sender Is 令和CHB Then 平成CHB.Checked = False
        If sender Is 平成CHB Then 令和CHB.Checked = False
        If sender Is 卒業CHB Then 卒見込CHB.Checked = False
        If sender Is 卒見込CHB Then 卒業CHB.Checked = False
        If sender Is 転編入学CHB Then 転学CHB.Checked = False
        If sender Is 転学CHB Then 転編入学CHB.Checked = False
    End Sub

    ''' <summary>
    ''' The checked font size of each group is kept in RBTSW(1 to 3), which 情報保管 saves.
    ''' </summary>
    Private Sub RBT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBT0.CheckedChanged, RBT1.CheckedChanged, RBT2.CheckedChanged, RBT3.CheckedChanged, RBT4.CheckedChanged, RBT20.CheckedChanged, RBT21.CheckedChanged, RBT22.CheckedChanged, RBT23.CheckedChanged, RBT24.CheckedChanged, RBT30.CheckedChanged, RBT31.CheckedChanged, RBT32.CheckedChanged, RBT33.CheckedChanged, RBT34.CheckedChanged
        ' Every button that changes fires this handler, including the one being unchecked; only
        ' the newly checked one is recorded.
        Dim RB As RadioButton = sender
        If RB.Checked = False Then Exit Sub
        ' The group is identified by the button's direct parent, with Panel1, Panel2 and Panel3
        ' mapping to RBTSW(1), RBTSW(2) and RBTSW(3).
        If RB.Parent Is Panel1 Then RBTSW(1) = RB.Text
        If RB.Parent Is Panel2 Then RBTSW(2) = RB.Text
        If RB.Parent Is Panel3 Then RBTSW(3) = RB.Text
    End Sub

End Class
