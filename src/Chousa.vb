' Declares a Windows Forms form class that, here, holds only shared state in public fields, with
' no methods. Most school and application fields come in pairs: a plain field and an H-suffixed
' field of the same type and array rank. Per-tab write counters (CC) and read counters (RC) sit
' side by side. A private grid reference and a list of old cell values together back an undo step.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Chousa
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Public S中学名 As String
    Public S校長 As String
    Public S郵便1 As String
    Public S郵便2 As String
    Public S中学住所1 As String
    Public S中学住所2 As String
    Public S中学電話番号 As String
    ''' <summary>
    ''' These two-dimensional string arrays are declared without bounds, so each is Nothing until it
    ''' is sized with ReDim or assigned. Indexing one before that throws a NullReferenceException.
    ''' </summary>
    Public Hクラス(,) As String
    Public H高校(,) As String
    Public H課程(,) As String
    Public H出願(,) As String
    ''' <summary>
    ''' From here to H出願H there is one H-suffixed counterpart for each of the eleven fields above,
    ''' in the same order and with the same type and rank.
    ''' </summary>
    Public S中学名H As String
    Public S校長H As String
    Public S郵便1H As String
    Public S郵便2H As String
    Public S中学住所1H As String
    Public S中学住所2H As String
    Public S中学電話番号H As String
    Public HクラスH(,) As String
    Public H高校H(,) As String
    Public H課程H(,) As String
    Public H出願H(,) As String
    Public 画面SW As Integer  '画面は1、総合1次2次
    Public H画面SW As Integer  '通常画面は0、総合では1=画面SW
    Public K As Integer
    Public J As Integer
    Public I As Integer
    Public KN As Integer
    Public NOO As Integer
    Public KNB As Integer
    Public NINZUU As Integer
    Public KNN As Integer
    Public II As Integer
    Public JJ As Integer
    Public FileName1 As String
    Public FileName3 As String
    Public FileName2 As String
    Public FileName4 As String
    Public FileName As String
    Public 一体型保存sw As Integer '関連：FLDSAV1,FLDDROP1, 調査書払込み SAV,DROP
    Public X(,) As String
    Public XH(,) As String

    Public STAP As Integer '列開始ポイント
    Public ENDP As Integer '列終了ポイント
    Public POIP As Integer 'クリック位置ポイント
    Public WAKUNASI As Integer
    Public L300 As Integer '横線枚数........................３００行ブロック･･･L300
    Public 種別枚数 As Integer
    Public SYUS As Integer '種数
    Public KK As Integer '■区別群別（１～１０） 改行シロシ
    Public BAIRITU As Single
    Public BAIRITU2 As String
    Public WINFOR As String
    Public XS As Integer
    Public YS As Integer
    Public MODOX As Integer
    Public MODOY As Integer
    Public MODOH As Integer
    Public MODOV As Integer
    Public 保存済みSW As Integer
    Public page As Integer
    Public I2800 As Integer
    ''' <summary>
    ''' Like X, XH and XX, this array has no bounds until it is sized or assigned.
    ''' </summary>
    Public MODO(,) As String '調査書モードデータ
    '改ページをセーヴする
    '改ページセーヴ1..TAB基本   改ページセーヴ2..TAB1年
    '改ページセーヴ3..TAB2年   改ページセーヴ4..TAB3年
    '改ページセーヴ5..TAB選択   改ページセーヴ6..TAB総合学習
    '改ページセーヴ7..TAB総合   改ページセーヴ8..TAB高校クラス
    '改ページセーヴ8..TAB評価
    '改ページセーヴ9..TAB選択教科   改ページセーヴ10..出願状況
    '改ページセーヴ11..追加教科

    Public 基CC As Integer        '基本ＴＡＢ書込数
    Public 成1CC As Integer       '１年ＴＡＢ書込数
    Public 成2CC As Integer       '２年ＴＡＢ書込数
    Public 成3CC As Integer       '３年ＴＡＢ書込数
    Public 選択CC As Integer      '選択ＴＡＢ書込数
    Public 総学CC As Integer      '総合学習ＴＡＢ書込数
    Public 総合CC As Integer      '総合ＴＡＢ書込数
    Public クCC As Integer        'クラス一覧ＴＡＢ書込数
    Public 高CC As Integer        '評価ＴＡＢ書込数
    ''' <summary>
    ''' Unlike its neighbours, this counter is described as a line count at output time rather than
    ''' a count of writes to a tab.
    ''' </summary>
    Public 評CC As Integer       '調査書出力時行数
    Public 選CC As Integer       '選択教科一覧書込数
    Public 出CC As Integer       '出願校状況定跡書込数

    ''' <summary>
    ''' There are read counters only for the first nine write counters above; 評, 選 and 出 have none.
    ''' </summary>
    Public 基RC As Integer        '基本ＴＡＢ読込み回数
    Public 成1RC As Integer       '１年ＴＡＢ読込み回数
    Public 成2RC As Integer       '２年ＴＡＢ読込み回数
    Public 成3RC As Integer       '３年ＴＡＢ読込み回数
    Public 選択RC As Integer      '選択ＴＡＢ読込み回数
    Public 総学RC As Integer      '総合学習ＴＡＢ読込み回数
    Public 総合RC As Integer      '総合ＴＡＢ読込み回数
    Public クRC As Integer        'クラス一覧ＴＡＢ読込み回数
    Public 高RC As Integer        '評価ＴＡＢ読込み回数
    Public IMG As Image
    Public IMGNAME As String
    Public IMGBIG As String
    Public IMGSAYUU As String
    Public IMGUESITA As String
    ''' <summary>
    ''' These arrays are unsized, so each starts as Nothing.
    ''' </summary>
    Public RBTSW() As String
    Public 総合SW As Integer
    Public 追K As Integer
    Public FILEN() As String
    Public 学年K As String
    Public 校長K As String
    Public RDB印種 As String
    Public NINZU() As Integer
    Public 成績学年() As Integer
    Public ZENNIN As Integer
    Public COUNTNIN As Integer
    Public MAGX As Integer              '拡大倍率
    Public MAGY As Integer              '拡大倍率
    Public MAXMIN As Integer            '項目MIN#MAX
    Public mecolor As Integer
    Public XX(,) As String
    ''' <summary>
    ''' Both fields are typed Object, so they can hold any value, and both start as Nothing.
    ''' </summary>
    Public CHR34 As Object
    Public CHR344 As Object
    '元に戻す: the grid of the last paste, cut or delete, and its cells' old values {column, row, value}
    Private 戻しG As DataGridView
    ''' <summary>
    ''' The list is created with the form, so it is never Nothing; when it is empty, there are no
    ''' saved cell values to put back.
    ''' </summary>
    Private 戻し As New List(Of Object())

End Class
