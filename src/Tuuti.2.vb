Partial Public Class Tuuti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, before any typing, so the Enter handling below is active for
    ''' every field from the start. It turns on key preview and wires the form's own KeyDown to the
    ''' same handler that the Handles clause already ties to each entry box.
    ''' </summary>
    Private Sub Tuuti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets the form see keys before the focused control handles them.
        Me.KeyPreview = True
        ' With this line and the Handles clause, one Enter press in a listed box can raise
        ' Tuuti_KeyDown twice, first for the form and then for the box. The handler never reads
        ' sender and decides only from ActiveControl and the key, so both raises choose the same
        ' branch. When the Enter branch suppresses the key, the event is marked handled, so the
        ' box's own KeyDown does not fire again and focus moves one step, not two.
        AddHandler Me.KeyDown, AddressOf Tuuti_KeyDown
    End Sub

    ' The data-entry boxes' own KeyDown joins here too; with KeyPreview on, the form takes Enter first.
    Private Sub Tuuti_KeyDown(sender As Object, e As KeyEventArgs) Handles TB465.KeyDown, TB466.KeyDown, TB467.KeyDown, TB469.KeyDown, TB470.KeyDown, TB471.KeyDown, TB472.KeyDown, TB473.KeyDown, TB475.KeyDown, TB476.KeyDown, TB477.KeyDown, TB478.KeyDown, _
            TB479.KeyDown, TB481.KeyDown, TB482.KeyDown, TB483.KeyDown, TB484.KeyDown, TB485.KeyDown, TB487.KeyDown, TB488.KeyDown, TB489.KeyDown, TB490.KeyDown, TB491.KeyDown, TB493.KeyDown, _
            TB494.KeyDown, TB495.KeyDown, TB496.KeyDown, TB497.KeyDown, TB499.KeyDown, TB500.KeyDown, TB501.KeyDown, TB502.KeyDown, TB503.KeyDown, TB505.KeyDown, TB506.KeyDown, TB507.KeyDown, _
            TB508.KeyDown, TB509.KeyDown, TB511.KeyDown, TB512.KeyDown, TB513.KeyDown, TB514.KeyDown, TB515.KeyDown, TB517.KeyDown, TB518.KeyDown, TB519.KeyDown, TB520.KeyDown, TB521.KeyDown, _
            TB523.KeyDown, TB524.KeyDown, TB525.KeyDown, TB526.KeyDown, TB527.KeyDown, TB529.KeyDown, TB530.KeyDown, TB531.KeyDown, TB532.KeyDown, TB533.KeyDown, TB535.KeyDown, TB536.KeyDown, _
            TB543.KeyDown, 修了年TB.KeyDown, 修了日TB.KeyDown, 修了月TB.KeyDown, 学年1TB.KeyDown, 学年2TB.KeyDown, 学校名1TB.KeyDown, 学校名2TB.KeyDown, 学級1TB.KeyDown, 年度TB.KeyDown, 必観101.KeyDown, 必観102.KeyDown, _
            必観103.KeyDown, 必観104.KeyDown, 必観105.KeyDown, 必観106.KeyDown, 必観107.KeyDown, 必観108.KeyDown, 必観109.KeyDown, 必観110.KeyDown, 必観111.KeyDown, 必観112.KeyDown, 必観113.KeyDown, 必観114.KeyDown, _
            必観115.KeyDown, 必観116.KeyDown, 必観117.KeyDown, 必観118.KeyDown, 必観119.KeyDown, 必観120.KeyDown, 必観121.KeyDown, 必観122.KeyDown, 必観123.KeyDown, 必観124.KeyDown, 必観125.KeyDown, 必観126.KeyDown, _
            必観127.KeyDown, 必観128.KeyDown, 必観129.KeyDown, 必観130.KeyDown, 必観131.KeyDown, 必観132.KeyDown, 必観133.KeyDown, 必観134.KeyDown, 必観135.KeyDown, 必観136.KeyDown, 必観137.KeyDown, 必観201.KeyDown, _
            必観202.KeyDown, 必観203.KeyDown, 必観204.KeyDown, 必観205.KeyDown, 必観206.KeyDown, 必観207.KeyDown, 必観208.KeyDown, 必観209.KeyDown, 必観210.KeyDown, 必観211.KeyDown, 必観212.KeyDown, 必観213.KeyDown, _
            必観214.KeyDown, 必観215.KeyDown, 必観216.KeyDown, 必観217.KeyDown, 必観218.KeyDown, 必観219.KeyDown, 必観220.KeyDown, 必観221.KeyDown, 必観222.KeyDown, 必観223.KeyDown, 必観224.KeyDown, 必観225.KeyDown, _
            必観226.KeyDown, 必観227.KeyDown, 必観228.KeyDown, 必観229.KeyDown, 必観230.KeyDown, 必観231.KeyDown, 必観232.KeyDown, 必観233.KeyDown, 必観234.KeyDown, 必観235.KeyDown, 必観236.KeyDown, 必観237.KeyDown, _
            必観301.KeyDown, 必観302.KeyDown, 必観303.KeyDown, 必観304.KeyDown, 必観305.KeyDown, 必観306.KeyDown, 必観307.KeyDown, 必観308.KeyDown, 必観309.KeyDown, 必観310.KeyDown, 必観311.KeyDown, 必観312.KeyDown, _
            必観313.KeyDown, 必観314.KeyDown, 必観315.KeyDown, 必観316.KeyDown, 必観317.KeyDown, 必観318.KeyDown, 必観319.KeyDown, 必観320.KeyDown, 必観321.KeyDown, 必観322.KeyDown, 必観323.KeyDown, 必観324.KeyDown, _
            必観325.KeyDown, 必観326.KeyDown, 必観327.KeyDown, 必観328.KeyDown, 必観329.KeyDown, 必観330.KeyDown, 必観331.KeyDown, 必観332.KeyDown, 必観333.KeyDown, 必観334.KeyDown, 必観335.KeyDown, 必観336.KeyDown, _
            必観337.KeyDown, 必観401.KeyDown, 必観402.KeyDown, 必観403.KeyDown, 必観404.KeyDown, 必観405.KeyDown, 必観406.KeyDown, 必観407.KeyDown, 必観408.KeyDown, 必観409.KeyDown, 必観410.KeyDown, 必観411.KeyDown, _
            必観412.KeyDown, 必観413.KeyDown, 必観414.KeyDown, 必観415.KeyDown, 必観416.KeyDown, 必観417.KeyDown, 必観418.KeyDown, 必観419.KeyDown, 必観420.KeyDown, 必観421.KeyDown, 必観422.KeyDown, 必観423.KeyDown, _
            必観424.KeyDown, 必観425.KeyDown, 必観426.KeyDown, 必観427.KeyDown, 必観428.KeyDown, 必観429.KeyDown, 必観430.KeyDown, 必観431.KeyDown, 必観432.KeyDown, 必観433.KeyDown, 必観434.KeyDown, 必観435.KeyDown, _
            必観436.KeyDown, 必観437.KeyDown, 必評11.KeyDown, 必評12.KeyDown, 必評13.KeyDown, 必評14.KeyDown, 必評15.KeyDown, 必評16.KeyDown, 必評17.KeyDown, 必評18.KeyDown, 必評19.KeyDown, 必評21.KeyDown, _
            必評22.KeyDown, 必評23.KeyDown, 必評24.KeyDown, 必評25.KeyDown, 必評26.KeyDown, 必評27.KeyDown, 必評28.KeyDown, 必評29.KeyDown, 必評31.KeyDown, 必評32.KeyDown, 必評33.KeyDown, 必評34.KeyDown, _
            必評35.KeyDown, 必評36.KeyDown, 必評37.KeyDown, 必評38.KeyDown, 必評39.KeyDown, 必評41.KeyDown, 必評42.KeyDown, 必評43.KeyDown, 必評44.KeyDown, 必評45.KeyDown, 必評46.KeyDown, 必評47.KeyDown, _
            必評48.KeyDown, 必評49.KeyDown, 担任1TB.KeyDown, 校長1TB.KeyDown, 校長2TB.KeyDown, 氏名TB.KeyDown, 番号1TB.KeyDown
        ' The checks run in a fixed order: controls that are skipped in tab order, then controls
        ' whose name contains "Multi", then the Enter key. The first test that matches decides the
        ' outcome, so a multi-line box with TabStop off takes the first branch. Keys other than
        ' Enter fall through every branch with the event untouched.
        If Not ActiveControl.TabStop Then
            ' Leaving Handled false lets the focused control process the key itself, so Enter is
            ' not turned into a focus move for controls outside the tab order.
            e.Handled = False

        ElseIf ActiveControl.Name.Contains("Multi") Then
            ' Multi-line fields keep Enter for new lines.
            Return

        ElseIf e.KeyCode = Keys.Enter Then
            ' Shift+Enter moves focus backward; plain Enter moves forward.
            ProcessTabKey(Not e.Shift)
            ' Setting SuppressKeyPress also marks the event handled, and the Enter character never
            ' reaches the box, so a single-line field gets no stray input. For example, Enter in
            ' 氏名TB moves focus to the next tab-stop control, and Shift+Enter moves it to the
            ' previous one. ProcessTabKey returns whether a control was found, and that result is
            ' ignored.
            e.SuppressKeyPress = True


        End If
    End Sub

End Class
