' Defines the fields and controls of the main Windows Forms window as one part of a partial class.
' The form's working state is kept in public fields, so any code that can reach the form can read
' and change them. The constructor builds the designer controls, and Dispose releases the
' designer's component container before handing off to the base form.
Imports Microsoft.VisualBasic.FileIO
Imports pt = System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "変数"
    Public 画面SW As Integer

    ''' <summary>
    ''' These counters and indexes all start at 0, and nothing in this part of the class resets
    ''' them.
    ''' </summary>
    Public K, J, I, II, KN, NOO, KNB, NINZUU, KNN, ZENMAI As Integer
    Public FileName As String = ""
    ''' <summary>
    ''' A VB array bound is the highest index, so this array holds 16 entries, 0 to 15.
    ''' </summary>
    Public FILEN(15) As String
    Public NENDO As String
    Public TUKI As String
    Public HI As String
    ''' <summary>
    ''' This is 3001 by 321 string slots, and every slot starts as Nothing, so a reader must check
    ''' for Nothing before using an entry. The array is allocated for every new form, even if it is
    ''' never filled.
    ''' </summary>
    Public XX(3000, 320) As String
    Public ZENNIN, COUNTNIN, KEI, SYOUKEI, GOUKEI As Integer
    ''' <summary>
    ''' G54321 below has the same 12 by 7 shape, so the same pair of indexes works in both.
    ''' </summary>
    Public N54321(11, 6) As Integer
    ''' <summary>
    ''' Holds 101 entries, 0 to 100, while NINZUH holds 17.
    ''' </summary>
    Public NINZU(100) As Integer
    Public NINZUH(16) As Integer
    Public G54321(11, 6) As Integer
    Public 高校名 As String = ""
    Public I2800 As Integer = 0
    Public PAGE As Integer
    Public JUMPSW As Integer
    Public JUMPEND As Integer
    Public IMG As Image
    Public IMGNAME As String
    Public IMGBIG As String
    Public IMGSAYUU As String
    Public IMGUESITA As String
    Public STAP As Integer
    Public ENDP As Integer
    Public POIP As Integer
    Public COUNTP As Integer = 0
    Public SUPERSW As Integer = 0
    Public SUPERSW2 As Integer = 0
    Public MAXPAGE As Integer = 0
    Public PAGESW As Integer = 0

#End Region

    ''' <summary>
    ''' InitializeComponent runs first, so the controls exist before the form does anything else.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose, when disposing is True, and
            ' only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles clauses stay attached to whatever control is assigned to the field,
    ''' so replacing a control moves its handlers to the new one.
    ''' </summary>
    Friend WithEvents TB一覧クラス12 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス11 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox中高 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox後期 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox前期 As System.Windows.Forms.CheckBox
    Friend WithEvents TB該当者 As System.Windows.Forms.TextBox
    Friend WithEvents LB該当者 As System.Windows.Forms.Label
    Friend WithEvents TB全人数 As System.Windows.Forms.TextBox
    Friend WithEvents LB全人数 As System.Windows.Forms.Label
    Friend WithEvents BT取消10 As System.Windows.Forms.Button
    Friend WithEvents BT取消9 As System.Windows.Forms.Button
    Friend WithEvents BT取消8 As System.Windows.Forms.Button
    Friend WithEvents BT取消7 As System.Windows.Forms.Button
    Friend WithEvents BT取消6 As System.Windows.Forms.Button
    Friend WithEvents BT取消5 As System.Windows.Forms.Button
    Friend WithEvents BT取消4 As System.Windows.Forms.Button
    Friend WithEvents BT取消3 As System.Windows.Forms.Button
    Friend WithEvents BT取消2 As System.Windows.Forms.Button
    Friend WithEvents BT取消1 As System.Windows.Forms.Button
    Friend WithEvents LB注意 As System.Windows.Forms.Label
    Friend WithEvents BT10 As System.Windows.Forms.Button
    Friend WithEvents BT9 As System.Windows.Forms.Button
    Friend WithEvents BT8 As System.Windows.Forms.Button
    Friend WithEvents BT7 As System.Windows.Forms.Button
    Friend WithEvents BT6 As System.Windows.Forms.Button
    Friend WithEvents BT5 As System.Windows.Forms.Button
    Friend WithEvents BT4 As System.Windows.Forms.Button
    Friend WithEvents BT3 As System.Windows.Forms.Button
    Friend WithEvents BT2 As System.Windows.Forms.Button
    Friend WithEvents BT1 As System.Windows.Forms.Button
    Friend WithEvents TB一覧クラス10 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス9 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス8 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス7 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス6 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス5 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス4 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス3 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス2 As System.Windows.Forms.TextBox
    Friend WithEvents TB一覧クラス1 As System.Windows.Forms.TextBox

End Class
