' Holds the main window's controls, the Win32 calls it uses, and the helpers and form-level state
' behind its tabs. Some helpers (`rjgengxin`, `huiyuankaitong`) change pages by calling the click
' handlers directly and passing another control as `sender`, so the page-switching logic lives
' only in those handlers. Lookup helpers read plain text files and folders on disk. Fields
' declared with `Dim` carry state between events, and `Checkhy` is shared across several routines.
' Helpers that take `Object` have the shape a delegate or thread entry point needs.
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Text.Encoding
Imports System.ComponentModel
Imports System.Threading
Imports System.IO.Path
Imports System.Web
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls created by the designer; `WithEvents` lets the `Handles` clauses below bind their
    ''' events, so removing one here also removes its handlers.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents dsgjtimer As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents yidong1 As System.Windows.Forms.Label
    Friend WithEvents ydbeijing As System.Windows.Forms.Panel
    Friend WithEvents yidong4 As System.Windows.Forms.Label
    Friend WithEvents yidong3 As System.Windows.Forms.Label
    Friend WithEvents yidong2 As System.Windows.Forms.Label
    Friend WithEvents yidong5 As System.Windows.Forms.Label
    Friend WithEvents yidong As System.Windows.Forms.Label
    Friend WithEvents ydwz1 As System.Windows.Forms.Label
    Friend WithEvents ydwz5 As System.Windows.Forms.Label
    Friend WithEvents ydwz4 As System.Windows.Forms.Label
    Friend WithEvents ydwz3 As System.Windows.Forms.Label
    Friend WithEvents ydwz2 As System.Windows.Forms.Label
    ''' <summary>
    ''' `beikuan`, `zhuTab` and `youkuan1`/`youkuan2` are tab controls whose pages are switched by
    ''' index elsewhere, so reordering pages in the designer shifts what each index selects.
    ''' </summary>
    Friend WithEvents beikuan As System.Windows.Forms.TabControl
    Friend WithEvents beikuan1 As System.Windows.Forms.TabPage
    Friend WithEvents zhuTab As System.Windows.Forms.TabControl
    Friend WithEvents zhuTab1 As System.Windows.Forms.TabPage
    Friend WithEvents zhuTab2 As System.Windows.Forms.TabPage
    Friend WithEvents zhuTab3 As System.Windows.Forms.TabPage
    Friend WithEvents zhuTab4 As System.Windows.Forms.TabPage
    Friend WithEvents zhuTab5 As System.Windows.Forms.TabPage
    Friend WithEvents zuixiao As System.Windows.Forms.Label
    Friend WithEvents guanbi As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' `TabControl2` is driven by `Label50_Click`: index 0, 1 and 2 must stay in the order that
    ''' handler expects.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents zhucetu As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TxtPassword1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtUser As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtqqhao As System.Windows.Forms.TextBox
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents zhucepd As System.Windows.Forms.Label
    Friend WithEvents qkcz1 As System.Windows.Forms.Button
    Friend WithEvents zhuce As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents zhucetiao As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents denglua As System.Windows.Forms.TextBox
    Friend WithEvents denglub As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents denglu As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents tgljie3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents tgljie1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents shoudongkaitong As System.Windows.Forms.Label
    Friend WithEvents zhifudianji As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents denglutu As System.Windows.Forms.PictureBox
    Friend WithEvents denglvtiao As System.Windows.Forms.Label
    Friend WithEvents dingshikuan As System.Windows.Forms.GroupBox
    Friend WithEvents dingshibiao As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents dingshitiao As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents chushitirm As System.Windows.Forms.Timer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtFile1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents guanbi2 As System.Windows.Forms.Label
    Friend WithEvents tishi2 As System.Windows.Forms.Label
    Friend WithEvents fuzhisx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents youkuan1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cookies As System.Windows.Forms.Button
    Friend WithEvents yi14 As System.Windows.Forms.RadioButton
    Friend WithEvents yi9 As System.Windows.Forms.RadioButton
    Friend WithEvents yi5 As System.Windows.Forms.RadioButton
    Friend WithEvents yi10 As System.Windows.Forms.RadioButton
    Friend WithEvents yi13 As System.Windows.Forms.RadioButton
    Friend WithEvents yi11 As System.Windows.Forms.RadioButton
    Friend WithEvents yi12 As System.Windows.Forms.RadioButton
    Friend WithEvents shaodeng1 As System.Windows.Forms.PictureBox
    Friend WithEvents beitxt2 As System.Windows.Forms.Label
    Friend WithEvents yi6 As System.Windows.Forms.RadioButton
    Friend WithEvents yi8 As System.Windows.Forms.RadioButton
    Friend WithEvents yi7 As System.Windows.Forms.RadioButton
    Friend WithEvents yi4 As System.Windows.Forms.RadioButton
    Friend WithEvents yi2 As System.Windows.Forms.RadioButton
    Friend WithEvents baymcji As System.Windows.Forms.Button
    Friend WithEvents jtsc1 As System.Windows.Forms.ComboBox
    Friend WithEvents yi3 As System.Windows.Forms.RadioButton
    Friend WithEvents yi1 As System.Windows.Forms.RadioButton
    Friend WithEvents qk1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents wei8 As System.Windows.Forms.RadioButton
    Friend WithEvents wei7 As System.Windows.Forms.RadioButton
    Friend WithEvents wei11 As System.Windows.Forms.RadioButton
    Friend WithEvents wei9 As System.Windows.Forms.RadioButton
    Friend WithEvents wei10 As System.Windows.Forms.RadioButton
    Friend WithEvents shaodeng2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents weibaymcji As System.Windows.Forms.Button
    Friend WithEvents wei2 As System.Windows.Forms.RadioButton
    Friend WithEvents wei3 As System.Windows.Forms.RadioButton
    Friend WithEvents wei4 As System.Windows.Forms.RadioButton
    Friend WithEvents wei5 As System.Windows.Forms.RadioButton
    Friend WithEvents wei6 As System.Windows.Forms.RadioButton
    Friend WithEvents wei1 As System.Windows.Forms.RadioButton
    Friend WithEvents jtsc2 As System.Windows.Forms.ComboBox
    Friend WithEvents qk2 As System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents sdtianjia As System.Windows.Forms.Button
    Friend WithEvents youkuan2 As System.Windows.Forms.TabControl
    Friend WithEvents beitxt1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents guolv4 As System.Windows.Forms.TextBox
    Friend WithEvents guolv3 As System.Windows.Forms.ComboBox
    Friend WithEvents guolv2 As System.Windows.Forms.TextBox
    Friend WithEvents guolv1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents guolv5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents beitxt3 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents daochu6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents guolv11 As System.Windows.Forms.TextBox
    Friend WithEvents guolv10 As System.Windows.Forms.TextBox
    Friend WithEvents guolv9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents guolv6 As System.Windows.Forms.ComboBox
    Friend WithEvents guolv8 As System.Windows.Forms.TextBox
    Friend WithEvents guolv7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents daochu4 As System.Windows.Forms.CheckBox
    Friend WithEvents daochu5 As System.Windows.Forms.CheckBox
    Friend WithEvents daochu3 As System.Windows.Forms.CheckBox
    Friend WithEvents daochu2 As System.Windows.Forms.CheckBox
    Friend WithEvents daochu1 As System.Windows.Forms.CheckBox
    Friend WithEvents daochu As System.Windows.Forms.ComboBox
    Friend WithEvents beitxt4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents leida As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents caogentxt As System.Windows.Forms.Panel
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ding9 As System.Windows.Forms.Label
    Friend WithEvents ding3 As System.Windows.Forms.Label
    Friend WithEvents ding2 As System.Windows.Forms.PictureBox
    Friend WithEvents ding5 As System.Windows.Forms.Label
    Friend WithEvents ding4 As System.Windows.Forms.PictureBox
    Friend WithEvents ding6 As System.Windows.Forms.PictureBox
    Friend WithEvents ding8 As System.Windows.Forms.PictureBox
    Friend WithEvents ding7 As System.Windows.Forms.Label
    Friend WithEvents dingbut As System.Windows.Forms.Panel
    Friend WithEvents jiaochengtu As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents jiaocheng4 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng3 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng2 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng1 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng As System.Windows.Forms.Label
    Friend WithEvents jiaock0 As System.Windows.Forms.Panel
    Friend WithEvents jiaocheng5 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaock1 As System.Windows.Forms.Panel
    Friend WithEvents jiaocheng10 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng6 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng9 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng8 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaocheng7 As System.Windows.Forms.PictureBox
    Friend WithEvents jiaochengx As System.Windows.Forms.Label
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents labegengxin As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents gengxin3 As System.Windows.Forms.Button
    Friend WithEvents yidong6 As System.Windows.Forms.Label
    Friend WithEvents ydwz6 As System.Windows.Forms.Label
    Friend WithEvents zhuTab6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents bbgximg As System.Windows.Forms.PictureBox
    Friend WithEvents banbentxt As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mcjs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents spcjs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bdqzll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents zcqk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents zcjg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents djsc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ckscj As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiugaisc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents qkongsc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hangyitxt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents spctxt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents scjtxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents guanbi3 As System.Windows.Forms.Label
    Friend WithEvents qzjgg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtishitxt As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Grid columns of `DataGridView1`, in display order; `Column6` is a button column, so its
    ''' cells raise clicks rather than hold edited text.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents qita As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The region handle comes back as an `Integer`; X3 and Y3 are the width and height of the
    ''' ellipse used to round each corner, so 20 and 20 give corners with a 10-pixel radius.
    ''' </summary>
    Public Declare Function CreateRoundRectRgn Lib "gdi32" (ByVal X1 As Integer, ByVal Y1 As Integer, ByVal X2 As Integer, ByVal Y2 As Integer, ByVal X3 As Integer, ByVal Y3 As Integer) As Integer
    ''' <summary>
    ''' Once `SetWindowRgn` accepts a region, Windows owns that handle, so the caller must not
    ''' delete or reuse it; `bRedraw` True repaints the window at once.
    ''' </summary>
    Public Declare Function SetWindowRgn Lib "user32" (ByVal hWnd As Integer, ByVal hRgn As Integer, ByVal bRedraw As Boolean) As Integer
    ''' <summary>
    ''' Aliased to the ANSI `SendMessageA` entry point; all four arguments are passed as plain
    ''' integers, so pointers cannot be sent through this declaration.
    ''' </summary>
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' Private text and counter state shared across this form's events; none of it is reset here.
    ''' </summary>
    Private rjn As String
    Private huiyuanid As String
    Private huoqutext As String
    Private caijiymsj As String
    Private caijiymshu As Integer
    ''' <summary>
    ''' Public, so other classes can read or set it directly.
    ''' </summary>
    Public shijian1 As DateTime
    ''' <summary>
    ''' Held at form level so the thread started for a job stays reachable after the starting method
    ''' returns.
    ''' </summary>
    Dim runThread As Threading.Thread
    Private cxkg As Integer
    ''' <summary>
    ''' The byte counters are `Long`, so counts past 2,147,483,647 (about 2 GB) do not overflow.
    ''' </summary>
    Dim LastReceiveBytes As Long
    Dim ReceiveBytes As Long
    Dim TotalBytes As Long
    Dim Progress As Integer
    ''' <summary>
    ''' `ReleaseCapture` followed by sending `WM_NCLBUTTONDOWN` with `HTCAPTION` (the constants
    ''' below) makes Windows treat a mouse press on any control as a press on the title bar, which
    ''' starts moving the window.
    ''' </summary>
    Public Declare Sub ReleaseCapture Lib "User32" ()
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2


    ''' <summary>
    ''' `Dim` at class level declares private fields, visible only inside `Form1`.
    ''' </summary>
    Dim yidongkongzhi As String
    Dim xiaxianqk As String
    Dim dsgj As Integer
    Dim wenzhi As String
    Dim zxian As String
    '会员状态：由 zhudenglu 设置，kaishi 和 caijibeianym 读取
    Dim Checkhy As String
    ''' <summary>
    ''' `Checkhyt` and `dlzhi` are strings kept beside `Checkhy`; nothing in these lines sets them.
    ''' </summary>
    Dim Checkhyt As String
    Dim dlzhi As String
    Dim kg As Integer
    ''' <summary>
    ''' An `Integer` field named `Textbox`; it is not a control, despite the name.
    ''' </summary>
    Dim Textbox As Integer

    '过滤左右空格
    Function guolvza(ByVal zhi As String) As String
        ' Only space, tab, CR and LF are removed from the ends, so " \tabc\r\n" becomes "abc".
        ' Other blanks, such as the full-width space U+3000 or a non-breaking space, stay. Passing
        ' Nothing throws.
        Return zhi.Trim(" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf)
    End Function

    '不含汉字时返回 "wu"
    Function hangziguolv(ByVal zhi As String) As String
        ' Checks each character against U+4E00..U+9FA5, the basic CJK Unified Ideographs block. It
        ' returns "you" on the first hit, so "abc中" gives "you". Characters outside that block,
        ' such as full-width punctuation or extension ideographs, do not count. An empty string
        ' skips the loop and gives "wu".
        For Each zi As Char In zhi
            If zi >= ChrW(&H4E00) And zi <= ChrW(&H9FA5) Then Return "you"
        Next
        Return "wu"
    End Function

    ''' <summary>
    ''' The `Object` parameter matches a `ParameterizedThreadStart`, so this can be handed to a
    ''' `Thread` as its entry point. It passes the argument through to `caijibeianym` unchanged.
    ''' </summary>
    Private Sub caijijuti(ByVal index As Object)
        caijibeianym(index)
    End Sub

    ''' <summary>
    ''' Explains the name part of a domain (before the first dot) from mc.txt (nouns) or spc.txt
    ''' (shop words) beside the program, one "name|explanation" a line.
    ''' </summary>
    Function cx(ByVal yuming As String, ByVal zhonglei As String) As String
        ' Built from the program's base directory, so the file is found wherever the current
        ' directory points; `zhonglei` "mc" gives "mc.txt".
        Dim lujin As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, zhonglei & ".txt")
        If IO.File.Exists(lujin) Then
            ' The whole file is read again on every call, with no caching, so repeated lookups
            ' cost one file read each.
            For Each hang As String In IO.File.ReadAllLines(lujin, System.Text.Encoding.UTF8)
                ' `InStr` gives the position of "|" or 0; `And` with a `Boolean` acts bitwise,
                ' which yields nonzero only when both hold. For the line "abc|example" and
                ' `yuming` "abc.com", both sides give "abc", and "example" is returned. The first
                ' matching line wins. The comparison is case-sensitive, and text after a second
                ' "|" is dropped.
                If InStr(hang, "|") And Split(hang, "|")(0) = Split(yuming, ".")(0) Then Return Split(hang, "|")(1)
            Next
        End If
        ' Returned both when the file is missing and when no line matches, so callers cannot tell
        ' the two apart.
        Return "无解释"
    End Function

    '清空缓存：删除 zongyuming 下的域名列表
    Private Sub qingkonghuancun()
        ' A relative path, resolved against the current working directory and not the program
        ' folder (unlike `cx`), so changing the working directory changes which folder is emptied.
        If IO.Directory.Exists("zongyuming") Then
            For Each wenjian As String In IO.Directory.GetFiles("zongyuming")
                ' Only files directly inside the folder are deleted; subfolders and the folder
                ' itself remain. A locked file throws and stops the loop, leaving later files in
                ' place.
                IO.File.Delete(wenjian)
            Next
        End If
    End Sub

    '公告
    Private Sub xianshigonggao(ByVal zhi As Object)
        ' The `Object` value is converted to `String` on assignment. The parameter type lets this
        ' be passed to `Control.Invoke` with an argument array.
        Label55.Text = zhi
    End Sub

    ''' <summary>
    ''' Expects `zhi` to contain the "[更新]" marker.
    ''' </summary>
    Sub rjgengxin(ByVal zhi As String)
        ' The version label is hidden first so the update text takes its place.
        banbentxt.Visible = False
        ' Keeps the text between the first and second "[更新]"; "v2[更新]notes" gives "notes". Without
        ' the marker, index 1 does not exist and this throws.
        labegengxin.Text = Split(zhi, "[更新]")(1)
        ' Calls the click handler with `ydwz6` as sender, so the form reacts as if that label had
        ' been clicked, which leads to the update page.
        ydwz2_Click(ydwz6, EventArgs.Empty)
    End Sub

    Sub huiyuankaitong()
        ' First switches the main page as if `ydwz5` were clicked, then selects the membership
        ' sub-tab through `Label50_Click`. The order matters: the inner tab is set after its page
        ' is shown.
        ydwz2_Click(ydwz5, EventArgs.Empty)
        ' Passing `Label51` selects `TabControl2` index 2.
        Label50_Click(Label51, EventArgs.Empty)
    End Sub

    '会员页的标签：注册、登录、正式会员获取
    Private Sub Label50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label50.Click, Label52.Click, Label51.Click
        ' `sender.name` is late-bound and compared as a string, so renaming one of these labels
        ' makes its click do nothing without any error. Each case picks a `TabControl2` page and
        ' puts `TextBox23` 8 pixels below the top of the matching group box; `GroupBox11.Top` = 40
        ' puts it at 48.
        Select Case sender.name
            Case "Label50"
                TabControl2.SelectedIndex = 0
                TextBox23.Top = GroupBox11.Top + 8
            Case "Label52"
                TabControl2.SelectedIndex = 1
                TextBox23.Top = GroupBox10.Top + 8
            Case "Label51"
                TabControl2.SelectedIndex = 2
                TextBox23.Top = GroupBox7.Top + 8
        End Select
    End Sub

    ''' <summary>
    ''' Only shows `GroupBox6`; nothing here hides it again.
    ''' </summary>
    Private Sub Label37_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label37.Click
        GroupBox6.Visible = True
    End Sub

End Class
