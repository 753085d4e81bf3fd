Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out I1 as one line of MS Mincho text across MLEN. Characters with a positive Asc code
    ''' take half a unit and others a full unit. TYUOU shifts the start left by that fraction of the
    ''' total width, so 0.5 centres the text on X1.
    ''' </summary>
    Private Sub PKAN(ByVal TYUOU, ByVal I1, ByVal X1, ByVal Y1, ByVal SIZE0, ByVal MLEN, ByVal MAGX, ByVal MAGY, ByVal e)
        Dim DES As String
        Dim fnt As System.Drawing.Font
        Dim FS As Single
        Dim FS1 As Single
        Dim GS As Single
        Dim GGS As Single

        ' The return on empty text also keeps GS above zero for the division below.
        If I1 = "" Then Exit Sub

        GGS = I1.Length : GS = 0

        For I = 0 To GGS - 1
            If Asc(I1.Substring(I, 1)) > 0 Then
                GS = GS + 0.5
            Else
                GS = GS + 1
            End If
        Next

        ' Example: MLEN=254 with "ab" (GS=1) gives 95. If SIZE0=50, 50/2.54≈19.7 is smaller, so FS
        ' becomes 13.8 and FS1, the advance per unit, becomes 19.7.
        FS = MLEN / 2.54 * 0.95 / (GS - 0)
        If FS > SIZE0 / 2.54 Then
            FS = SIZE0 / 2.54 * 0.7
        Else
            FS = FS * 0.7
        End If
        FS1 = FS / 0.7
        fnt = New Font("ＭＳ 明朝", FS, FontStyle.Regular)
        ' Y is measured upward from I2800, and every coordinate is divided by 2.54 before drawing.
        X1 = X1 / 2.54 - (FS1 * GS * TYUOU)
        'こっちで
        Y1 = ((I2800 - Y1) / 2.54 - FS / 2)
        For I = 0 To GGS - 1
            DES = I1.Substring(I, 1)
            e.Graphics.DrawString(DES, fnt, Brushes.Black, X1 + MAGX, Y1 + MAGY)
            If Asc(DES) > 0 Then
                X1 = X1 + FS1 / 2
            Else
                X1 = X1 + FS1
            End If
        Next
        fnt.Dispose()
    End Sub
    ''' <summary>
    ''' Spreads I1 so that it spans the full width KS. STL selects the font: 0 is regular, 1 is bold
    ''' and 2 is the Gothic face. Any other value draws nothing.
    ''' </summary>
    Private Sub 固定文字印刷(ByVal X1, ByVal Y1, ByVal SIZE0, ByVal MLEN, ByVal I1, ByVal STL, ByVal MAGX, ByVal MAGY, ByVal E)
        Dim I As Single
        Dim DES2 As String = ""
        Dim FS As Single
        Dim KS As Single
        Dim HO As Single
        Dim GS As Single
        Dim GGS As Single
        Dim DTH As Single
        Dim HURI As Single
        Dim S1 As Single
        Dim fnt As Font
        Dim fntb As Font
        Dim fnti As Font

        GGS = I1.Length : GS = 0
        For S1 = 0 To GGS - 1
            If Asc(I1.Substring(S1, 1)) > 0 Then
                GS = GS + 0.5
            Else
                GS = GS + 1
            End If
        Next
        HO = GS
        'こっちで
        Y1 = (I2800 - Y1)
        FS = X1
        GS = Y1
        ' The height cap is first reduced to 80% and truncated.
        SIZE0 = Int(SIZE0 * 0.8)

        KS = MLEN / 2.54 * 0.95
        DTH = KS / (HO - 0)
        HURI = DTH
        If DTH > SIZE0 / 2.54 Then
            DTH = SIZE0 / 2.54
        Else
            DTH = DTH * 0.9
        End If
        ' HURI spaces the glyphs so that (HO-1) steps plus one glyph of width DTH fill KS.
        ' Example: KS=95 with "ABC" (HO=1.5) and capped DTH≈15.7 gives HURI≈158.6, so each
        ' half-width character advances about 79.3.
        If (HO - 1) <> 0 Then
            HURI = (KS - DTH) / (HO - 1)
        Else
            HURI = DTH
        End If

        fnt = New Font("ＭＳ 明朝", DTH, FontStyle.Regular)
        fntb = New Font("ＭＳ 明朝", DTH, FontStyle.Bold)
        fnti = New Font("ＭＳ ゴシック", DTH, FontStyle.Regular)
        X1 = X1 / 2.54
        ' Raises the baseline by half the glyph size plus one, matching the vertical placement
        ' used in PKAN.
        Y1 = Y1 / 2.54 - DTH / 2 - 1
        For I = 0 To GGS - 1
            DES2 = I1.Substring(I, 1)
            If STL = 0 Then
                E.Graphics.DrawString(DES2, fnt, Brushes.Black, X1 + MAGX, Y1 + MAGY)
            End If
            If STL = 1 Then
                E.Graphics.DrawString(DES2, fntb, Brushes.Black, X1 + MAGX, Y1 + MAGY)
            End If
            If STL = 2 Then
                E.Graphics.DrawString(DES2, fnti, Brushes.Black, X1 + MAGX, Y1 + MAGY)
            End If

            If Asc(DES2) > 0 Then
                X1 = X1 + HURI / 2
            Else
                X1 = X1 + HURI
            End If
        Next

        fnt.Dispose()
        fntb.Dispose()
        fnti.Dispose()

    End Sub

    ''' <summary>
    ''' The box has J1 and J3 as its x edges and J2 and J4 as its y edges, with J2 at the top after
    ''' the flip.
    ''' </summary>
    Private Sub 四角円印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, ByVal J5, ByVal J6, ByVal MAGX, ByVal MAGY, ByVal E)
        Dim 作成2X As Single
        Dim 作成2Y As Single
        Dim 作成2W As Single
        Dim 作成2H As Single
        Dim d As System.Drawing.Pen
        d = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        E.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The magnitude of J0 sets the pen width, and a negative J0 gives a dotted line.
        d.Width = Math.Abs(J0) / 2
        d.DashStyle = Drawing2D.DashStyle.Solid
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot
        作成2W = (J3 - J1) / 2.54
        作成2H = (J2 - J4) / 2.54
        作成2X = J1 / 2.54
        作成2Y = (I2800 - J2) / 2.54
        ' A positive J6 draws an arc inside the box, starting at angle J5 and sweeping J6 degrees.
        ' Otherwise a rectangle is drawn unless J0 is -1000 or lower.
        If J6 > 0 Then
            E.Graphics.DrawArc(d, 作成2X + MAGX, 作成2Y + MAGY, 作成2W, 作成2H, J5, J6)
        Else
            If J0 > -1000 Then
                E.Graphics.DrawRectangle(d, 作成2X + MAGX, 作成2Y + MAGY, 作成2W, 作成2H)
            Else
            End If
        End If
        d.Dispose()
    End Sub
    Private Sub 罫線印刷(ByVal J0, ByVal J1, ByVal J2, ByVal J3, ByVal J4, ByVal MAGX, ByVal MAGY, ByVal E)
        Dim 作成2X1 As Single
        Dim 作成2X2 As Single
        Dim 作成2Y1 As Single
        Dim 作成2Y2 As Single
        Dim d As System.Drawing.Pen
        d = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        d.Width = Math.Abs(J0) / 2
        d.DashStyle = Drawing2D.DashStyle.Solid
        If J0 < 0 Then d.DashStyle = Drawing2D.DashStyle.Dot

        ' J0 below -99 overrides both the style and width to a thin dash-dot-dot line.
        If J0 < -99 Then
            d.DashStyle = Drawing2D.DashStyle.DashDotDot
            d.Width = Math.Abs(1) / 2
        End If

        ' An end coordinate of -1 reuses the start value, which gives a straight vertical or
        ' horizontal rule.
        If J3 = -1 Then J3 = J1
        If J4 = -1 Then J4 = J2

        作成2X1 = J1 / 2.54
        作成2Y1 = (I2800 - J2) / 2.54
        作成2X2 = J3 / 2.54
        作成2Y2 = (I2800 - J4) / 2.54
        E.Graphics.DrawLine(d, 作成2X1 + MAGX, 作成2Y1 + MAGY, 作成2X2 + MAGX, 作成2Y2 + MAGY)
        d.Dispose()
    End Sub
End Class
