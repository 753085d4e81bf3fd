Option Strict On

Partial Public Class Sidou
    Inherits Form


    ''' <summary>
    ''' Copies row KN of X into the form controls. Each year's subject marks sit in a block of 46
    ''' columns starting at 101, 201 and 301. The layout codes in columns 545 to 550 are normalised
    ''' and written back into X, so anything later taken from X carries the defaults.
    ''' </summary>
    Private Sub DATALOAD()

        ' While this is in force, a failing read or assignment is skipped and the next line runs.
        ' A control whose source fails keeps the text it showed before rather than being cleared.
        On Error Resume Next

        ' Column 1 is overwritten with the row index, so after loading it always equals KN
        ' whatever was stored there.
        X(KN, 1) = KN.ToString
        氏名TB.Text = X(KN, 2)
        氏名2TB.Text = X(KN, 2)
        氏名3TB.Text = X(KN, 2)
        氏名裏TB.Text = X(KN, 2)
        ふりがなTB.Text = X(KN, 3)
        学級1TB.Text = X(KN, 4)
        学級2TB.Text = X(KN, 6)
        学級3TB.Text = X(KN, 8)
        学級表1TB.Text = X(KN, 4)
        学級表2TB.Text = X(KN, 6)
        学級表3TB.Text = X(KN, 8)
        番号1TB.Text = X(KN, 5)
        番号2TB.Text = X(KN, 7)
        番号3TB.Text = X(KN, 9)
        番号表1TB.Text = X(KN, 5)
        番号表2TB.Text = X(KN, 7)
        番号表3TB.Text = X(KN, 9)
        性別CB.Text = X(KN, 10)
        生年号TB.Text = X(KN, 11)
        生年TB.Text = X(KN, 12)
        生月TB.Text = X(KN, 13)
        生日TB.Text = X(KN, 14)
        生徒住所1TB.Text = X(KN, 16)
        生徒住所2TB.Text = X(KN, 17)
        ' Only the exact string "1" checks the box; empty or any other value leaves it unchecked.
        If X(KN, 501) = "1" Then
            変更住所CHB.Checked = True
        Else
            変更住所CHB.Checked = False
        End If
        保護者氏名TB.Text = X(KN, 19)
        保護者ふりTB.Text = X(KN, 20)
        保護者住所1TB.Text = X(KN, 22)
        保護者住所2TB.Text = X(KN, 23)
        入学前経歴TB_Multi.Text = X(KN, 25)
        入学年号TB.Text = X(KN, 27)
        入学年TB.Text = X(KN, 28)
        入学月TB.Text = X(KN, 29)
        入学日TB.Text = X(KN, 30)
        編入学年TB.Text = X(KN, 31)
        入学事由TB_Multi.Text = X(KN, 32)
        転入学年号TB.Text = X(KN, 36)
        転入学年TB.Text = X(KN, 37)
        転入学月TB.Text = X(KN, 38)
        転入学日TB.Text = X(KN, 39)
        転入学学年TB.Text = X(KN, 40)
        転入学校TB.Text = X(KN, 41)
        転入学所在地TB.Text = X(KN, 42)
        転入学事由TB.Text = X(KN, 43)
        転退CB.Text = X(KN, 44)
        転学年号TB.Text = X(KN, 45)
        転学年TB.Text = X(KN, 46)
        転学月TB.Text = X(KN, 47)
        転学日TB.Text = X(KN, 48)
        退学年号TB.Text = X(KN, 49)
        退学年TB.Text = X(KN, 50)
        退学月TB.Text = X(KN, 51)
        退学日TB.Text = X(KN, 52)
        転学先学年TB.Text = X(KN, 53)
        転学先学校TB.Text = X(KN, 54)
        転学退学所在地TB.Text = X(KN, 55)
        転学退学事由TB.Text = X(KN, 56)
        卒業年号TB.Text = X(KN, 57)
        卒業年TB.Text = X(KN, 58)
        卒業月TB.Text = X(KN, 59)
        卒業日TB.Text = X(KN, 60)
        進学就職事由TB_Multi.Text = X(KN, 63)
        年度年号1TB.Text = X(KN, 64)
        年度年1TB.Text = X(KN, 65)
        校長1TB.Text = X(KN, 66)
        校長期間1TB.Text = X(KN, 67)
        校長11TB.Text = X(KN, 68)
        校長期間11TB.Text = X(KN, 69)
        担任1TB.Text = X(KN, 70)
        担任期間1TB.Text = X(KN, 71)
        担任11TB.Text = X(KN, 72)
        担任期間11TB.Text = X(KN, 73)
        年度年号2TB.Text = X(KN, 74)
        年度年2TB.Text = X(KN, 75)
        校長2TB.Text = X(KN, 76)
        校長期間2TB.Text = X(KN, 77)
        校長22TB.Text = X(KN, 78)
        校長期間22TB.Text = X(KN, 79)
        担任2TB.Text = X(KN, 80)
        担任期間2TB.Text = X(KN, 81)
        担任22TB.Text = X(KN, 82)
        担任期間22TB.Text = X(KN, 83)
        年度年号3TB.Text = X(KN, 84)
        年度年3TB.Text = X(KN, 85)
        校長3TB.Text = X(KN, 86)
        校長期間3TB.Text = X(KN, 87)
        校長33TB.Text = X(KN, 88)
        校長期間33TB.Text = X(KN, 89)
        担任3TB.Text = X(KN, 90)
        担任期間3TB.Text = X(KN, 91)
        担任33TB.Text = X(KN, 92)
        担任期間33TB.Text = X(KN, 93)

        必評11.Text = X(KN, 101)
        必観101.Text = X(KN, 102)
        必観102.Text = X(KN, 103)
        必観103.Text = X(KN, 104)
        必観104.Text = X(KN, 105)
        必観105.Text = X(KN, 106)
        必評12.Text = X(KN, 107)
        必観106.Text = X(KN, 108)
        必観107.Text = X(KN, 109)
        必観108.Text = X(KN, 110)
        必観109.Text = X(KN, 111)
        必評13.Text = X(KN, 112)
        必観110.Text = X(KN, 113)
        必観111.Text = X(KN, 114)
        必観112.Text = X(KN, 115)
        必観113.Text = X(KN, 116)
        必評14.Text = X(KN, 117)
        必観114.Text = X(KN, 118)
        必観115.Text = X(KN, 119)
        必観116.Text = X(KN, 120)
        必観117.Text = X(KN, 121)
        必評15.Text = X(KN, 122)
        必観118.Text = X(KN, 123)
        必観119.Text = X(KN, 124)
        必観120.Text = X(KN, 125)
        必観121.Text = X(KN, 126)
        必評16.Text = X(KN, 127)
        必観122.Text = X(KN, 128)
        必観123.Text = X(KN, 129)
        必観124.Text = X(KN, 130)
        必観125.Text = X(KN, 131)
        必評17.Text = X(KN, 132)
        必観126.Text = X(KN, 133)
        必観127.Text = X(KN, 134)
        必観128.Text = X(KN, 135)
        必観129.Text = X(KN, 136)
        必評18.Text = X(KN, 137)
        必観130.Text = X(KN, 138)
        必観131.Text = X(KN, 139)
        必観132.Text = X(KN, 140)
        必観133.Text = X(KN, 141)
        必評19.Text = X(KN, 142)
        必観134.Text = X(KN, 143)
        必観135.Text = X(KN, 144)
        必観136.Text = X(KN, 145)
        必観137.Text = X(KN, 146)

        必評21.Text = X(KN, 201)
        必観201.Text = X(KN, 202)
        必観202.Text = X(KN, 203)
        必観203.Text = X(KN, 204)
        必観204.Text = X(KN, 205)
        必観205.Text = X(KN, 206)
        必評22.Text = X(KN, 207)
        必観206.Text = X(KN, 208)
        必観207.Text = X(KN, 209)
        必観208.Text = X(KN, 210)
        必観209.Text = X(KN, 211)
        必評23.Text = X(KN, 212)
        必観210.Text = X(KN, 213)
        必観211.Text = X(KN, 214)
        必観212.Text = X(KN, 215)
        必観213.Text = X(KN, 216)
        必評24.Text = X(KN, 217)
        必観214.Text = X(KN, 218)
        必観215.Text = X(KN, 219)
        必観216.Text = X(KN, 220)
        必観217.Text = X(KN, 221)
        必評25.Text = X(KN, 222)
        必観218.Text = X(KN, 223)
        必観219.Text = X(KN, 224)
        必観220.Text = X(KN, 225)
        必観221.Text = X(KN, 226)
        必評26.Text = X(KN, 227)
        必観222.Text = X(KN, 228)
        必観223.Text = X(KN, 229)
        必観224.Text = X(KN, 230)
        必観225.Text = X(KN, 231)
        必評27.Text = X(KN, 232)
        必観226.Text = X(KN, 233)
        必観227.Text = X(KN, 234)
        必観228.Text = X(KN, 235)
        必観229.Text = X(KN, 236)
        必評28.Text = X(KN, 237)
        必観230.Text = X(KN, 238)
        必観231.Text = X(KN, 239)
        必観232.Text = X(KN, 240)
        必観233.Text = X(KN, 241)
        必評29.Text = X(KN, 242)
        必観234.Text = X(KN, 243)
        必観235.Text = X(KN, 244)
        必観236.Text = X(KN, 245)
        必観237.Text = X(KN, 246)

        必評31.Text = X(KN, 301)
        必観301.Text = X(KN, 302)
        必観302.Text = X(KN, 303)
        必観303.Text = X(KN, 304)
        必観304.Text = X(KN, 305)
        必観305.Text = X(KN, 306)
        必評32.Text = X(KN, 307)
        必観306.Text = X(KN, 308)
        必観307.Text = X(KN, 309)
        必観308.Text = X(KN, 310)
        必観309.Text = X(KN, 311)
        必評33.Text = X(KN, 312)
        必観310.Text = X(KN, 313)
        必観311.Text = X(KN, 314)
        必観312.Text = X(KN, 315)
        必観313.Text = X(KN, 316)
        必評34.Text = X(KN, 317)
        必観314.Text = X(KN, 318)
        必観315.Text = X(KN, 319)
        必観316.Text = X(KN, 320)
        必観317.Text = X(KN, 321)
        必評35.Text = X(KN, 322)
        必観318.Text = X(KN, 323)
        必観319.Text = X(KN, 324)
        必観320.Text = X(KN, 325)
        必観321.Text = X(KN, 326)
        必評36.Text = X(KN, 327)
        必観322.Text = X(KN, 328)
        必観323.Text = X(KN, 329)
        必観324.Text = X(KN, 330)
        必観325.Text = X(KN, 331)
        必評37.Text = X(KN, 332)
        必観326.Text = X(KN, 333)
        必観327.Text = X(KN, 334)
        必観328.Text = X(KN, 335)
        必観329.Text = X(KN, 336)
        必評38.Text = X(KN, 337)
        必観330.Text = X(KN, 338)
        必観331.Text = X(KN, 339)
        必観332.Text = X(KN, 340)
        必観333.Text = X(KN, 341)
        必評39.Text = X(KN, 342)
        必観334.Text = X(KN, 343)
        必観335.Text = X(KN, 344)
        必観336.Text = X(KN, 345)
        必観337.Text = X(KN, 346)
        道徳1TB_Multi.Text = X(KN, 398)
        道徳2TB_Multi.Text = X(KN, 399)
        道徳3TB_Multi.Text = X(KN, 400)
        学習活動1TB_Multi.Text = X(KN, 401)
        学習活動2TB_Multi.Text = X(KN, 404)
        学習活動3TB_Multi.Text = X(KN, 407)
        観点1TB_Multi.Text = X(KN, 402)
        観点2TB_Multi.Text = X(KN, 405)
        観点3TB_Multi.Text = X(KN, 408)
        評価1TB_Multi.Text = X(KN, 403)
        評価2TB_Multi.Text = X(KN, 406)
        評価3TB_Multi.Text = X(KN, 409)
        特別活動観点1TB_Multi.Text = X(KN, 95)
        特別活動観点2TB_Multi.Text = X(KN, 96)
        特別活動観点3TB_Multi.Text = X(KN, 97)
        学級活動1TB.Text = X(KN, 410)
        生徒会活動1TB.Text = X(KN, 411)
        学校行事1TB.Text = X(KN, 412)
        学級活動2TB.Text = X(KN, 413)
        生徒会活動2TB.Text = X(KN, 414)
        学校行事2TB.Text = X(KN, 415)
        学級活動3TB.Text = X(KN, 416)
        生徒会活動3TB.Text = X(KN, 417)
        学校行事3TB.Text = X(KN, 418)
        行動10.Text = X(KN, 419)
        行動11.Text = X(KN, 420)
        行動12.Text = X(KN, 421)
        行動13.Text = X(KN, 422)
        行動14.Text = X(KN, 423)
        行動15.Text = X(KN, 424)
        行動16.Text = X(KN, 425)
        行動17.Text = X(KN, 426)
        行動18.Text = X(KN, 427)
        行動19.Text = X(KN, 428)
        行動20.Text = X(KN, 429)
        行動21.Text = X(KN, 430)
        行動22.Text = X(KN, 431)
        行動23.Text = X(KN, 432)
        行動24.Text = X(KN, 433)
        行動25.Text = X(KN, 434)
        行動26.Text = X(KN, 435)
        行動27.Text = X(KN, 436)
        行動28.Text = X(KN, 437)
        行動29.Text = X(KN, 438)
        行動30.Text = X(KN, 439)
        行動31.Text = X(KN, 440)
        行動32.Text = X(KN, 441)
        行動33.Text = X(KN, 442)
        行動34.Text = X(KN, 443)
        行動35.Text = X(KN, 444)
        行動36.Text = X(KN, 445)
        行動37.Text = X(KN, 446)
        行動38.Text = X(KN, 447)
        行動39.Text = X(KN, 448)
        総合11_Multi.Text = X(KN, 449)
        総合21_Multi.Text = X(KN, 455)
        総合31_Multi.Text = X(KN, 461)

        授業日数1TB.Text = X(KN, 467)
        出席停止1TB.Text = X(KN, 468)
        出席べき1TB.Text = X(KN, 469)
        欠席日数1TB.Text = X(KN, 470)
        出席日数1TB.Text = X(KN, 471)
        備考1TB.Text = X(KN, 472)
        授業日数2TB.Text = X(KN, 473)
        出席停止2TB.Text = X(KN, 474)
        出席べき2TB.Text = X(KN, 475)
        欠席日数2TB.Text = X(KN, 476)
        出席日数2TB.Text = X(KN, 477)
        備考2TB.Text = X(KN, 478)
        授業日数3TB.Text = X(KN, 479)
        出席停止3TB.Text = X(KN, 480)
        出席べき3TB.Text = X(KN, 481)
        欠席日数3TB.Text = X(KN, 482)
        出席日数3TB.Text = X(KN, 483)
        備考3TB.Text = X(KN, 484)
        ' Columns 545 to 547 each hold two one-character codes, each 7 or 8. A first character
        ' that is neither becomes 8, and only the second character is kept after it, so "x7"
        ' becomes "87" and "978" also becomes "87".
        If Mid(X(KN, 545), 1, 1) <> "7" And Mid(X(KN, 545), 1, 1) <> "8" Then
            ' Mid with a start past the end of the string returns an empty string rather than
            ' failing, so a one-character value such as "x" becomes just "8" here and gets its
            ' second character only in the later step. A value "xy" becomes "8y" here and "88"
            ' after that step.
            X(KN, 545) = "8" & Mid(X(KN, 545), 2, 1)
        End If
        ' This runs after the rewrite above, so exactly one of the two buttons is set True. The
        ' other button of the pair is not set False here.
        If Mid(X(KN, 545), 1, 1) = "7" Then RBT17.Checked = True
        ' DATASAVE rebuilds this first character from RBT17 alone, writing "7" when it is checked
        ' and "8" otherwise. RBT18 is set here to show the value but is never read back.
        If Mid(X(KN, 545), 1, 1) = "8" Then RBT18.Checked = True
        ' Same rule as column 545.
        If Mid(X(KN, 546), 1, 1) <> "7" And Mid(X(KN, 546), 1, 1) <> "8" Then
            ' On save, column 546 is rebuilt from RBT27 for its first character and RBT73 for its
            ' second.
            X(KN, 546) = "8" & Mid(X(KN, 546), 2, 1)
        End If
        ' RBT27 is the button DATASAVE tests for the first character of column 546; RBT28 is set
        ' here but not read there.
        If Mid(X(KN, 546), 1, 1) = "7" Then RBT27.Checked = True
        If Mid(X(KN, 546), 1, 1) = "8" Then RBT28.Checked = True
        ' Same rule as column 545.
        If Mid(X(KN, 547), 1, 1) <> "7" And Mid(X(KN, 547), 1, 1) <> "8" Then
            ' On save, column 547 is rebuilt from RBT37 for its first character and RBT75 for its
            ' second.
            X(KN, 547) = "8" & Mid(X(KN, 547), 2, 1)
        End If
        ' RBT37 is the button DATASAVE tests for the first character of column 547; RBT38 is not
        ' read there.
        If Mid(X(KN, 547), 1, 1) = "7" Then RBT37.Checked = True
        If Mid(X(KN, 547), 1, 1) = "8" Then RBT38.Checked = True

        ' The second character is fixed only after the first, which matters for short values. An
        ' empty code becomes "8" above and then "88" here; in the reverse order it would end as
        ' "8" with no second character. Characters past the second are dropped, so "7x9" becomes
        ' "78".
        If Mid(X(KN, 545), 2, 1) <> "7" And Mid(X(KN, 545), 2, 1) <> "8" Then
            ' Each of the two rewrite steps fires only when its own character is invalid. A value
            ' whose first two characters are both valid is therefore left whole, so "787" stays
            ' "787" in X. The buttons follow its first two characters, and DATASAVE later writes
            ' back just two.
            X(KN, 545) = Mid(X(KN, 545), 1, 1) & "8"
        End If

        ' As with the first character, only the matching button is set True; this pair reads the
        ' second character.
        If Mid(X(KN, 545), 2, 1) = "7" Then RBT71.Checked = True
        ' DATASAVE reads RBT71 for this second character and falls back to "8" when it is
        ' unchecked, so RBT72 only mirrors the value on screen.
        If Mid(X(KN, 545), 2, 1) = "8" Then RBT72.Checked = True

        ' Same second-character rule as column 545.
        If Mid(X(KN, 546), 2, 1) <> "7" And Mid(X(KN, 546), 2, 1) <> "8" Then
            ' Trace for 546 = "7": the first character is valid, so nothing changes in the
            ' first-character step. Mid for position 2 is empty, and this step makes the value
            ' "78".
            X(KN, 546) = Mid(X(KN, 546), 1, 1) & "8"
        End If

        ' RBT73 is the button DATASAVE tests for the second character of column 546; RBT74 is not
        ' read there.
        If Mid(X(KN, 546), 2, 1) = "7" Then RBT73.Checked = True
        If Mid(X(KN, 546), 2, 1) = "8" Then RBT74.Checked = True


        ' Same second-character rule as column 545.
        If Mid(X(KN, 547), 2, 1) <> "7" And Mid(X(KN, 547), 2, 1) <> "8" Then
            ' Trace for an empty 547: the first-character step made it "8", and this step makes it
            ' "88", so both RBT38 and RBT76 end up set.
            X(KN, 547) = Mid(X(KN, 547), 1, 1) & "8"
        End If

        ' RBT75 is the button DATASAVE tests for the second character of column 547; RBT76 is not
        ' read there.
        If Mid(X(KN, 547), 2, 1) = "7" Then RBT75.Checked = True
        If Mid(X(KN, 547), 2, 1) = "8" Then RBT76.Checked = True

        ' Columns 548 to 550 are compared as whole strings, so only "7", "8", "9" or "10" pass.
        ' Values such as "08", " 8" or empty are replaced by "8".
        If X(KN, 548) <> "7" And X(KN, 548) <> "8" And X(KN, 548) <> "9" And X(KN, 548) <> "10" Then
            ' Traced examples: "10" is kept, while "11" and "6" become "8". "9 " with a trailing
            ' space also becomes "8", because nothing is trimmed before the comparison.
            X(KN, 548) = "8"
        End If
        ' After the default above, exactly one of these four buttons is set True.
        If X(KN, 548) = "7" Then RBT47.Checked = True
        ' DATASAVE never reads RBT48. It writes "8" whenever none of RBT47, RBT49 and RBT410 is
        ' checked, so this assignment only shows the value on screen.
        If X(KN, 548) = "8" Then RBT48.Checked = True
        If X(KN, 548) = "9" Then RBT49.Checked = True
        ' "10" is the only two-character value accepted. Because every test compares the whole
        ' string, it can match only this test and none of the single-digit ones above.
        If X(KN, 548) = "10" Then RBT410.Checked = True

        ' Same whole-string rule and default as column 548.
        If X(KN, 549) <> "7" And X(KN, 549) <> "8" And X(KN, 549) <> "9" And X(KN, 549) <> "10" Then
            ' On save, column 549 is rebuilt from RBT57, RBT59 and RBT510, with "8" as the
            ' fallback when none is checked.
            X(KN, 549) = "8"
        End If
        If X(KN, 549) = "7" Then RBT57.Checked = True
        ' As with column 548, RBT58 is set here but DATASAVE does not read it.
        If X(KN, 549) = "8" Then RBT58.Checked = True
        If X(KN, 549) = "9" Then RBT59.Checked = True
        If X(KN, 549) = "10" Then RBT510.Checked = True

        ' Same whole-string rule and default as column 548.
        If X(KN, 550) <> "7" And X(KN, 550) <> "8" And X(KN, 550) <> "9" And X(KN, 550) <> "10" Then
            ' On save, column 550 is rebuilt from RBT67, RBT69 and RBT610, with "8" as the
            ' fallback when none is checked.
            X(KN, 550) = "8"
        End If
        If X(KN, 550) = "7" Then RBT67.Checked = True
        ' As with column 548, RBT68 is set here but DATASAVE does not read it.
        If X(KN, 550) = "8" Then RBT68.Checked = True
        If X(KN, 550) = "9" Then RBT69.Checked = True
        If X(KN, 550) = "10" Then RBT610.Checked = True


        ' Restores normal error raising for the caller. Errors up to this point were skipped
        ' rather than reported.
        On Error GoTo 0
    End Sub



    ''' <summary>
    ''' The way back of DATALOAD: the 学籍, 指導表 and 指導裏 screens into row KN of X. Fields shown on
    ''' two screens are taken from the one on show.
    ''' </summary>
    Private Sub DATASAVE(ByVal E As Integer)
        ' Nothing is written unless 画面SW is 2, 3 or 4 and KN lies in 1 to 1000; for example, KN =
        ' 0 returns at once and leaves row X unchanged. There is no On Error handler in this
        ' method. A failing assignment therefore raises to the caller, and the columns not yet
        ' reached keep their previous values.
        If 画面SW < 2 Or 画面SW > 4 Or KN < 1 Or KN > 1000 Then Exit Sub
        ' Column 1 is not written here; DATALOAD sets it to KN. Of the four name boxes DATALOAD
        ' fills from column 2, only 氏名TB is read back here, or 氏名3TB on screen 3. 氏名2TB and 氏名裏TB
        ' are never read.
        X(KN, 2) = 氏名TB.Text
        X(KN, 3) = ふりがなTB.Text
        ' Columns 4 to 9 hold class and number for the three years, paired as 4/5, 6/7 and 8/9.
        ' When 画面SW is 3, all six are written again further down from the 表 boxes, which replaces
        ' what this block stores.
        X(KN, 4) = 学級1TB.Text
        X(KN, 6) = 学級2TB.Text
        X(KN, 8) = 学級3TB.Text
        X(KN, 5) = 番号1TB.Text
        X(KN, 7) = 番号2TB.Text
        X(KN, 9) = 番号3TB.Text
        X(KN, 10) = 性別CB.Text
        ' Dates are kept as four separate text columns, 11 to 14 for this one. This method neither
        ' combines nor checks them as a date, so any text typed is stored as is.
        X(KN, 11) = 生年号TB.Text
        X(KN, 12) = 生年TB.Text
        X(KN, 13) = 生月TB.Text
        X(KN, 14) = 生日TB.Text
        ' Columns 15, 18, 21, 24 and 26 fall between the fields saved here and are left as they
        ' were.
        X(KN, 16) = 生徒住所1TB.Text
        X(KN, 17) = 生徒住所2TB.Text
        X(KN, 19) = 保護者氏名TB.Text
        X(KN, 20) = 保護者ふりTB.Text
        X(KN, 22) = 保護者住所1TB.Text
        X(KN, 23) = 保護者住所2TB.Text
        X(KN, 25) = 入学前経歴TB_Multi.Text
        X(KN, 27) = 入学年号TB.Text
        X(KN, 28) = 入学年TB.Text
        X(KN, 29) = 入学月TB.Text
        X(KN, 30) = 入学日TB.Text
        X(KN, 31) = 編入学年TB.Text
        X(KN, 32) = 入学事由TB_Multi.Text
        ' Columns 33 to 35 are not written, so whatever they hold survives a save.
        X(KN, 36) = 転入学年号TB.Text
        X(KN, 37) = 転入学年TB.Text
        X(KN, 38) = 転入学月TB.Text
        X(KN, 39) = 転入学日TB.Text
        X(KN, 40) = 転入学学年TB.Text
        X(KN, 41) = 転入学校TB.Text
        X(KN, 42) = 転入学所在地TB.Text
        X(KN, 43) = 転入学事由TB.Text
        X(KN, 44) = 転退CB.Text
        X(KN, 45) = 転学年号TB.Text
        X(KN, 46) = 転学年TB.Text
        X(KN, 47) = 転学月TB.Text
        X(KN, 48) = 転学日TB.Text
        X(KN, 49) = 退学年号TB.Text
        X(KN, 50) = 退学年TB.Text
        X(KN, 51) = 退学月TB.Text
        X(KN, 52) = 退学日TB.Text
        X(KN, 53) = 転学先学年TB.Text
        X(KN, 54) = 転学先学校TB.Text
        X(KN, 55) = 転学退学所在地TB.Text
        X(KN, 56) = 転学退学事由TB.Text
        X(KN, 57) = 卒業年号TB.Text
        X(KN, 58) = 卒業年TB.Text
        X(KN, 59) = 卒業月TB.Text
        X(KN, 60) = 卒業日TB.Text
        ' Columns 61 and 62 are skipped between the 卒業 date and this field.
        X(KN, 63) = 進学就職事由TB_Multi.Text
        ' The three yearly blocks of 年度, 校長 and 担任 fields start at columns 64, 74 and 84, each ten
        ' columns long in the same order. A field's column in year n is its year-1 column plus 10
        ' × (n − 1); for example, 担任2TB goes to 70 + 10 = 80.
        X(KN, 64) = 年度年号1TB.Text
        X(KN, 65) = 年度年1TB.Text
        X(KN, 66) = 校長1TB.Text
        X(KN, 67) = 校長期間1TB.Text
        X(KN, 68) = 校長11TB.Text
        X(KN, 69) = 校長期間11TB.Text
        X(KN, 70) = 担任1TB.Text
        X(KN, 71) = 担任期間1TB.Text
        X(KN, 72) = 担任11TB.Text
        X(KN, 73) = 担任期間11TB.Text
        X(KN, 74) = 年度年号2TB.Text
        X(KN, 75) = 年度年2TB.Text
        X(KN, 76) = 校長2TB.Text
        X(KN, 77) = 校長期間2TB.Text
        X(KN, 78) = 校長22TB.Text
        X(KN, 79) = 校長期間22TB.Text
        X(KN, 80) = 担任2TB.Text
        X(KN, 81) = 担任期間2TB.Text
        X(KN, 82) = 担任22TB.Text
        X(KN, 83) = 担任期間22TB.Text
        X(KN, 84) = 年度年号3TB.Text
        X(KN, 85) = 年度年3TB.Text
        X(KN, 86) = 校長3TB.Text
        X(KN, 87) = 校長期間3TB.Text
        X(KN, 88) = 校長33TB.Text
        X(KN, 89) = 校長期間33TB.Text
        X(KN, 90) = 担任3TB.Text
        X(KN, 91) = 担任期間3TB.Text
        X(KN, 92) = 担任33TB.Text
        X(KN, 93) = 担任期間33TB.Text
        ' Within each year's 46-column block, the first 必評 control is followed by five 必観 columns
        ' and each later 必評 by four. So 必評1k for k from 2 to 9 sits at column 107 + 5 × (k − 2);
        ' for example, 必評15 goes to 122 and its 必観 boxes to 123 through 126.
        X(KN, 101) = 必評11.Text
        X(KN, 102) = 必観101.Text
        X(KN, 103) = 必観102.Text
        X(KN, 104) = 必観103.Text
        X(KN, 105) = 必観104.Text
        X(KN, 106) = 必観105.Text
        X(KN, 107) = 必評12.Text
        X(KN, 108) = 必観106.Text
        X(KN, 109) = 必観107.Text
        X(KN, 110) = 必観108.Text
        X(KN, 111) = 必観109.Text
        X(KN, 112) = 必評13.Text
        X(KN, 113) = 必観110.Text
        X(KN, 114) = 必観111.Text
        X(KN, 115) = 必観112.Text
        X(KN, 116) = 必観113.Text
        X(KN, 117) = 必評14.Text
        X(KN, 118) = 必観114.Text
        X(KN, 119) = 必観115.Text
        X(KN, 120) = 必観116.Text
        X(KN, 121) = 必観117.Text
        X(KN, 122) = 必評15.Text
        X(KN, 123) = 必観118.Text
        X(KN, 124) = 必観119.Text
        X(KN, 125) = 必観120.Text
        X(KN, 126) = 必観121.Text
        X(KN, 127) = 必評16.Text
        X(KN, 128) = 必観122.Text
        X(KN, 129) = 必観123.Text
        X(KN, 130) = 必観124.Text
        X(KN, 131) = 必観125.Text
        X(KN, 132) = 必評17.Text
        X(KN, 133) = 必観126.Text
        X(KN, 134) = 必観127.Text
        X(KN, 135) = 必観128.Text
        X(KN, 136) = 必観129.Text
        X(KN, 137) = 必評18.Text
        X(KN, 138) = 必観130.Text
        X(KN, 139) = 必観131.Text
        X(KN, 140) = 必観132.Text
        X(KN, 141) = 必観133.Text
        X(KN, 142) = 必評19.Text
        X(KN, 143) = 必観134.Text
        X(KN, 144) = 必観135.Text
        X(KN, 145) = 必観136.Text
        X(KN, 146) = 必観137.Text
        ' The year-2 block repeats the year-1 layout exactly 100 columns higher, so 必評25 goes to
        ' 222 and 必観221 to 226. Columns 147 to 200 are not touched.
        X(KN, 201) = 必評21.Text
        X(KN, 202) = 必観201.Text
        X(KN, 203) = 必観202.Text
        X(KN, 204) = 必観203.Text
        X(KN, 205) = 必観204.Text
        X(KN, 206) = 必観205.Text
        X(KN, 207) = 必評22.Text
        X(KN, 208) = 必観206.Text
        X(KN, 209) = 必観207.Text
        X(KN, 210) = 必観208.Text
        X(KN, 211) = 必観209.Text
        X(KN, 212) = 必評23.Text
        X(KN, 213) = 必観210.Text
        X(KN, 214) = 必観211.Text
        X(KN, 215) = 必観212.Text
        X(KN, 216) = 必観213.Text
        X(KN, 217) = 必評24.Text
        X(KN, 218) = 必観214.Text
        X(KN, 219) = 必観215.Text
        X(KN, 220) = 必観216.Text
        X(KN, 221) = 必観217.Text
        X(KN, 222) = 必評25.Text
        X(KN, 223) = 必観218.Text
        X(KN, 224) = 必観219.Text
        X(KN, 225) = 必観220.Text
        X(KN, 226) = 必観221.Text
        X(KN, 227) = 必評26.Text
        X(KN, 228) = 必観222.Text
        X(KN, 229) = 必観223.Text
        X(KN, 230) = 必観224.Text
        X(KN, 231) = 必観225.Text
        X(KN, 232) = 必評27.Text
        X(KN, 233) = 必観226.Text
        X(KN, 234) = 必観227.Text
        X(KN, 235) = 必観228.Text
        X(KN, 236) = 必観229.Text
        X(KN, 237) = 必評28.Text
        X(KN, 238) = 必観230.Text
        X(KN, 239) = 必観231.Text
        X(KN, 240) = 必観232.Text
        X(KN, 241) = 必観233.Text
        X(KN, 242) = 必評29.Text
        X(KN, 243) = 必観234.Text
        X(KN, 244) = 必観235.Text
        X(KN, 245) = 必観236.Text
        X(KN, 246) = 必観237.Text
        ' Year 3 repeats the layout another 100 columns higher and ends at 346. The next columns
        ' this method writes are 398 to 400.
        X(KN, 301) = 必評31.Text
        X(KN, 302) = 必観301.Text
        X(KN, 303) = 必観302.Text
        X(KN, 304) = 必観303.Text
        X(KN, 305) = 必観304.Text
        X(KN, 306) = 必観305.Text
        X(KN, 307) = 必評32.Text
        X(KN, 308) = 必観306.Text
        X(KN, 309) = 必観307.Text
        X(KN, 310) = 必観308.Text
        X(KN, 311) = 必観309.Text
        X(KN, 312) = 必評33.Text
        X(KN, 313) = 必観310.Text
        X(KN, 314) = 必観311.Text
        X(KN, 315) = 必観312.Text
        X(KN, 316) = 必観313.Text
        X(KN, 317) = 必評34.Text
        X(KN, 318) = 必観314.Text
        X(KN, 319) = 必観315.Text
        X(KN, 320) = 必観316.Text
        X(KN, 321) = 必観317.Text
        X(KN, 322) = 必評35.Text
        X(KN, 323) = 必観318.Text
        X(KN, 324) = 必観319.Text
        X(KN, 325) = 必観320.Text
        X(KN, 326) = 必観321.Text
        X(KN, 327) = 必評36.Text
        X(KN, 328) = 必観322.Text
        X(KN, 329) = 必観323.Text
        X(KN, 330) = 必観324.Text
        X(KN, 331) = 必観325.Text
        X(KN, 332) = 必評37.Text
        X(KN, 333) = 必観326.Text
        X(KN, 334) = 必観327.Text
        X(KN, 335) = 必観328.Text
        X(KN, 336) = 必観329.Text
        X(KN, 337) = 必評38.Text
        X(KN, 338) = 必観330.Text
        X(KN, 339) = 必観331.Text
        X(KN, 340) = 必観332.Text
        X(KN, 341) = 必観333.Text
        X(KN, 342) = 必評39.Text
        X(KN, 343) = 必観334.Text
        X(KN, 344) = 必観335.Text
        X(KN, 345) = 必観336.Text
        X(KN, 346) = 必観337.Text
        ' Columns 398, 399 and 400 take the three 道徳 boxes, one per year.
        X(KN, 398) = 道徳1TB_Multi.Text
        X(KN, 399) = 道徳2TB_Multi.Text
        X(KN, 400) = 道徳3TB_Multi.Text
        ' The 学習活動, 観点 and 評価 boxes share a stride of three: year n uses columns 401, 402 and 403
        ' plus 3 × (n − 1), so year 2 writes 404, 405 and 406. The statements are grouped by kind
        ' rather than by column. This is harmless because no two of them write the same column.
        X(KN, 401) = 学習活動1TB_Multi.Text
        X(KN, 404) = 学習活動2TB_Multi.Text
        X(KN, 407) = 学習活動3TB_Multi.Text
        X(KN, 402) = 観点1TB_Multi.Text
        X(KN, 405) = 観点2TB_Multi.Text
        X(KN, 408) = 観点3TB_Multi.Text
        X(KN, 403) = 評価1TB_Multi.Text
        X(KN, 406) = 評価2TB_Multi.Text
        X(KN, 409) = 評価3TB_Multi.Text
        ' The 特別活動観点 text for the three years goes to columns 95, 96 and 97, outside the 400s used
        ' by the surrounding fields.
        X(KN, 95) = 特別活動観点1TB_Multi.Text
        X(KN, 96) = 特別活動観点2TB_Multi.Text
        X(KN, 97) = 特別活動観点3TB_Multi.Text
        ' Each year takes three columns in the order 学級活動, 生徒会活動, 学校行事, starting at 410, 413 and
        ' 416.
        X(KN, 410) = 学級活動1TB.Text
        X(KN, 411) = 生徒会活動1TB.Text
        X(KN, 412) = 学校行事1TB.Text
        X(KN, 413) = 学級活動2TB.Text
        X(KN, 414) = 生徒会活動2TB.Text
        X(KN, 415) = 学校行事2TB.Text
        X(KN, 416) = 学級活動3TB.Text
        X(KN, 417) = 生徒会活動3TB.Text
        X(KN, 418) = 学校行事3TB.Text
        ' Each 行動 control maps to its own number plus 409, from 行動10 at 419 to 行動39 at 448, thirty
        ' columns in all.
        X(KN, 419) = 行動10.Text
        X(KN, 420) = 行動11.Text
        X(KN, 421) = 行動12.Text
        X(KN, 422) = 行動13.Text
        X(KN, 423) = 行動14.Text
        X(KN, 424) = 行動15.Text
        X(KN, 425) = 行動16.Text
        X(KN, 426) = 行動17.Text
        X(KN, 427) = 行動18.Text
        X(KN, 428) = 行動19.Text
        X(KN, 429) = 行動20.Text
        X(KN, 430) = 行動21.Text
        X(KN, 431) = 行動22.Text
        X(KN, 432) = 行動23.Text
        X(KN, 433) = 行動24.Text
        X(KN, 434) = 行動25.Text
        X(KN, 435) = 行動26.Text
        X(KN, 436) = 行動27.Text
        X(KN, 437) = 行動28.Text
        X(KN, 438) = 行動29.Text
        X(KN, 439) = 行動30.Text
        X(KN, 440) = 行動31.Text
        X(KN, 441) = 行動32.Text
        X(KN, 442) = 行動33.Text
        X(KN, 443) = 行動34.Text
        X(KN, 444) = 行動35.Text
        X(KN, 445) = 行動36.Text
        X(KN, 446) = 行動37.Text
        X(KN, 447) = 行動38.Text
        X(KN, 448) = 行動39.Text
        ' The 総合 boxes sit six columns apart, at 449, 455 and 461. The five columns after each one
        ' are not written by this method.
        X(KN, 449) = 総合11_Multi.Text
        X(KN, 455) = 総合21_Multi.Text
        X(KN, 461) = 総合31_Multi.Text
        ' Attendance takes six columns per year in the same order, starting at 467, 473 and 479.
        ' Each value is copied as typed; nothing here derives one count from another or checks
        ' that they agree.
        X(KN, 467) = 授業日数1TB.Text
        X(KN, 468) = 出席停止1TB.Text
        X(KN, 469) = 出席べき1TB.Text
        X(KN, 470) = 欠席日数1TB.Text
        X(KN, 471) = 出席日数1TB.Text
        X(KN, 472) = 備考1TB.Text
        X(KN, 473) = 授業日数2TB.Text
        X(KN, 474) = 出席停止2TB.Text
        X(KN, 475) = 出席べき2TB.Text
        X(KN, 476) = 欠席日数2TB.Text
        X(KN, 477) = 出席日数2TB.Text
        X(KN, 478) = 備考2TB.Text
        X(KN, 479) = 授業日数3TB.Text
        X(KN, 480) = 出席停止3TB.Text
        X(KN, 481) = 出席べき3TB.Text
        X(KN, 482) = 欠席日数3TB.Text
        X(KN, 483) = 出席日数3TB.Text
        X(KN, 484) = 備考3TB.Text
        ' On screen 3, columns 2 and 4 to 9 are taken from that screen's own boxes, overwriting
        ' what the earlier assignments stored. This block must stay after them, or the values from
        ' the other screen's boxes would be the ones kept.
        If 画面SW = 3 Then
            X(KN, 2) = 氏名3TB.Text
            X(KN, 4) = 学級表1TB.Text
            X(KN, 5) = 番号表1TB.Text
            X(KN, 6) = 学級表2TB.Text
            X(KN, 7) = 番号表2TB.Text
            X(KN, 8) = 学級表3TB.Text
            X(KN, 9) = 番号表3TB.Text
        End If
        ' Writes "1" or an empty string, the two cases DATALOAD separates with its exact "1" test.
        ' A stored "0" or "Y" therefore loads as unchecked and is saved back as empty.
        X(KN, 501) = If(変更住所CHB.Checked, "1", "")
        ' Each character comes from one button, "7" if it is checked and "8" otherwise, so the
        ' result always has two characters and passes DATALOAD's normalising unchanged. With RBT17
        ' checked and RBT71 unchecked, column 545 becomes "78". Any third character the value had
        ' in X is dropped here.
        X(KN, 545) = If(RBT17.Checked, "7", "8") & If(RBT71.Checked, "7", "8")
        X(KN, 546) = If(RBT27.Checked, "7", "8") & If(RBT73.Checked, "7", "8")
        X(KN, 547) = If(RBT37.Checked, "7", "8") & If(RBT75.Checked, "7", "8")
        ' The tests run from the outside in, so RBT47 wins over RBT49, and RBT49 over RBT410,
        ' should more than one be checked. The result is "8" when none of the three is checked;
        ' RBT48 is never consulted. Columns 549 and 550 follow the same rule with their own
        ' buttons.
        X(KN, 548) = If(RBT47.Checked, "7", If(RBT49.Checked, "9", If(RBT410.Checked, "10", "8")))
        X(KN, 549) = If(RBT57.Checked, "7", If(RBT59.Checked, "9", If(RBT510.Checked, "10", "8")))
        X(KN, 550) = If(RBT67.Checked, "7", If(RBT69.Checked, "9", If(RBT610.Checked, "10", "8")))
    End Sub
End Class
