' Sets up the main borderless window: on load it fills a schedule list with download and deletion
' dates, lays out the controls by hand in kongjiandaxiao, and wires a custom top menu. The menu is
' a row of labels ydwz1 to ydwz6, each paired with a thin underline panel yidong1 to yidong6 and
' with a zhuTab page by index. The field yidongkongzhi holds the name of the selected label: the
' click handler writes it, and the mouse-move handler reads it so hover underlines disappear while
' the selected one stays. Dragging PictureBox1 moves the window, and guanbi and zuixiao close or
' minimize it.
Imports System.Management
Imports System.Web

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        ListBox1.Items.Clear()
        Dim x As Integer = 0
        ' Builds one ListBox1 line per jtsc1 entry and appends a yyyy-MM-dd date to that entry.
        ' The deletion date is always the download date plus one day. With five entries, d=0..2
        ' use today, today+1 and today+2, then d=3 and d=4 use x=-1 and x=-2, which are yesterday
        ' and the day before.
        For d As Integer = 0 To jtsc1.Items.Count - 1

            ' The first three entries count forward from today, using d itself as the day offset.
            If d < 3 Then
                ListBox1.Items.Add(Format(DateTime.Now.AddDays(d), "M.d日") + "下载的com域名" + Format(DateTime.Now.AddDays(d + 1), "MM.d") + "凌晨2点开始删除")

                ' The jtsc1 item text is rewritten in place, so it gains the same date that this
                ' row's ListBox1 line shows as the download day.
                jtsc1.Items.Item(d) = jtsc1.Items(d) & " " & Format(DateTime.Now.AddDays(d), "yyyy-MM-dd")

            Else
                ' x starts at 0 and is decremented before use, so later entries step backwards one
                ' day each, starting from yesterday.
                x = x - 1
                ListBox1.Items.Add(Format(DateTime.Now.AddDays(x), "M.dd日") + "下载的com域名" + Format(DateTime.Now.AddDays(x + 1), "M.d") + "凌晨2点开始删除")

                jtsc1.Items.Item(d) = jtsc1.Items(d) & " " & Format(DateTime.Now.AddDays(x), "yyyy-MM-dd")


            End If
        Next
        ' This guard stops Label9 from reading item 0 when jtsc1 was empty and the list stayed
        ' empty.
        If ListBox1.Items.Count > 0 Then
            Label9.Text = ListBox1.Items.Item(0)
        End If
        Control.CheckForIllegalCrossThreadCalls = False
        DataGridView1.AllowUserToResizeRows = False
        ' Loads a fixed page into WebBrowser1. That browser is later sized inside Panel1 by
        ' kongjiandaxiao.
        WebBrowser1.Navigate("http://www.chaicp.com/?d_name=sample-domain.example")

        ' Layout runs after the lists are filled. Setting yidongkongzhi to "ydwz1" marks the first
        ' menu label as selected, so hovering over ydbeijing keeps its underline visible.
        kongjiandaxiao()
        ' A transparent control shows its parent, so moving PictureBox2 and Label3 onto
        ' PictureBox1 lets the picture show behind them.
        PictureBox2.Parent = PictureBox1
        Label3.Parent = PictureBox1
        yidongkongzhi = "ydwz1"

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        ReleaseCapture()
        ' ReleaseCapture must run first because the control took mouse capture on button-down.
        ' With capture released, sending WM_NCLBUTTONDOWN with hit-test HTCAPTION makes
        ' Windows run its title-bar drag, which is how the borderless window moves.
        SendMessage(Me.Handle.ToInt64(), WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' Positions and sizes the controls in code rather than in the designer. Later statements read
    ''' sizes set earlier, so reordering the statements changes the result.
    ''' </summary>
    Sub kongjiandaxiao()
        '大小边框
        PictureBox1.BackColor = Me.BackColor
        ' beikuan is sized from the form's width before the form is resized to PictureBox1 below.
        beikuan.Width = Me.Width
        beikuan.Height = Me.Height - 210
        beikuan.Top = 38
        beikuan.SendToBack()
        ' Moving zhuTab up 30 pixels pushes its top strip outside the parent. Its pages are
        ' switched through SelectedIndex from the menu click handler.
        zhuTab.Top = -30
        zhuTab.Left = 80
        zhuTab.Width = beikuan1.Width
        zhuTab.Height = beikuan1.Height + 50


        ' The form takes its size from PictureBox1 plus a small margin, so PictureBox1 decides the
        ' window size.
        Me.Width = PictureBox1.Width + 3
        Me.Height = PictureBox1.Height + 5


        ydbeijing.Width = PictureBox1.Width
        ydbeijing.Height = PictureBox1.Height - 100
        ydbeijing.Top = PictureBox1.Top + 100
        ydbeijing.Left = PictureBox1.Left


        '移动菜单
        yidong.Top = 40
        yidong.Height = 2
        yidong.Width = PictureBox1.Width + 2
        yidong.Left = PictureBox1.Left - 2


        yidong1.BackColor = Me.BackColor
        yidong1.Top = 40
        yidong1.Height = 2
        yidong1.Left = yidong.Left


        yidong2.BackColor = Me.BackColor
        yidong2.Top = 40
        yidong2.Height = 2
        ' Each underline is placed to the right of the previous one. Its Left is its own width
        ' plus the previous Left plus 8. With PictureBox1.Left=0 and widths of 60, yidong1 sits at
        ' -2, yidong2 at 66 and yidong3 at 134.
        yidong2.Left = yidong2.Width + yidong1.Left + 8
        yidong2.Visible = False


        yidong3.BackColor = Me.BackColor
        yidong3.Top = 40
        yidong3.Height = 2
        yidong3.Left = yidong3.Width + yidong2.Left + 8
        yidong3.Visible = False


        yidong4.BackColor = Me.BackColor

        yidong4.Top = 40
        yidong4.Height = 2
        yidong4.Left = yidong4.Width + yidong3.Left + 8
        yidong4.Visible = False

        yidong5.BackColor = Me.BackColor

        yidong5.Top = 40
        yidong5.Height = 2
        yidong5.Left = yidong5.Width + yidong4.Left + 8
        yidong5.Visible = False




        yidong6.BackColor = Me.BackColor
        yidong6.Top = 40
        yidong6.Height = 2
        yidong6.Left = yidong6.Width + yidong5.Left + 8
        yidong6.Visible = False


        Panel12.Width = zhuTab1.Width
        Panel12.Top = 0
        Panel12.Left = 0
        Panel12.Height = zhuTab1.Height

        jiaochengtu.Width = zhuTab1.Width
        jiaochengtu.Top = 15
        jiaochengtu.Left = -50
        jiaochengtu.Height = zhuTab1.Height - 40

        jiaock0.Left = 20
        jiaock0.Top = 5

        jiaock1.Left = Panel12.Width - jiaock1.Width - 115
        jiaock1.Top = 5

        ' This indexes columns 0 to 5, so the grid needs at least six columns when this runs.
        DataGridView1.Columns(0).Width = 110
        DataGridView1.Columns(1).Width = 55
        DataGridView1.Columns(2).Width = 250
        DataGridView1.Columns(3).Width = 80
        DataGridView1.Columns(4).Width = 60
        DataGridView1.Columns(5).Width = 110

        DataGridView1.Top = 15
        DataGridView1.Left = 15
        ' The product is converted to an integer width. For example, a zhuTab1 width of 1000 gives
        ' 650.
        DataGridView1.Width = zhuTab1.Width * 0.65
        DataGridView1.Height = zhuTab1.Height - 40

        youkuan1.Left = DataGridView1.Left + DataGridView1.Width + 5
        youkuan1.Top = DataGridView1.Top
        ' youkuan1 fills the space to the right of the grid, minus a 115-pixel margin. With the
        ' numbers above, 1000-(15+650+115) gives 220.
        youkuan1.Width = zhuTab1.Width - (DataGridView1.Left + DataGridView1.Width + 115)
        youkuan1.Height = DataGridView1.Height * 0.8


        Panel2.Width = TabPage1.Width - 3
        Panel2.Left = 0
        Panel3.Width = Panel2.Width
        Panel3.Left = 0
        Panel3.Top = Panel2.Top
        beitxt1.Width = Panel2.Width - 3
        beitxt1.Left = 1

        beitxt2.Width = beitxt1.Width
        beitxt2.Left = 1
        beitxt2.Top = beitxt1.Top

        beitxt3.Width = beitxt1.Width
        beitxt3.Left = 1
        beitxt3.Top = Panel2.Top

        Panel10.Top = beitxt3.Top + beitxt1.Height

        beitxt4.Width = beitxt1.Width
        beitxt4.Left = 1

        Label55.Top = PictureBox1.Height - 30
        Label55.Width = Me.Width
        Label55.Left = 0
        Label55.Height = 35

        caogentxt.Top = ydbeijing.Top - 20
        caogentxt.Left = 5

        dingbut.Top = 2
        dingbut.Left = Me.Width - dingbut.Width - 100

        Panel8.Width = Panel3.Width
        Panel8.Top = beitxt2.Top + beitxt2.Height + 3

        TxtFile1.Width = Panel2.Width - 3
        TxtFile1.Left = 1

        Label14.Top = TxtFile1.Top + 5
        Label14.Left = TxtFile1.Width - 50

        txtishitxt.Top = TxtFile1.Height - txtishitxt.Height
        txtishitxt.Left = TxtFile1.Left + 2

        sdtianjia.Left = (TabPage1.Width - sdtianjia.Width) / 2

        youkuan2.Left = DataGridView1.Left + DataGridView1.Width + 5
        ' youkuan2 sits below youkuan1, which takes 80% of the grid height, and takes the rest
        ' minus 4 pixels. For a 400-pixel grid that is 320 and 76.
        youkuan2.Top = youkuan1.Height + 20
        youkuan2.Width = youkuan1.Width
        youkuan2.Height = DataGridView1.Height - youkuan1.Height - 4
        '登陆
        GroupBox2.Top = DataGridView1.Top - 7
        GroupBox2.Left = DataGridView1.Left
        GroupBox2.Width = DataGridView1.Width
        GroupBox2.Height = DataGridView1.Height + 8

        Panel14.Top = 50
        ' Centres Panel14 horizontally within GroupBox2.
        Panel14.Left = GroupBox2.Width / 2 - Panel14.Width / 2

        GroupBox1.Top = DataGridView1.Top - 7
        GroupBox1.Left = DataGridView1.Left
        GroupBox1.Width = DataGridView1.Width
        GroupBox1.Height = DataGridView1.Height + 8

        Panel1.Top = 0
        Panel1.Left = 0
        Panel1.Width = GroupBox1.Width - 20
        Panel1.Height = GroupBox1.Height - 20

        WebBrowser1.Top = 30
        WebBrowser1.Left = 30
        WebBrowser1.Width = Panel1.Width
        WebBrowser1.Height = Panel1.Height

        guanbi2.Top = 10
        guanbi2.Left = Panel1.Width - 10
        guanbi3.Top = 10
        guanbi3.Left = Panel1.Width - 10
        tishi2.Top = Panel1.Height - 30
        tishi2.Left = Panel1.Width / 2 - tishi2.Width / 2

        shaodeng1.Top = baymcji.Top + 3
        WebBrowser1.IsWebBrowserContextMenuEnabled = False
        WebBrowser2.IsWebBrowserContextMenuEnabled = False


        ' Each menu label copies the Left and Width of its underline, so the label and bar line
        ' up. This must come after the underline chain above.
        ydwz1.Left = yidong1.Left
        ydwz1.Width = yidong1.Width
        ydwz2.Left = yidong2.Left
        ydwz2.Width = yidong2.Width
        ydwz3.Left = yidong3.Left
        ydwz3.Width = yidong3.Width
        ydwz4.Left = yidong4.Left
        ydwz4.Width = yidong4.Width
        ydwz5.Left = yidong5.Left
        ydwz5.Width = yidong5.Width
        ydwz6.Left = yidong6.Left
        ydwz6.Width = yidong6.Width

        Label3.BackColor = Me.BackColor
        ' These controls take the form's background colour as their text colour, so the theme
        ' colour is set in one place.
        Label51.ForeColor = Me.BackColor
        zhifudianji.ForeColor = Me.BackColor

        Label69.ForeColor = Me.BackColor
        tgljie1.ForeColor = Me.BackColor
        tgljie3.ForeColor = Me.BackColor
        Label82.ForeColor = Me.BackColor
        guanbi2.ForeColor = Me.BackColor
        tishi2.ForeColor = Me.BackColor
        fuzhisx.ForeColor = Me.BackColor
        beitxt1.BackColor = Me.BackColor
        beitxt2.BackColor = Me.BackColor
        beitxt3.BackColor = Me.BackColor
        beitxt4.BackColor = Me.BackColor
        Label12.ForeColor = Me.BackColor

        Panel4.Top = zhuTab5.Top + 10
        denglvtiao.BackColor = Me.BackColor
        zhucetiao.BackColor = Me.BackColor
        ' After the reparenting, Top and Left are relative to zhucetiao. The -60 roughly centres
        ' an image about 120 pixels wide.
        zhucetu.Parent = zhucetiao
        zhucetu.Top = 3
        zhucetu.Left = zhucetiao.Width / 2 - 60
        denglutu.Parent = denglvtiao
        denglutu.Top = 3
        denglutu.Left = denglvtiao.Width / 2 - 60

        dingshitiao.BackColor = Me.BackColor

        dingshikuan.Top = 80
        dingshikuan.Left = zhuTab4.Width / 2 - 120

        dingshibiao.Parent = dingshitiao
        dingshibiao.Left = dingshitiao.Width / 2 - 60

        GroupBox4.Top = 80
        GroupBox4.Left = zhuTab6.Width / 2 - 120
        bbgximg.Top = 2
        bbgximg.Left = Label13.Width / 2 - 55
        bbgximg.Parent = Label13


    End Sub

    ''' <summary>
    ''' Shared click handler for the menu labels and for guanbi and zuixiao. It clears every
    ''' underline and highlight, then marks the sender. sender.name is resolved late-bound, so every
    ''' sender must expose a Name. guanbi and zuixiao skip the clearing, so the page's highlight and
    ''' name stay.
    ''' </summary>
    Private Sub ydwz2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ydwz1.Click, ydwz2.Click, ydwz3.Click, ydwz4.Click, ydwz5.Click, ydwz6.Click, guanbi.Click, zuixiao.Click

        GroupBox1.Visible = False
        ' Close and minimize jump past the reset, so yidongkongzhi and the current underline stay
        ' as they are. They then reach their own Case in the Select below.
        If sender.name = "guanbi" Or sender.name = "zuixiao" Then GoTo chuangkouanniu
        ' Records the selected label so that the mouse-move handler for ydbeijing knows which
        ' underline to keep.
        yidongkongzhi = sender.name
        yidong1.Visible = False
        ydwz1.ForeColor = Color.Black

        yidong2.Visible = False
        ydwz2.ForeColor = Color.Black


        yidong3.Visible = False
        ydwz3.ForeColor = Color.Black

        yidong4.Visible = False
        ydwz4.ForeColor = Color.Black

        yidong5.Visible = False
        ydwz5.ForeColor = Color.Black


        yidong6.Visible = False
        ydwz6.ForeColor = Color.Black

chuangkouanniu:
        Select Case sender.name
            Case "ydwz1"
                zhuTab.SelectedIndex = 0
                yidong1.Visible = True
                ydwz1.ForeColor = Me.BackColor

            Case "ydwz2"
                zhuTab.SelectedIndex = 1

                yidong2.Visible = True
                ydwz2.ForeColor = Me.BackColor

            Case "ydwz3"
                zhuTab.SelectedIndex = 2

                yidong3.Visible = True
                ydwz3.ForeColor = Me.BackColor

            Case "ydwz4"
                zhuTab.SelectedIndex = 3

                yidong4.Visible = True
                ydwz4.ForeColor = Me.BackColor

            Case "ydwz5"
                zhuTab.SelectedIndex = 4

                yidong5.Visible = True
                ydwz5.ForeColor = Me.BackColor


            Case "ydwz6"
                zhuTab.SelectedIndex = 5

                yidong6.Visible = True
                ydwz6.ForeColor = Me.BackColor

            Case "guanbi"
                ' The form is disposed only when the user confirms with OK. Cancel leaves the
                ' window open.
                If MsgBoxResult.Ok = MsgBox("确定关闭软件？ ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "软件关闭") Then
                    Me.Dispose()
                End If


            Case "zuixiao"

                Me.WindowState = FormWindowState.Minimized
        End Select
    End Sub

    Private Sub ydwz1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ydwz1.MouseMove, ydwz2.MouseMove, ydwz3.MouseMove, ydwz4.MouseMove, ydwz5.MouseMove, ydwz6.MouseMove, ydbeijing.MouseMove, PictureBox1.MouseMove, guanbi.MouseMove, zuixiao.MouseMove

        ' Hovering over a menu label shows its underline. Moving onto ydbeijing or PictureBox1 is
        ' treated as leaving the menu and the buttons.
        Select Case sender.name
            Case "ydwz1"
                yidong1.Visible = True
            Case "ydwz2"
                yidong2.Visible = True
            Case "ydwz3"
                yidong3.Visible = True
            Case "ydwz4"
                yidong4.Visible = True
            Case "ydwz5"
                yidong5.Visible = True
            Case "ydwz6"
                yidong6.Visible = True
            Case "ydbeijing"
                ' Every underline except the one named in yidongkongzhi is hidden, so the hover
                ' marks disappear while the selected page keeps its bar.
                If yidongkongzhi <> "ydwz1" Then
                    yidong1.Visible = False
                End If
                If yidongkongzhi <> "ydwz2" Then
                    yidong2.Visible = False
                End If
                If yidongkongzhi <> "ydwz3" Then
                    yidong3.Visible = False
                End If
                If yidongkongzhi <> "ydwz4" Then
                    yidong4.Visible = False
                End If
                If yidongkongzhi <> "ydwz5" Then
                    yidong5.Visible = False
                End If
                If yidongkongzhi <> "ydwz6" Then
                    yidong6.Visible = False
                End If
                ' Leaving the buttons returns guanbi and zuixiao to their 14.25 size, undoing the
                ' 16 size used while hovering.
                guanbi.Font = New System.Drawing.Font("微软雅黑", 14.25)
                zuixiao.Font = New System.Drawing.Font("微软雅黑", 14.25)
            Case "PictureBox1"
                guanbi.Font = New System.Drawing.Font("微软雅黑", 14.25)
                zuixiao.Font = New System.Drawing.Font("微软雅黑", 14.25)
            Case "guanbi"
                ' Only the hovered button grows, so one button can stay enlarged until the pointer
                ' crosses ydbeijing or PictureBox1.
                guanbi.Font = New System.Drawing.Font("微软雅黑", 16)
            Case "zuixiao"
                zuixiao.Font = New System.Drawing.Font("微软雅黑", 16)
        End Select
    End Sub

End Class
