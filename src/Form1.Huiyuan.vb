Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer is switched off first so this startup work runs only once. It then builds the
    ''' downline-member list, loads the companion page, restores a saved login, reads the server
    ''' reply text and acts on the markers found in it.
    ''' </summary>
    Private Sub chushitirm_Tick(sender As Object, e As EventArgs) Handles chushitirm.Tick
        chushitirm.Enabled = False
        With ListView3
            .Clear()
            .View = View.Details
            .FullRowSelect = True
            .Columns.Add("编号", 40)
            .Columns.Add("下线会员名(0人)", 150)
            .Columns.Add("注册时间", 150)
            .Columns.Add("会员级别", 100)
        End With
        peitao()
        If Dir("data.txt", FileAttribute.Normal) <> "" Then
            Dim neirong As String = duqutxt("data.txt")
            If InStr(neirong, "[huiyuanming]") Then
                Dim huiyuan() As String = Split(neirong, "[huiyuanming]")
                If InStr(huiyuan(1), "|*|") Then
                    Dim zhanghao() As String = Split(huiyuan(1), "|*|")
                    Me.denglua.Text = zhanghao(0)
                    Me.denglub.Text = zhanghao(1)
                    ' Automatic login runs only for an account containing "@". It passes "denglu",
                    ' the same name the login button sends through zhuce_Click.
                    If InStr(Me.denglua.Text, "@") Then
                        zhudenglu("denglu")
                    End If
                End If
            End If
        End If
        ' huoqutext may already hold a server reply. It is fetched again from the base address
        ' only when it lacks the update marker, and the fetched text replaces it for the marker
        ' checks below.
        If InStr(huoqutext, "[更新]") Then
            rjgengxin(huoqutext)
        Else
            huoqutext = lobdotcn(tci(14) & "cgrj/denglv/gengxin.asp?rjn=" & rjn)
            If InStr(huoqutext, "[更新]") Then
                rjgengxin(huoqutext)
            End If
        End If
        ' Split(...)(1) takes only the text between the first and second occurrence of a marker,
        ' or up to the end if the marker appears once.
        If InStr(huoqutext, "[备案查询接口a]") Then
            beian.beianjka = beian.jiekouguolv(Split(huoqutext, "[备案查询接口a]")(1))
        End If
        If InStr(huoqutext, "[ggao]") Then
            ' The announcement text after "[ggao]" is handed to xianshigonggao on a separate
            ' thread, so this handler does not wait for it.
            Dim zhixgm As New System.Threading.Thread(AddressOf xianshigonggao)
            zhixgm.Start(Split(huoqutext, "[ggao]")(1))
        End If
    End Sub

    ''' <summary>
    ''' Self-service payment needs a login containing "@". The payment address comes from the cached
    ''' reply. If the cache has no address, one fresh fetch is tried before the contact message is
    ''' shown.
    ''' </summary>
    Private Sub zhifudianji_Click(sender As Object, e As EventArgs) Handles zhifudianji.Click
        If (Me.denglua.Text = "") Then
            MsgBox("请先登陆后，再自助开通！")
        Else
            If InStr(denglua.Text, "@") Then
                If InStr(huoqutext, "[支付地址]") Then
                    Dim zhifudizhi As String = Split(huoqutext, "[支付地址]")(1)
                    If Not dakaizhifu(zhifudizhi) Then
                        MsgBox("请联系客服QQ：100200300 手动开通")
                    End If
                Else
                    ' Any error during the fetch is swallowed, and every path that does not open a
                    ' page ends at the same message below.
                    Try
                        huoqutext = lobdotcn(tci(14) & "cgrj/denglv/gengxin.asp?rjn=" & rjn)
                        If InStr(huoqutext, "[支付地址]") Then
                            Dim zhifudizhi As String = Split(huoqutext, "[支付地址]")(1)
                            If dakaizhifu(zhifudizhi) Then
                                Exit Sub
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                    MsgBox("请联系客服QQ：100200300 手动开通")
                End If
            Else
                MsgBox("您的会员号错误，请用邮箱注册/登陆后，再自助开通！")
            End If
        End If
    End Sub

    Private Function dakaizhifu(ByVal zhifudizhi As String) As Boolean
        Dim dizhi As Uri = Nothing
        If zhifudizhi Is Nothing OrElse Not Uri.TryCreate(zhifudizhi.Trim(), UriKind.Absolute, dizhi) Then
            Return False
        End If
        If dizhi.Scheme <> Uri.UriSchemeHttp AndAlso dizhi.Scheme <> Uri.UriSchemeHttps Then
            Return False
        End If
        System.Diagnostics.Process.Start(dizhi.AbsoluteUri & "?hym=" & Uri.EscapeDataString(denglua.Text))
        Return True
    End Function

    Private Sub shoudongkaitong_Click(sender As Object, e As EventArgs) Handles shoudongkaitong.Click
        ' The link is handed to rundll32's URL handler, so whichever program is registered for
        ' that protocol opens it.
        Shell("rundll32 url.dll FileProtocolHandler tencent://message/?uin=100200300&site=草根抢注工具&menu=yes", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub zhuce_Click(sender As Object, e As EventArgs) Handles zhuce.Click, denglu.Click
        ' The register and login buttons share this handler. The clicked control's name, "zhuce"
        ' or "denglu", is read late-bound from sender and passed to zhudenglu.
        zhudenglu(sender.name)
    End Sub
    ''' <summary>
    ''' Maps a code number to a fixed string. Case 14 joins several fragments into the base address
    ''' that the update, payment and page requests put in front of their paths. Any number outside 1
    ''' to 19 gives an empty string. With no declared return type, the result is an Object.
    ''' </summary>
    Function tci(zhi As Integer)
        Dim hy As String = ""
        Dim yy As String = "ht"
        Dim yy1 As String = "ndor.e"
        Dim yy2 As String = "xample/"
        Select Case zhi
            Case 1
                hy = "ue"
            Case 2
                hy = "是否过期"
            Case 3
                hy = " 会员已经到期！请续费再使用！"
            Case 4
                hy = "Button1.TEXT"
            Case 5
                hy = " 正式会员！剩余天数："
            Case 6
                hy = "恭喜，登陆成功！剩余天数："
            Case 7
                hy = "获取会员信息错误！"
            Case 8
                hy = "Button2.TEXT"
            Case 9
                hy = " 正式会员！请在注册电脑使用"
            Case 10
                hy = "al"
            Case 11
                hy = "Button3.TEXT"
            Case 12
                hy = " 临时会员！"
            Case 13
                hy = "临时会员，有部分功能限制！"
            Case 14
                hy = yy & "tp:/" & "/w" & "ww.ve" & yy1 & yy2
            Case 15
                hy = "临时会员，测试5条!"
            Case 16
                hy = "提交中.."
            Case 17
                hy = "需要正式会员权限!"
            Case 18
                hy = "您是临时会员，不能获取到完整的域名信息，请升级到正式会员! "
            Case 19
                hy = " 您是：终身会员"
        End Select
        Return hy
    End Function
    ''' <summary>
    ''' Sends the text, encoded with the system default code page, as a form-encoded POST to a fixed
    ''' address and returns the reply decoded as UTF-8. If anything fails, the current text of
    ''' tgljie3 is returned instead.
    ''' </summary>
    Function post(zhi As String)
        Dim xm As String = Me.tgljie3.Text
        Try
            Dim client As New System.Net.WebClient()
            client.Headers.Add("Content-Type", "application/x-www-form-urlencoded")

            Dim poststr As [Byte]() = System.Text.Encoding.Default.GetBytes(zhi)
            Dim rt As [Byte]() = client.UploadData("http://www.dwz.cn/create.php", "POST", poststr)
            xm = System.Text.Encoding.UTF8.GetString(rt)
        Catch ex As Exception

        End Try
        Return xm
    End Function
    ''' <summary>
    ''' Before writing, runs of line breaks after "]]" or before "[[" are shrunk, longest pattern
    ''' first, so "]]" followed by four CRLFs becomes "]]" followed by one. zuijia chooses append
    ''' (True) or overwrite, and the text is written in the system default code page.
    ''' </summary>
    Sub baocuntxt(ByVal lujin As String, ByVal neirong As String, ByVal zuijia As Boolean)
        neirong = Replace(neirong, "]]" & vbCrLf & vbCrLf & vbCrLf & vbCrLf, "]]" & vbCrLf)
        neirong = Replace(neirong, "]]" & vbCrLf & vbCrLf & vbCrLf, "]]" & vbCrLf)
        neirong = Replace(neirong, "]]" & vbCrLf & vbCrLf, "]]" & vbCrLf)
        neirong = Replace(neirong, vbCrLf & vbCrLf & vbCrLf & vbCrLf & "[[", vbCrLf & "[[")
        neirong = Replace(neirong, vbCrLf & vbCrLf & vbCrLf & "[[", vbCrLf & "[[")
        neirong = Replace(neirong, vbCrLf & vbCrLf & "[[", vbCrLf & "[[")
        My.Computer.FileSystem.WriteAllText(lujin, neirong, zuijia, System.Text.Encoding.Default)
    End Sub
    ''' <summary>
    ''' Returns the whole file decoded with the system default code page, or an empty string when
    ''' the file does not exist.
    ''' </summary>
    Function duqutxt(weizhi As String)
        Dim neirong As String = ""

        If System.IO.File.Exists(weizhi) Then
            Dim filestream As New System.IO.FileStream(weizhi, IO.FileMode.Open)
            Dim streamreader As New System.IO.StreamReader(filestream, System.Text.Encoding.Default)
            neirong = streamreader.ReadToEnd
            streamreader.Close()
            filestream.Close()
        End If
        Return neirong
    End Function
End Class
