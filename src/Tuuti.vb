' Declares the state of a Windows Forms window: grid and tab-page controls raised with WithEvents,
' plus class-level counters, string arrays, image settings and printing variables that the class's
' members share.
Imports System.Drawing
Imports System.Drawing.Printing
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to this grid through Handles clauses.
    ''' </summary>
    Friend WithEvents 出欠G As System.Windows.Forms.DataGridView
    Friend WithEvents 総2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tab総合 As System.Windows.Forms.TabPage
    Friend WithEvents 総合G As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim 画面SW, H画面SW, K, J, I, KN, NOO, KNB, NINZUU, KNN, II, JJ As Integer
    Dim FileName1, FileName3, FileName2, FileName4, FileName As String
    Dim 一体型保存sw As Integer
    ''' <summary>
    ''' These two-dimensional arrays stay Nothing until ReDim sizes them, so indexing them before
    ''' that throws.
    ''' </summary>
    Dim X(,), XH(,), MODO(,) As String
    Dim 観点(), 様子() As String
    Dim BAIRITU As Single
    Dim BAIRITU2, WINFOR, MG1, 横切寸法, 縦切寸法 As String
    Dim XS, YS, MODOX, MODOY, MODOH, MODOV As Integer
    Dim L300 As Integer
    Dim 基CC, 成1CC, 成2CC, 成3CC, 学年CC, 出欠CC, 総合CC As Integer
    Dim 基RC, 成1RC, 成2RC, 成3RC, 学年RC, 出欠RC, 総合RC As Integer
    Dim 保存済みSW As Integer
    Dim MAXMIN As Integer
    Dim mecolor As Integer
    Dim IMG As Image
    Dim IMGNAME1, IMGBIG1, IMGSAYUU1, IMGUESITA1 As String
    Dim IMGNAME2, IMGBIG2, IMGSAYUU2, IMGUESITA2 As String
    Dim IMGNAME3, IMGBIG3, IMGSAYUU3, IMGUESITA3 As String
    Dim IMGNAME4, IMGBIG4, IMGSAYUU4, IMGUESITA4 As String
    Dim IMGNAME5, IMGBIG5, IMGSAYUU5, IMGUESITA5 As String
    Dim IMGNAME6, IMGBIG6, IMGSAYUU6, IMGUESITA6 As String
    Dim RBTSW() As String
    ''' <summary>
    ''' Only COUNTSTART is an array; the rest are plain Integers that start at zero.
    ''' </summary>
    Dim I2800, MAGX, MAGY, STAP, ENDP, POIP, PAGE, COUNTNIN, COUNTSTART(), COUNTP, SUPERSW, SUPERSW2, MAXPAGE, PAGESW As Integer
    Dim クラスNO As String
    Dim LOCATEWIDTH, LOCATESW, LOCATESIZE, LOCATECOLOR As Single
    ''' <summary>
    ''' Being a field, this Graphics reference can be reused across calls.
    ''' </summary>
    Private gg3 As Graphics
    ''' <summary>
    ''' Typed as Object, so every use of these is late-bound.
    ''' </summary>
    Dim CHR34, CHR344 As Object
End Class
