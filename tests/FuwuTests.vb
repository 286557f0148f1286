' The jobs that talk to the web services, run against the server stand-in.
Imports WindowsApplication68

Public Class FuwuTests
    Implements IClassFixture(Of Fuwuqi)

    ''' <summary>
    ''' Eight random hex digits give each test a member name the server has not seen, which the
    ''' registration test relies on.
    ''' </summary>
    Shared Function xinming() As String
        Return "u" & Guid.NewGuid().ToString("N").Substring(0, 8) & "@test.example"
    End Function

    <Fact>
    Sub StartupReadsSettingsShowsNewsAndUpdateAndLogsInAgain()
        sta(Sub()
                Dim ming = xinming()
                ' The member is registered directly. data.txt is then written in the saved-login
                ' form, with name and password inside [huiyuanming] marks and split by "|*|", so
                ' start-up can log in again.
                Fuwuqi.zhuce(ming, "mima1")
                IO.File.WriteAllText("data.txt", "[huiyuanming]" & ming & "|*|mima1[huiyuanming]" & vbCrLf)
                ' Passing True keeps the start-up timer running. The test waits until the timer
                ' has turned itself off and Label55 shows the notice, which marks the end of
                ' start-up.
                Dim f = chuangkou(True)
                Assert.True(deng(Function() Not f.chushitirm.Enabled AndAlso InStr(f.Label55.Text, "公告") > 0))
                ' beianjka now holds the query address read from the server's settings, with
                ' *yuming* left as the placeholder.
                Assert.Equal("http://beian.vendor.example/cx?ym=*yuming*", beian.beianjka)
                Assert.False(f.banbentxt.Visible)
                Assert.Contains("新版本", f.labegengxin.Text)
                Assert.Equal(5, f.zhuTab.SelectedIndex)
                Assert.Contains("临时会员", f.Label43.Text)
                Assert.Equal(ming, f.denglua.Text)
            End Sub)
    End Sub

    <Fact>
    Sub RegistrationSucceedsOnceThenTheNameExists()
        sta(Sub()
                Dim f = chuangkou()
                f.TxtUser.Text = xinming()
                f.TxtPassword.Text = "mima1"
                f.TxtPassword1.Text = "mima1"
                f.txtqqhao.Text = "123456"
                ' The first click registers and copies the name into the login box. A second click
                ' with the same name is refused.
                jifa(f.zhuce, "Click")
                Assert.Equal("恭喜！注册成功,请登录！", f.zhucepd.Text)
                Assert.Equal(f.TxtUser.Text, f.denglua.Text)
                jifa(f.zhuce, "Click")
                Assert.Equal("失败！会员名存在", f.zhucepd.Text)
            End Sub)
    End Sub

    <Fact>
    Sub RegistrationRefusesBadInputWithoutARequest()
        sta(Sub()
                Dim f = chuangkou()
                Dim shiyan = Function(ming As String, mima As String, mima1 As String, qq As String)
                                 f.TxtUser.Text = ming : f.TxtPassword.Text = mima : f.TxtPassword1.Text = mima1 : f.txtqqhao.Text = qq
                                 jifa(f.zhuce, "Click")
                                 Return f.zhucepd.Text
                             End Function
                ' Each case fills all four boxes and reads zhucepd. The checks run in the order
                ' account, empty password, mismatch, then QQ, so each case is wrong in one place
                ' only.
                Assert.Equal("账户填写错误，只能为邮箱！", shiyan("noat", "a", "a", "12345"))
                Assert.Equal("请输入密码！", shiyan("x@y.z", "", "", "12345"))
                Assert.Equal("密码输入有误，请检查！", shiyan("x@y.z", "a", "b", "12345"))
                Assert.Equal("QQ号填写错误！", shiyan("x@y.z", "a", "a", "12ab"))
                ' A four-digit number is refused, just as one with letters is.
                Assert.Equal("QQ号填写错误！", shiyan("x@y.z", "a", "a", "1234"))
            End Sub)
    End Sub

    <Fact>
    Sub LoginRefusesAWrongPasswordAndMakesATemporaryMember()
        sta(Sub()
                Dim ming = xinming()
                Fuwuqi.zhuce(ming, "mima1")
                Dim f = chuangkou()
                f.denglua.Text = ming
                f.denglub.Text = "cuowu"
                ' A wrong password gives one message box; the right one gives none.
                Assert.Equal({"账号密码错误！"}, dahua(DialogResult.OK, Sub() jifa(f.denglu, "Click")))
                f.denglub.Text = "mima1"
                Assert.Empty(dahua(DialogResult.OK, Sub() jifa(f.denglu, "Click")))
                Assert.Equal(ming & " 临时会员！", f.Label43.Text)
                Assert.Equal("临时会员，有部分功能限制！", f.Label47.Text)
                ' A successful login saves the credentials to data.txt in the same form that
                ' start-up reads.
                Assert.Contains("[huiyuanming]" & ming & "|*|mima1[huiyuanming]", IO.File.ReadAllText("data.txt"))
                ' Both promotion links must have the shapes shown: a number in one and six hex
                ' digits in the other as their variable parts.
                Assert.Matches("^http://www\.vendor\.example/beiancx\?id=\d+$", f.tgljie3.Text)
                Assert.Matches("^http://dwz\.cn/[0-9a-f]{6}$", f.tgljie1.Text)
                ' With the short link ticked, Button6 copies that link's text.
                f.tgljie1.Checked = True
                Assert.Equal({"复制成功 您可以粘贴到任意处！"}, dahua(DialogResult.OK, Sub() jifa(f.Button6, "Click")))
                Assert.Equal(f.tgljie1.Text, Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Sub BatchQueryFillsFiledDomainsAndStopsAfterFiveRowsUnlicensed()
        sta(Sub()
                Dim f = chuangkou()
                ' The plain query address is set and beianjkb is cleared, so the queries go
                ' through beianjka.
                beian.beianjka = "http://beian.vendor.example/cx?ym=*yuming*"
                beian.beianjkb = Nothing
                tianjia(f, "shili.com" & vbCrLf & "weizhi.com" & vbCrLf & "geren.net" & vbCrLf & "a1.com" & vbCrLf & "b2.com" & vbCrLf & "zhengfu.org" & vbCrLf & "shangcheng.cn")
                ' dahua answers both the confirm box and the limit box with OK. Meanwhile the test
                ' waits for Button1's text to return to its idle label.
                Dim wenzi = dahua(DialogResult.OK, Sub()
                                                      jifa(f.Button1, "Click")
                                                      Assert.True(deng(Function() f.Button1.Text = "查 询 备 案"))
                                                  End Sub)
                Assert.Equal({"确定查询?", "临时会员，支持查5条！是否开通会员？"}, wenzi)
                Assert.Equal(2, f.TabControl2.SelectedIndex)
                ' Worked example: the licence "京icp备12345678号-1" gives "12345678-1" in the number
                ' column, which is the digits between 备 and 号 followed by the suffix.
                Assert.Equal({"(企业)", "京icp备12345678号-1", "12345678-1"}, {f.DataGridView1.Item(1, 0).Value, f.DataGridView1.Item(2, 0).Value, f.DataGridView1.Item(3, 0).Value})
                Assert.Equal("(无结果)", f.DataGridView1.Item(1, 1).Value)
                Assert.Equal("(个人)", f.DataGridView1.Item(1, 2).Value)
                Assert.Equal("粤icp备10086001号-2", f.DataGridView1.Item(2, 2).Value)
                Assert.Equal("(无结果)", f.DataGridView1.Item(1, 4).Value)
                ' Rows 5 and 6 keep "..", because a temporary member's run stops after five rows.
                Assert.Equal("..", f.DataGridView1.Item(1, 5).Value)
                Assert.Equal("..", f.DataGridView1.Item(1, 6).Value)
            End Sub)
    End Sub

    <Fact>
    Sub BatchQueryStopButtonStops()
        sta(Sub()
                Dim f = chuangkou()
                beian.beianjka = "http://beian.vendor.example/cx?ym=*yuming*"
                tianjia(f, "shili.com" & vbCrLf & "geren.net")
                dahua(DialogResult.OK, Sub()
                                           ' Label43 is given a remaining-days text before the run
                                           ' starts.
                                           f.Label43.Text = "剩余天数：30"
                                           jifa(f.Button1, "Click")
                                           Assert.Equal("停 止 查 询", f.Button1.Text)
                                           jifa(f.Button1, "Click")
                                           ' deng with a never-true condition just pumps messages
                                           ' for 1.5 seconds, so any query still pending has time
                                           ' to land. Its False result is expected.
                                           Assert.True(deng(Function() False, 1500) = False)
                                       End Sub)
                Assert.Equal("查 询 备 案", f.Button1.Text)
                ' Row 0 must still hold "..", so nothing was written to it after the stop.
                Assert.Equal("..", f.DataGridView1.Item(1, 0).Value)
            End Sub)
    End Sub

    <Fact>
    Sub QueryReadsThePlainAndTheEncryptedAddress()
        ' This test runs off the UI thread. bacx is called directly, with jkcxshu reset and
        ' beianjkb cleared.
        beian.beianjkb = Nothing
        beian.jkcxshu = 0
        beian.beianjka = "http://beian.vendor.example/cx?ym=*yuming*"
        ' Results read "(type)licence,number". A name with no filing gives "(无结果)" with ".." for
        ' both fields.
        Assert.Equal("(单位)沪icp备55667788号-1,55667788-1", beian.bacx("danwei.com.cn"))
        ' The address marked 加密 passes through jiekouguolv before use, and queries through it give
        ' the same result shape.
        beian.beianjka = beian.jiekouguolv("加密http://beian.vendor.example/jmcx?ym=*yuming*")
        Assert.Equal("(企业)浙icp证20231234号-3,20231234-3", beian.bacx("shangcheng.cn"))
        Assert.Equal("(政府)川icp备30303030号-4,30303030-4", beian.bacx("zhengfu.org"))
        Assert.Equal("(无结果)..,..", beian.bacx("weizhi.com"))
        ' a number whose encoded form holds "d3"
        Assert.Equal("43-1", beian.fanbianyi(beian.zshu("43-1")))
    End Sub

    <Fact>
    Sub ExpiringListFillsTheGridIsCachedFilteredAndCleared()
        sta(Sub()
                Dim f = chuangkou()
                f.yi4.Checked = True
                ' caiji clicks a list button and answers the temporary-member notice. It then
                ' waits until baymcji is enabled again, which marks the fetch as done.
                Dim caiji = Sub(anniu As Button)
                                Assert.Equal({"您是临时会员，不能获取到完整的域名信息，请升级到正式会员! "}, dahua(DialogResult.OK, Sub()
                                                                                                           jifa(anniu, "Click")
                                                                                                           Assert.True(deng(Function() f.baymcji.Enabled))
                                                                                                       End Sub))
                            End Sub
                caiji(f.baymcji)
                Assert.Equal(5, f.DataGridView1.Rows.Count)
                Assert.Equal("qiche.com", f.DataGridView1.Item(0, 0).Value)
                ' Column 5 gets a new header and holds 1200 for the first name. Timer1 is off once
                ' the fetch ends.
                Assert.Equal("1200", f.DataGridView1.Item(5, 0).Value)
                Assert.Equal("百度收录", f.DataGridView1.Columns(5).HeaderText)
                Assert.Equal("域名【5】", f.DataGridView1.Columns(0).HeaderText)
                Assert.False(f.Timer1.Enabled)
                ' the cached file is read on the next run
                Dim huancun = IO.Directory.GetFiles("zongyuming")
                Assert.Single(huancun)
                ' Renaming qiche.com in the cached file and seeing huancun.com come back shows
                ' that the second run reads the cache.
                IO.File.WriteAllText(huancun(0), Replace(IO.File.ReadAllText(huancun(0)), "qiche.com", "huancun.com"))
                ' Length 5 to 7 with the suffix "com" keeps huancun (7) and abc123 (6).
                f.guolv4.Text = "5"
                f.guolv5.Text = "7"
                f.guolv3.Text = "com"
                caiji(f.baymcji)
                Dim liebiao = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value).ToList()
                Assert.Equal({"huancun.com", "abc123.com"}, liebiao)
                ' The cookies button deletes the cached lists.
                jifa(f.cookies, "Click")
                Assert.Empty(IO.Directory.GetFiles("zongyuming"))
                ' 全部备案域名 lists bare names, the first of them too
                f.guolv3.Text = "" : f.guolv4.Text = "" : f.guolv5.Text = ""
                f.yi7.Checked = True
                caiji(f.baymcji)
                Assert.Equal(5, f.DataGridView1.Rows.Count)
                Assert.Equal("qiche.com", f.DataGridView1.Item(0, 0).Value)
                f.wei3.Checked = True
                caiji(f.weibaymcji)
                ' The unfiled list is cached under a name ending in ybweifl.txt.
                Assert.Single(IO.Directory.GetFiles("zongyuming", "*ybweifl.txt"))
            End Sub)
    End Sub

    <Fact>
    Sub UpdateDownloadsAndAsks()
        sta(Sub()
                Dim f = chuangkou()
                ' Answering No to the update question leaves the downloaded update.exe on disk.
                Dim wenzi = dahua(DialogResult.No, Sub()
                                                       jifa(f.gengxin3, "Click")
                                                       Assert.True(deng(Function() InStr(f.Label11.Text, "进度:100%") > 0))
                                                       ' Pumps for one more second so the question box
                                                       ' shown after 100% is caught and answered.
                                                       deng(Function() False, 1000)
                                                   End Sub)
                Assert.Equal({"下载完成，确定更新？"}, wenzi)
                Assert.True(New IO.FileInfo("update.exe").Length > 100)
                Assert.Contains("进度:100%", f.Label11.Text)
            End Sub)
    End Sub
End Class
