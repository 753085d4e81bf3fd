Imports System.IO

Public Class Menuu

    ''' <summary>
    ''' 期限DT2 is the moment the program stops working, checked first at load. Its Year also forms
    ''' the settings file name, so each year value has its own file.
    ''' </summary>
    Public 期限DT2 As DateTime
    Public 出荷中学名称 As String

    Dim 通知4930 As String
    Dim 指導4930 As String
    Dim 調査4930 As String

    ''' <summary>
    ''' WINFOR is the first character of WINDIR, normally the system drive letter, for example "C"
    ''' from "C:\Windows". Every path is built as WINFOR &amp; ":\S4930\...".
    ''' </summary>
    Public WINFOR As String
    ''' <summary>
    ''' MAXMIN is 1 when the form was last maximized and 0 otherwise. It is stored as the first line
    ''' of the settings file.
    ''' </summary>
    Public MAXMIN As Integer
    ''' <summary>
    ''' TT2 keeps the last accepted school name, so a cancelled rename on Leave can be put back.
    ''' </summary>
    Public TT2 As String

    ''' <summary>
    ''' 開始日 is the first-save date. Comparisons with "0:00:00" treat the default, never-set DateTime
    ''' as "not started yet".
    ''' </summary>
    Dim 開始日 As DateTime

    ''' <summary>
    ''' Each DEMO flag is 1 when its password box does not hold the matching key and 0 when it does.
    ''' 情報保管 recomputes them on every save.
    ''' </summary>
    Public 通知DEMO As Integer
    Public 指導DEMO As Integer
    Public 調査DEMO As Integer
    Private Sub MDIParent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim 現在日 As DateTime
        現在日 = Now()
        '期限
        Dim 差分 As System.TimeSpan = 現在日.Subtract(期限DT2)
        ' Any positive difference, even a few minutes past 期限DT2, ends the process with End before
        ' the settings file is touched.
        If Val(差分.TotalDays) > 0 Then
            MsgBox("中学校システム(群馬)" & vbCr & vbCr & "使用期限切れです。")
            End
        End If

        WINFOR = Mid(Environment.GetEnvironmentVariable("WINDIR"), 1, 1)
        ' From here on, errors are skipped. A missing or short settings file therefore leaves the
        ' fields at their defaults instead of stopping the load.
        On Error Resume Next

        Dim yyy As System.IO.Directory
        yyy.CreateDirectory(WINFOR & ":\S4930")

        '環境設定ファイル読込
        Dim sr2 As StreamReader = Nothing
        ' The lines are read in the order 情報保管 writes them: MAXMIN, 調査 password, school name,
        ' start date, 通知, 指導, 調査. 調査PassTB is assigned twice, so the seventh line is the value it
        ' keeps.
        sr2 = New StreamReader(WINFOR & ":\S4930\fileGunma" & 期限DT2.Year.ToString & ".txt", System.Text.Encoding.Default)

        MAXMIN = sr2.ReadLine()
        調査PassTB.Text = sr2.ReadLine()
        学校名TB.Text = sr2.ReadLine()
        開始日 = sr2.ReadLine()
        通知PassTB.Text = sr2.ReadLine()
        指導PassTB.Text = sr2.ReadLine()
        調査PassTB.Text = sr2.ReadLine()

        sr2.Close()
        sr2.Dispose()

        ' The trial lock applies only after a start date was saved and while none of the three
        ' boxes holds its key. For example, a start on 1 April and a load on 2 May gives 31 days,
        ' which disables all four buttons.
        If 開始日 <> "0:00:00" And 通知PassTB.Text <> 通知4930 And 指導PassTB.Text <> 指導4930 And 調査PassTB.Text <> 調査4930 Then
            Dim 差分4 As System.TimeSpan = 現在日.Subtract(開始日)
            If 差分4.TotalDays > 30 Then
                通知表BT.Enabled = False
                指導要録BT.Enabled = False
                調査書BT.Enabled = False
                出席簿BT.Enabled = False
                MsgBox("中学校システム(群馬)" & vbCr & vbCr & "ご利用ありがとうございます。" & vbCr & vbCr & "通達しましたパスワードを入力してお使いください。")
            End If
        End If

100:
        学校名TB.Width = Len(学校名TB.Text) * 23
        ' The width is 23 pixels per character, so a 5-character name gets 115. An empty name
        ' yields 0, so placeholder text is inserted and the width is recomputed through the jump
        ' back to 100.
        If 学校名TB.Width = 0 Then
            学校名TB.Text = "中学校名"
            GoTo 100
        End If

        ' Layout must run after the name box width is set, because centring uses that width. Each
        ' control's x is half the form width minus half its own width minus 4, so an 800-wide form
        ' and a 200-wide button give 296.
        Call 画面拡縮サイズ反応(Me, e)
        If MAXMIN = 1 Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

        TT2 = 学校名TB.Text

        If 通知PassTB.Text = 通知4930 Then
            通知PassLB.Visible = False
            通知PassTB.Visible = False

        End If
        If 指導PassTB.Text = 指導4930 Then
            指導PassLB.Visible = False
            指導PassTB.Visible = False

        End If
        If 調査PassTB.Text = 調査4930 Then
            調査PassLB.Visible = False
            調査PassTB.Visible = False

        End If


    End Sub
    '画面反応
    Private Sub 画面拡縮サイズ反応(sender As Object, e As EventArgs)

        通知表BT.Location = New Point(Me.Width / 2 - 通知表BT.Size.Width / 2 - 4, 通知表BT.Location.Y)
        指導要録BT.Location = New Point(Me.Width / 2 - 指導要録BT.Size.Width / 2 - 4, 指導要録BT.Location.Y)
        調査書BT.Location = New Point(Me.Width / 2 - 調査書BT.Size.Width / 2 - 4, 調査書BT.Location.Y)
        出席簿BT.Location = New Point(Me.Width / 2 - 出席簿BT.Size.Width / 2 - 4, 出席簿BT.Location.Y)

        学校名TB.Location = New Point(Me.Width / 2 - 学校名TB.Size.Width / 2 - 4, 学校名TB.Location.Y)

        ' LB2 is pinned at y 355. PBox sits 4 pixels to its right, with its bottom 4 pixels below
        ' LB2's bottom.
        LB2.Location = New Point(Me.Width / 2 + 32, 355)
        PBox.Location = New Point(LB2.Right + 4, LB2.Bottom - PBox.Height + 4)

        通知PassLB.Location = New Point(通知表BT.Right + 7, 通知表BT.Top + 8)
        通知PassTB.Location = New Point(通知表BT.Right + 74, 通知表BT.Top + 2)

        指導PassLB.Location = New Point(指導要録BT.Right + 7, 指導要録BT.Top + 8)
        指導PassTB.Location = New Point(指導要録BT.Right + 74, 指導要録BT.Top + 2)
        調査PassLB.Location = New Point(調査書BT.Right + 7, 調査書BT.Top + 8)
        調査PassTB.Location = New Point(調査書BT.Right + 74, 調査書BT.Top + 2)

        パスワード初期化LB.Location = New Point(出席簿BT.Left - 150, LB2.Location.Y + 4)

    End Sub

    ''' <summary>
    ''' 情報保管 overwrites the settings file with the same seven-line layout the load reads. The first
    ''' save stamps the current time as 開始日, which starts the 30-day count.
    ''' </summary>
    Private Sub 情報保管()

        On Error Resume Next
        If Me.WindowState = FormWindowState.Maximized Then
            MAXMIN = 1
        Else
            MAXMIN = 0
        End If
        Dim sw As System.IO.StreamWriter = Nothing
        sw = New System.IO.StreamWriter(WINFOR & ":\S4930\fileGunma" & 期限DT2.Year.ToString & ".txt", False, System.Text.Encoding.Default)
        sw.WriteLine(MAXMIN)
        sw.WriteLine(調査PassTB.Text)
        sw.WriteLine(学校名TB.Text)
        If 開始日 = "0:00:00" Then
            開始日 = Date.Now
            sw.WriteLine(開始日)
        Else
            sw.WriteLine(開始日)
        End If
        sw.WriteLine(通知PassTB.Text)
        sw.WriteLine(指導PassTB.Text)
        sw.WriteLine(調査PassTB.Text)
        sw.Close()
        sw.Dispose()

        If 通知PassTB.Text <> 通知4930 Then
            通知DEMO = 1
        Else
            通知DEMO = 0
        End If
        If 指導PassTB.Text <> 指導4930 Then
            指導DEMO = 1
        Else
            指導DEMO = 0
        End If
        If 調査PassTB.Text <> 調査4930 Then
            調査DEMO = 1
        Else
            調査DEMO = 0
        End If
    End Sub

    Private Sub MAINFORM_FORMCLOSING(ByVal SENDER As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Call 情報保管()
        ' Closing the menu ends the whole application, except when the close was itself caused by
        ' Application.Exit.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()


    End Sub

    '成績一覧表
    Private Sub BC1(sender As Object, e As EventArgs) Handles 通知表BT.Click
        ' Settings are saved and the DEMO flags refreshed before the menu hides and the next form
        ' is shown. The other three buttons follow the same order.
        Call 情報保管()
        Me.Hide()
        Tuuti.Show()
    End Sub
    '要録
    Private Sub BC2(sender As Object, e As EventArgs) Handles 指導要録BT.Click
        Call 情報保管()
        Me.Hide()
        Sidou.Show()
    End Sub
    '資料
    Private Sub BC3(sender As Object, e As EventArgs) Handles 調査書BT.Click
        Call 情報保管()
        Me.Hide()
        Chousa.Show()
    End Sub
    '出席簿
    Private Sub BC5(sender As Object, e As EventArgs) Handles 出席簿BT.Click
        Call 情報保管()
        Me.Hide()
        Syuseki.Show()
    End Sub

    Private Sub TB2_TC(sender As Object, e As EventArgs) Handles 学校名TB.TextChanged

        学校名TB.Width = Len(学校名TB.Text) * 23
        ' Unlike the load path, an empty name here only gets a fixed width of 50, with no
        ' placeholder text.
        If 学校名TB.Width = 0 Then
            学校名TB.Width = 50
        End If

    End Sub

    Private Sub TB2_L(sender As Object, e As EventArgs) Handles 学校名TB.Leave
        ' Cancel restores TT2. Otherwise the name is trimmed at its end and becomes the new TT2,
        ' then the layout re-centres for the new width.
        If 学校名TB.Text <> TT2 Then

            If MsgBox("中学校名を変更しますか？", MsgBoxStyle.OkCancel, "確認") = MsgBoxResult.Cancel Then
                学校名TB.Text = TT2

            End If

        End If
        If 学校名TB.Text <> "" Then
            学校名TB.Text = 学校名TB.Text.TrimEnd()
            TT2 = 学校名TB.Text
        End If

        Call 画面拡縮サイズ反応(Me, e)
    End Sub
    '通知表
    Private Sub 通_TC(sender As Object, e As EventArgs) Handles 通知PassTB.Leave

        ' A matching key re-enables this button and also 出席簿BT, which the trial lock disables
        ' together with the other buttons.
        If 通知PassTB.Text = 通知4930 Then
            通知PassTB.Visible = False
            通知PassLB.Visible = False
            通知表BT.Enabled = True
            出席簿BT.Enabled = True

        End If
    End Sub
    '指導
    Private Sub 指_TC(sender As Object, e As EventArgs) Handles 指導PassTB.Leave

        If 指導PassTB.Text = 指導4930 Then
            指導PassTB.Visible = False
            指導PassLB.Visible = False
            指導要録BT.Enabled = True
            出席簿BT.Enabled = True
        End If
    End Sub

    '調査
    Private Sub 調_TCh(sender As Object, e As EventArgs) Handles 調査PassTB.Leave

        If 調査PassTB.Text = 調査4930 Then
            調査PassTB.Visible = False
            調査PassLB.Visible = False
            調査書BT.Enabled = True
            出席簿BT.Enabled = True
        End If

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles パスワード初期化LB.Click
        Dim R As System.Windows.Forms.DialogResult
        ' Button2, Cancel, is the default. A reset only clears and shows the boxes, and the file
        ' changes at the next 情報保管.
        R = MessageBox.Show("パスワードを初期化しますか？", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If R = System.Windows.Forms.DialogResult.Cancel Then
            'キャンセルされたとき
            Exit Sub
        End If
        通知PassLB.Visible = True
        通知PassTB.Visible = True
        通知PassTB.Text = ""
        指導PassLB.Visible = True
        指導PassTB.Visible = True
        指導PassTB.Text = ""
        調査PassLB.Visible = True
        調査PassTB.Visible = True
        調査PassTB.Text = ""

    End Sub
End Class
