' Declares a Windows Forms form as a partial class that holds its designer-generated controls and
' its form-wide working fields: numbered buttons, numbered cancel buttons, numbered text boxes,
' panels, a label, two more buttons and two sets of radio buttons. Every control field is
' WithEvents, so any handler bound with a Handles clause is attached and detached automatically
' whenever the field is assigned. The other fields are private to the class and shared by all its
' members. None of them is initialised here, so numbers start at zero and strings and arrays start
' as Nothing until code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Sidou
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' code inside this form.
    ''' </summary>
    Friend WithEvents BBTT11 As System.Windows.Forms.Button
    Friend WithEvents TTBB一覧クラス15 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス14 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス13 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス12 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The cancel buttons go up to 10 and the plain numbered buttons up to 11, while the text boxes
    ''' go up to 15, so the three series cannot be indexed over one shared range.
    ''' </summary>
    Friend WithEvents BBTT取消10 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消9 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消8 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消7 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消6 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消5 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消4 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消3 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消2 As System.Windows.Forms.Button
    Friend WithEvents BBTT取消1 As System.Windows.Forms.Button
    Friend WithEvents BBTT10 As System.Windows.Forms.Button
    Friend WithEvents BBTT9 As System.Windows.Forms.Button
    Friend WithEvents BBTT8 As System.Windows.Forms.Button
    Friend WithEvents BBTT7 As System.Windows.Forms.Button
    Friend WithEvents BBTT6 As System.Windows.Forms.Button
    Friend WithEvents BBTT5 As System.Windows.Forms.Button
    Friend WithEvents BBTT4 As System.Windows.Forms.Button
    Friend WithEvents BBTT3 As System.Windows.Forms.Button
    Friend WithEvents BBTT2 As System.Windows.Forms.Button
    Friend WithEvents BBTT1 As System.Windows.Forms.Button
    Friend WithEvents TTBB一覧クラス10 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス9 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス8 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス7 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス6 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス5 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス4 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス3 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス2 As System.Windows.Forms.TextBox
    Friend WithEvents TTBB一覧クラス1 As System.Windows.Forms.TextBox
    Friend WithEvents 編成Panel As System.Windows.Forms.Panel
    Friend WithEvents 編成中止BT As System.Windows.Forms.Button
    Friend WithEvents 編成実行BT As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Radio buttons with the same parent container are mutually exclusive, so the parent each one
    ''' is given decides which others it clears when it is checked.
    ''' </summary>
    Friend WithEvents 女男順RDB As System.Windows.Forms.RadioButton
    Friend WithEvents 男女順RDB As System.Windows.Forms.RadioButton
    Friend WithEvents 男女区分なしRDB As System.Windows.Forms.RadioButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents 年編成RDB3 As System.Windows.Forms.RadioButton
    Friend WithEvents 年編成RDB2 As System.Windows.Forms.RadioButton
    Friend WithEvents 年編成RDB1 As System.Windows.Forms.RadioButton

    '**** 共通変数 ****
    Dim 画面SW As Integer
    Dim H画面SW As Integer

    Dim K As Integer
    Dim J As Integer
    Dim I As Integer
    Dim KN As Integer
    Dim NOO As Integer
    Dim KNB As Integer
    Dim NINZUU As Integer
    Dim KNN As Integer

    Dim II As Integer
    Dim JJ As Integer
    Dim KK As Integer

    Dim 印刷選択SW As Integer

    Dim FileName1 As String
    Dim FileName3 As String
    Dim FileName2 As String
    Dim FileName4 As String
    Dim FileName As String

    ''' <summary>
    ''' Two-dimensional arrays declared without bounds stay Nothing until a ReDim or an assignment,
    ''' so indexing them before that throws NullReferenceException.
    ''' </summary>
    Dim X(,) As String
    Dim XH(,) As String
    Dim MODO(,) As String
    Dim STAP As Integer
    Dim ENDP As Integer
    Dim POIP As Integer
    Dim WAKUNASI As Integer
    Dim BAIRITU As Single
    Dim B254 As Single
    Dim H254 As Single
    Dim L300 As Integer
    Dim WINFOR As String
    Dim XS As Integer
    Dim YS As Integer
    Dim MODOX As Integer
    Dim MODOY As Integer
    Dim MODOH As Integer
    Dim MODOV As Integer
    Dim mecolor As Integer

    Dim 基CC As Integer
    Dim 成1CC As Integer
    Dim 成2CC As Integer
    Dim 成3CC As Integer
    Dim 選択CC As Integer
    Dim 総合学習CC As Integer
    Dim 総合CC As Integer

    Dim 基RC As Integer
    Dim 成1RC As Integer
    Dim 成2RC As Integer
    Dim 成3RC As Integer
    Dim 選択RC As Integer
    Dim 総合学習RC As Integer
    Dim 総合RC As Integer

    Dim 保存済みSW As Integer

    Dim MAXMIN As Integer
    Dim page As Integer
    ''' <summary>
    ''' Image implements IDisposable, so an image held here keeps its resources until it is
    ''' disposed; assigning a new image to the field does not dispose the old one.
    ''' </summary>
    Dim IMG As System.Drawing.Image

    Dim IMGNAME1 As String
    Dim IMGBIG1 As String
    Dim IMGSAYUU1 As String
    Dim IMGUESITA1 As String

    Dim IMGNAME2 As String
    Dim IMGBIG2 As String
    Dim IMGSAYUU2 As String
    Dim IMGUESITA2 As String

    Dim IMGNAME3 As String
    Dim IMGBIG3 As String
    Dim IMGSAYUU3 As String
    Dim IMGUESITA3 As String

    Dim IMGNAME4 As String
    Dim IMGBIG4 As String
    Dim IMGSAYUU4 As String
    Dim IMGUESITA4 As String

    Dim IMGNAME5 As String
    Dim IMGBIG5 As String
    Dim IMGSAYUU5 As String
    Dim IMGUESITA5 As String

    Dim IMGNAME6 As String
    Dim IMGBIG6 As String
    Dim IMGSAYUU6 As String
    Dim IMGUESITA6 As String

    Dim I2800 As Double
    ''' <summary>
    ''' One-dimensional arrays declared without bounds are Nothing until assigned, so calling UBound
    ''' or Length on them before then fails.
    ''' </summary>
    Dim RBTSW() As String
    Dim MAGX As Integer
    Dim MAGY As Integer
    Dim FILEN() As String
    Dim 学年K As String
    Dim 校長K As String
    Dim NINZU() As Integer
    Dim XX(,) As String
    Dim ZENNIN As Integer
    Dim COUNTNIN As Integer
    Dim pasize As String
    Dim LOCATEWIDTH As Single
    Dim LOCATESW As Single
    Dim LOCATESIZE As Single
    Dim LOCATECOLOR As Single
    ''' <summary>
    ''' Graphics also implements IDisposable, and a Graphics kept in a field stays tied to the
    ''' surface it was created for.
    ''' </summary>
    Dim gg3 As System.Drawing.Graphics
    ''' <summary>
    ''' Declared with no As clause, so the type is Object and every use is late-bound; this compiles
    ''' only with Option Strict Off.
    ''' </summary>
    Dim CHR34
    Dim CHR344

End Class
