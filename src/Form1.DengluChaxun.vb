Imports System.Threading
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Interaction
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Management
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Registers or logs in by sending the typed account, password and a machine fingerprint built
    ''' from the C: volume serial, the IP-enabled adapter's MAC and the CPU id to a server as URL
    ''' query values. A login reply is stripped of HTML tags, decrypted with Encryption and split
    ''' into fields that set the member id, the promotion links, the permission tier and the
    ''' remaining days. Those values land in shared fields (Checkhy, Checkhyt, dlzhi, kg) and in
    ''' Label43's text, which the query loop, the start handler and caijibeianym read later. Button1
    ''' toggles a query run: a worker thread Invokes kaishi back onto the UI thread, and kaishi
    ''' walks the grid rows until cxkg becomes 2 or the row limit is reached.
    ''' </summary>
    Sub zhudenglu(ByVal sen As String)
        ' Cleared first so that only a paid login below sets it again; caijibeianym tests it with
        ' Val, and kaishi compares it with "".
        Checkhyt = ""
        If sen = "zhuce" Then '注册
            ' Each check stops at the first failure and leaves its message in zhucepd; the account
            ' must contain "@".
            If InStr(TxtUser.Text, "@") = 0 Then zhucepd.Text = "账户填写错误，只能为邮箱！" : Exit Sub
            If Len(TxtPassword.Text) < 1 Then zhucepd.Text = "请输入密码！" : Exit Sub
            Dim yuming As String = "denglv/lianjie"
            zhucepd.Text = "稍等，操作中..."
            ' DoEvents lets the waiting text paint before the blocking server call.
            Application.DoEvents()
            If Len(TxtPassword1.Text) < 1 Or TxtPassword1.Text <> TxtPassword.Text Then zhucepd.Text = "密码输入有误，请检查！" : Exit Sub
            If IsNumeric(txtqqhao.Text) = False Or Len(txtqqhao.Text) < 5 Then zhucepd.Text = "QQ号填写错误！" : Exit Sub


            Dim zhis As String
            ' The three machine identifiers are joined with no separator; "=" and spaces are
            ' removed from the user name only.
            zhis = lobdotcn(tci(14) & "cgrj/" & yuming & ".asp?user=" & Replace(Replace(TxtUser.Text, "=", ""), " ", "") & "&password=" & TxtPassword.Text & "&mac=" & ypanh() & mac() & cpuxlh() & "&qqhao=" & txtqqhao.Text & "&rjn=" & rjn & "&sjID=5605" & "&tjian=0")
            ' The reply is matched by substring: "cunzai" means the name exists, "chenggong" means
            ' success, and anything else counts as failure.
            If InStr(zhis, "cunzai") <> 0 Then '注册存在
                zhucepd.Text = "失败！会员名存在"
            ElseIf InStr(zhis, "chenggong") <> 0 Then   '注册成功
                zhucepd.Text = "恭喜！注册成功,请登录！"
                denglua.Text = TxtUser.Text
                denglub.Text = TxtPassword.Text
                Dim shuju As String = ""
                If Dir("data.txt", FileAttribute.Normal) <> "" Then
                    shuju = duqutxt("data.txt")
                    If InStr(shuju, "[会员]") <> 0 Then
                        Dim tsua = Split(shuju, "[会员]")
                        ' The text after the first "[会员]" marker, up to a second marker if there
                        ' is one, is replaced by a "[]user[]password[]" record; Replace acts on
                        ' every occurrence of that text in the file.
                        shuju = Replace(shuju, tsua(1), "[]" & TxtUser.Text & "[]" & TxtPassword.Text & "[]")

                    End If
                    baocuntxt("data.txt", shuju, False)
                    shuju = ""
                End If
            Else
                zhucepd.Text = "软件故障，请重新打开软件"
            End If
        ElseIf sen = "denglu" Then  '登陆
            ' Only a positive day count further down sets dlzhi again, so any other login outcome
            ' leaves it empty.
            dlzhi = ""
            Dim zhis As String
            zhis = lobdotcn(tci(14) & "cgrj/denglv/ccceshi.asp?user=" & denglua.Text & "&password=" & denglub.Text & "&tjian=1" & "&rjn=" & rjn & "&mac=" & ypanh() & mac() & cpuxlh())
            ' Exactly "mmcw" means wrong credentials; any other reply under 100 characters is
            ' treated as an error, so a valid reply is taken to be longer.
            If zhis = "mmcw" Then
                MsgBox("账号密码错误！")
            ElseIf Len(zhis) < 100 Then
                MsgBox("软件错误，请关闭软件后，重新打开软件！")

            Else
                '--------------------------添加数据到text
                Dim shuju As String = duqutxt("data.txt")
                ' The credentials sit between two "[huiyuanming]" markers. If that exact pair is
                ' already present, nothing is written; if markers exist, the text after the first
                ' one is replaced; otherwise a new line is added at the top.
                If InStr(shuju, "[huiyuanming]" & denglua.Text & "|*|" & denglub.Text & "[huiyuanming]") = 0 Then
                    If InStr(shuju, "[huiyuanming]") <> 0 Then
                        Dim shz = Split(shuju, "[huiyuanming]")
                        shuju = Replace(shuju, shz(1), denglua.Text & "|*|" & denglub.Text)
                    Else
                        shuju = "[huiyuanming]" & denglua.Text & "|*|" & denglub.Text & "[huiyuanming]" & vbCrLf & shuju
                    End If
                    My.Computer.FileSystem.WriteAllText("data.txt", shuju, False)
                End If

                '-----------------------处理数据
                Dim jiami As New Encryption
                ' Tags are stripped before Base64 decoding; the decrypted text must hold at least
                ' three "|//|"-separated fields for the lines below.
                zhis = jiami.cagjm(guolvvv(zhis), "YOUR_DECRYPTION_KEY")
                huoqutext = zhis
                ' Field 0 is the member id ("0" means none). Field 1 is searched for this
                ' machine's identifiers. Field 2 is a "**"-separated list of per-product
                ' permission strings.
                Dim zhiss() As String = Split(zhis, "|//|")
                Dim zilei() As String = Split(zhiss(2), "**")
                huiyuanid = zhiss(0)
                If zhiss(0) = "0" Then
                    Module1.hyid = "请先注册/登录会员，再获取推广链接！"
                Else
                    tgljie3.Text = tci(14) & "beiancx?id=" & zhiss(0)

                    Module1.hyid = zhiss(0)

                    Dim duanx As String = ""
                    ' The reply is scanned for a "dwz.cn" short link: the text after the first
                    ' escaped "http:\/\/", up to the next "","", is kept with its backslashes
                    ' removed. Without one, the long link is used.
                    duanx = post("url=" & tci(14) & "beiancx?id=" & zhiss(0) & "&alias=&access_type=web")
                    If InStr(duanx, "dwz.cn") Then
                        Dim qian() As String = Split(duanx, "http:\/\/")
                        Dim da() As String = Split(qian(1), """,""")
                        tgljie1.Text = "http://" & Replace(da(0), "\", "")
                    Else
                        tgljie1.Text = tci(14) & "beiancx?id=" & zhiss(0)
                    End If

                    '-----------------------------------------获取会员栏目
                End If
                If InStr(zhis, "[xiaxianqk]") <> 0 Then
                    Dim qian() As String = Split(zhis, "[xiaxianqk]")
                    xiaxianqk = qian(1)
                End If


                Dim hylanmu As String = zilei(1)
                ' rjn "1" to "10" picks zilei(1) to zilei(10), so zilei needs at least rjn+1
                ' entries; any other rjn keeps zilei(1).
                If rjn = "1" Then hylanmu = zilei(1)
                If rjn = "2" Then hylanmu = zilei(2)
                If rjn = "3" Then hylanmu = zilei(3)
                If rjn = "4" Then hylanmu = zilei(4)
                If rjn = "5" Then hylanmu = zilei(5)
                If rjn = "6" Then hylanmu = zilei(6)
                If rjn = "7" Then hylanmu = zilei(7)
                If rjn = "8" Then hylanmu = zilei(8)
                If rjn = "9" Then hylanmu = zilei(9)
                If rjn = "10" Then hylanmu = zilei(10)
                ' Three outcomes. The permission matches and field 1 contains this machine's MAC,
                ' disk serial or CPU id; the permission matches but the machine is not bound; or
                ' zilei(3) holds the guest marker. All matching is case-insensitive substring
                ' search.
                If InStr(LCase(hylanmu), tci(1)) Then '判断是否有此会员权限
                    If InStr(LCase(zhiss(1)), LCase(mac())) Or InStr(LCase(zhiss(1)), LCase(ypanh())) Or InStr(LCase(zhiss(1)), LCase(cpuxlh())) Then    '判断是否锁定电脑
                        '------------------分割 判断停止时间
                        Dim viw() As String = Split(zhis, tci(2))
                        kg = 0
                        ' viw(1) is the text after the tci(2) marker. A "-" or a zero value keeps
                        ' kg at 0; a positive value sets Checkhyt, dlzhi and kg = 2, which kaishi
                        ' and caijibeianym rely on.
                        If InStr(viw(1), "-") Or (Val(viw(1)) = 0) Then
                            Label43.Text = denglua.Text & tci(3)
                            Label47.Text = tci(3)
                        Else
                            If Val(viw(1)) > 0 Then
                                Checkhy = tci(4)
                                Checkhyt = viw(1)

                                Dim bt As String = tci(5) & viw(1)
                                ' For example, "30" shows tci(5) followed by "30", while "800"
                                ' shows tci(19) in place of the count.
                                If Val(viw(1)) > 500 Then bt = tci(19)
                                Label43.Text = denglua.Text & bt

                                dlzhi = tci(1)
                                Label47.Text = tci(6) & viw(1)
                                kg = 2
                                If InStr(zhis, "[备案查询接口b]") Then beian.beianjkb = beian.jiekouguolv(Split(zhis, "[备案查询接口b]")(1))
                            Else
                                Label43.Text = tci(7)
                                Label47.Text = tci(7)
                            End If
                        End If
                    Else
                        Checkhy = tci(8)

                        Label43.Text = denglua.Text & tci(9)

                        Label47.Text = tci(9)
                    End If
                ElseIf InStr(LCase(zilei(3)), tci(10)) Then   '判断是否为游客登录上
                    Checkhy = tci(11)

                    Label43.Text = denglua.Text & tci(12)

                    Label47.Text = tci(13)
                End If
            End If

        End If
    End Sub
    Function guolvvv(ByVal zhi As String)
        ' Late-bound RegExp; the pattern removes everything from "<" to the next ">", so
        ' "<p>abc</p>" becomes "abc".
        Dim pp As Object = CreateObject("VBScript.RegExp")
        pp.IgnoreCase = False
        pp.Global = True
        pp.Pattern = "</?[^>]*>"
        zhi = pp.Replace(zhi, "")
        Return zhi
    End Function
    Function mac() As Object  '获取电脑mac

        Dim mymac As Object = "maccw"
        Dim query As New Management.ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration")
        ' When several adapters are IP-enabled, the last one enumerated wins; with none, "maccw"
        ' is returned.
        For Each item As Management.ManagementObject In query.Get

            If CBool(item("IPEnabled")) Then

                mymac = item("MACAddress")
            End If
        Next
        Return mymac
    End Function
    Function ypanh() As Object  '获取c盘序列号
        Dim yuanpanxuliehao As Object = "ypanhcw"
        Dim obj As New ManagementObject("Win32_LogicalDisk=""C:""")
        yuanpanxuliehao = obj.Properties("VolumeSerialNumber").Value
        Return yuanpanxuliehao
    End Function
    Function cpuxlh() As Object  '获取cpu序列号
        Dim cupxuliehao As Object = "cpuxlhcw"
        Dim query As New Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        Dim OBj As String = ""
        ' With several processors the last ProcessorId is kept; with none the result is "", not
        ' "cpuxlhcw", because OBj replaces the initial value.
        For Each item As Management.ManagementObject In query.Get
            OBj = item("ProcessorId")
        Next
        cupxuliehao = OBj

        Return cupxuliehao

    End Function
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button6.Click
        If InStr(tgljie3.Text, "http://") = 0 Then
            If MsgBoxResult.Ok = MsgBox("请先 快速注册/登陆？ ", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "注册/登陆") Then
                TabControl2.SelectedIndex = 0

                TextBox23.Top = GroupBox11.Top + 8

            End If
        Else
            If tgljie1.Checked Then
                Clipboard.SetText(tgljie1.Text)
                MsgBox("复制成功 您可以粘贴到任意处！")
            ElseIf tgljie3.Checked Then
                Clipboard.SetText(tgljie3.Text)
                MsgBox("复制成功 您可以粘贴到任意处！")
            End If


        End If


    End Sub

    Sub kaishi()
        Try


            Dim hanghaao As Integer = 0
            Textbox = 4
            ' kaishi runs on the UI thread, so DoEvents here is what lets a Stop click set cxkg =
            ' 2, which is checked before each query.
            While 1
                System.Threading.Thread.Sleep(1)
                Application.DoEvents()

                ' Hidden rows are skipped. Stepping past the last row throws, and the empty Catch
                ' ends the run, which then falls through to the reset below.
                If DataGridView1.Rows(hanghaao).Visible = False Then
                    hanghaao += 1
                Else
                    If Textbox <> 4 Then

                    Else
                        If cxkg = 2 Then Exit Try
                        If InStr(Trim(DataGridView1.Item(0, hanghaao).Value), ".") Then
                            ' ")" becomes ")," before splitting on ",", so "A,B(C)" gives three
                            ' parts, "A", "B(C)" and "", which fill columns 1 to 3; any other
                            ' count leaves the row unchanged.
                            Dim shanchu() As String = Split(Replace(beian.bacx(Trim(DataGridView1.Item(0, hanghaao).Value)), ")", "),"), ",")
                            If UBound(shanchu) = 2 Then
                                For i As Integer = 1 To 3
                                    If Textbox = 4 Then DataGridView1.Item(i, hanghaao).Value = shanchu(i - 1)
                                Next
                            End If
                            ' Textbox is always 4 here, so without kg = 2 rows 0 to 3 advance and
                            ' row 4 is the last one queried: five rows in all, matching the
                            ' five-row limit for temporary members.
                            If Checkhy <> "Button1.TEXT" Then
                                If hanghaao < Textbox Then
                                    If hanghaao < DataGridView1.Rows.Count - 1 Then
                                        hanghaao += 1
                                        If Textbox <> 4 Then
                                            Textbox = 4
                                        ElseIf Textbox = 4 Then
                                            Continue While
                                        End If
                                    End If
                                End If
                            End If
                            ' A paid login (kg = 2 with Checkhyt set) keeps advancing until the
                            ' grid's last row, which is queried before the loop exits.
                            If kg = 2 Then
                                Textbox = 4
                                If hanghaao < DataGridView1.Rows.Count - 1 Then
                                    hanghaao += 1
                                    If Checkhyt <> "" Then
                                        If Textbox = 4 Then
                                            Continue While
                                        End If
                                    End If
                                End If

                            End If
                        End If
                        Exit While
                    End If
                End If

            End While
        Catch ex As Exception

        End Try
        cxkg = 2
        Button1.Text = "查 询 备 案"
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        beian.jkcxshu = 0
        ' The button text doubles as the run state; either branch still starts a new thread, and
        ' after a stop its kaishi sees cxkg = 2 at the first visible row and only resets the
        ' state.
        If Button1.Text = "查 询 备 案" Then
            If MsgBoxResult.Ok = MsgBox("确定查询?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "是否查询") Then

            Else
                Exit Sub
            End If
            ' Members are told apart by "天数" or "终身" in Label43; others are offered the upgrade,
            ' but the query starts either way.
            If InStr(Label43.Text, "天数") = 0 Then
                If InStr(Label43.Text, "终身") = 0 Then
                    If MsgBoxResult.Ok = MsgBox("临时会员，支持查5条！是否开通会员？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "会员开通") Then
                        huiyuankaitong()
                    End If
                End If
            End If
            cxkg = 1

            Button1.Text = "停 止 查 询"
        ElseIf Button1.Text = "停 止 查 询" Then
            cxkg = 2
            Button1.Text = "查 询 备 案"
        End If
        Dim t As Thread
        '把查询函数赋值到线程变量
        t = New Thread(AddressOf xianchengkaishi)
        '开始启动线程
        t.Start()

    End Sub
    Private Sub xianchengkaishi()
        ' Invoke makes this thread wait while kaishi runs on the UI thread, so the loop is not a
        ' background task.
        Dim kaishibian As New MethodInvoker(AddressOf kaishi)
        Me.Invoke(kaishibian)
    End Sub

    Private Sub DataGridView1_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown


        ' Only header clicks (row -1) go on; during a run this warns, but the sort is not
        ' cancelled here.
        If e.RowIndex <> -1 Then Exit Sub

        If cxkg = 1 Then
            MsgBox("查询中不能点击排序！")
        End If

    End Sub

End Class
