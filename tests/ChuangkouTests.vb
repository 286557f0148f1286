' The jobs that need no server, each run from the window as a user would.
Imports WindowsApplication68

Public Class ChuangkouTests
    ''' <summary>
    ''' Reads column 0 of every row that is still visible, in grid order. Rows the filter has hidden
    ''' drop out, so the list matches what a user would see.
    ''' </summary>
    Shared Function hang(ByVal f As Form1) As List(Of String)
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Visible).Select(Function(r) CStr(r.Cells(0).Value)).ToList()
    End Function

    <Fact>
    Sub ManualEntryCleansEachLineIntoARow()
        sta(Sub()
                Dim f = chuangkou()
                jifa(f.TxtFile1, "Click")
                Assert.StartsWith("taobao.com", f.TxtFile1.Text)
                f.TxtFile1.Text = f.txtishitxt.Text
                jifa(f.TxtFile1, "Click")
                Assert.Equal("", f.TxtFile1.Text)
                tianjia(f, "www.Shili.COM" & vbCrLf & vbCrLf & "http://geren.net/ " & vbCrLf & "  qiche.com" & vbCrLf & "meiyoudian")
                Assert.Equal({"shili.com", "geren.net", "qiche.com"}, hang(f))
                Assert.Equal("域名【3】", f.DataGridView1.Columns(0).HeaderText)
                ' typed lines end with a bare LF under Mono
                tianjia(f, "www.Shili.com" & vbLf & "http://geren.net" & vbLf & "weizhi.com" & vbLf & "https://anquan.cn")
                ' Four rows rather than seven shows that a new entry replaces the list instead of
                ' appending to it. LF-only breaks and an https scheme are handled like CRLF and
                ' http.
                Assert.Equal({"shili.com", "geren.net", "weizhi.com", "anquan.cn"}, hang(f))
                jifa(f.TxtFile1, "Click")
                Assert.NotEqual("", f.TxtFile1.Text)
                ' When no line survives cleaning, one message box is shown and the grid is
                ' emptied, as the header count of 0 confirms.
                Assert.Equal({"请输入正确的域名！"}, dahua(DialogResult.OK, Sub() tianjia(f, "meiyou")))
                Assert.Equal("域名【0】", f.DataGridView1.Columns(0).HeaderText)
            End Sub)
    End Sub

    ''' <summary>
    ''' Drops the paths as a user would. DragEnter must first accept the FileDrop data with Move,
    ''' then DragDrop gets the same event arguments.
    ''' </summary>
    Shared Sub tuofang(ByVal f As Form1, ByVal ParamArray wenjian() As String)
        Dim shuju As New DataObject(DataFormats.FileDrop, wenjian)
        Dim e As New DragEventArgs(shuju, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        jifa(f.TxtFile1, "DragEnter", e)
        Assert.Equal(DragDropEffects.Move, e.Effect)
        jifa(f.TxtFile1, "DragDrop", e)
    End Sub

    <Fact>
    Sub DroppingATxtFileAddsOneRowPerLineWithADot()
        sta(Sub()
                Dim f = chuangkou()
                ' The list ends with CRLF, so the empty last line must not add a row.
                IO.File.WriteAllText("list.txt", "www.qiche.com" & vbCrLf & "meiyoudian" & vbCrLf & "lvyou.cn" & vbCrLf & "https://anquan.cn" & vbCrLf)
                IO.File.WriteAllText("list.doc", "qiche.com")
                ' a file that another program holds open for reading
                Using zhanyong As New IO.FileStream("list.txt", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                    tuofang(f, IO.Path.GetFullPath("list.txt"))
                End Using
                Assert.Equal({"qiche.com", "lvyou.cn", "anquan.cn"}, hang(f))
                ' This runs outside dahua, so any message box would block the test. With a .txt
                ' among the paths, the grid still holds the same three rows.
                tuofang(f, IO.Path.GetFullPath("list.txt"), IO.Path.GetFullPath("list.doc"))
                Assert.Equal(3, f.DataGridView1.Rows.Count)
                ' Dropping only a .doc gives the single TXT-only message.
                Assert.Equal({"只支持【.TXT】文件"}, dahua(DialogResult.OK, Sub() tuofang(f, IO.Path.GetFullPath("list.doc"))))
                ' The data here is plain text, not a file list. DragEnter must set Effect back to
                ' None even though it starts at Move.
                Dim e As New DragEventArgs(New DataObject(DataFormats.Text, "x"), 0, 0, 0, DragDropEffects.All, DragDropEffects.Move)
                jifa(f.TxtFile1, "DragEnter", e)
                Assert.Equal(DragDropEffects.None, e.Effect)
            End Sub)
    End Sub

    ''' <summary>
    ''' Button4 first restores every row, so each filter runs on the full list rather than on the
    ''' previous result. Button3 then filters, and its one completion box is answered.
    ''' </summary>
    Shared Function guolv(ByVal f As Form1) As List(Of String)
        jifa(f.Button4, "Click")
        Assert.Equal({"完成！"}, dahua(DialogResult.OK, Sub() jifa(f.Button3, "Click")))
        Return hang(f)
    End Function

    <Fact>
    Sub FilterHidesRowsThatFailAndBackShowsThemAgain()
        sta(Sub()
                Dim f = chuangkou()
                tianjia(f, "shili.com" & vbCrLf & "qiche.com.cn" & vbCrLf & "abc.net" & vbCrLf & "shouji88.com" & vbCrLf & "meishi.com")
                ' Column 2 holds the filing number. Only rows 0 and 3 get one, which is what the
                ' has-filing and no-filing choices split on.
                f.DataGridView1.Item(2, 0).Value = "京icp备12345678号-1"
                f.DataGridView1.Item(2, 3).Value = "粤icp备10086001号-2"
                f.guolv6.Text = "有备案"
                Assert.Equal({"shili.com", "shouji88.com"}, guolv(f))
                Assert.Equal("域名【2】", f.DataGridView1.Columns(0).HeaderText)
                f.guolv6.Text = "无备案"
                Assert.Equal({"qiche.com.cn", "abc.net", "meishi.com"}, guolv(f))
                f.guolv6.Text = "所有域名"
                ' Lengths count the part before the first dot. shili 5, qiche 5 and meishi 6 pass,
                ' while abc 3 and shouji88 8 fail, so qiche.com.cn passes despite its longer full
                ' name.
                f.guolv10.Text = "5" : f.guolv11.Text = "6"
                Assert.Equal({"shili.com", "qiche.com.cn", "meishi.com"}, guolv(f))
                f.guolv10.Text = "" : f.guolv11.Text = ""
                ' The suffix must end the whole name, so ".com" keeps shili.com but not
                ' qiche.com.cn.
                f.guolv9.Text = ".com"
                Assert.Equal({"shili.com", "shouji88.com", "meishi.com"}, guolv(f))
                ' A suffix typed without its leading dot gets one added, as the box's text
                ' afterwards shows.
                f.guolv9.Text = "com.cn"
                Assert.Equal({"qiche.com.cn"}, guolv(f))
                Assert.Equal(".com.cn", f.guolv9.Text)
                f.guolv9.Text = "后缀"
                f.guolv8.Text = "sh"
                f.guolv7.Text = "域名中包含"
                Assert.Equal({"shili.com", "shouji88.com", "meishi.com"}, guolv(f))
                f.guolv7.Text = "开头"
                Assert.Equal({"shili.com", "shouji88.com"}, guolv(f))
                ' The ending is tested on the part before the first dot, so "i" matches shili and
                ' meishi although both full names end in "m".
                f.guolv8.Text = "i" : f.guolv7.Text = "结尾"
                Assert.Equal({"shili.com", "meishi.com"}, guolv(f))
                f.guolv8.Text = "sh" : f.guolv7.Text = "不包含"
                Assert.Equal({"qiche.com.cn", "abc.net"}, guolv(f))
                ' Button4 alone undoes the filter and shows all five rows again.
                jifa(f.Button4, "Click")
                Assert.Equal(5, hang(f).Count)
                ' Label10 puts all six filter boxes back to their starting texts.
                jifa(f.Label10, "Click")
                Assert.Equal({"所有域名", "域名中包含", "后缀", "", "", ""}, {f.guolv6.Text, f.guolv7.Text, f.guolv9.Text, f.guolv8.Text, f.guolv10.Text, f.guolv11.Text})
            End Sub)
    End Sub

    <Fact>
    Sub FilterRefusesLengthsThatAreNotNumbersOrOutOfOrder()
        sta(Sub()
                Dim f = chuangkou()
                f.guolv10.Text = "a" : f.guolv11.Text = "b"
                ' Panel10's MouseMove checks both length boxes in order. It shows one box per bad
                ' value and clears each value it rejects.
                Assert.Equal({"最小长度只能为数字", "最大长度只能是数字"}, dahua(DialogResult.OK, Sub() jifa(f.Panel10, "MouseMove", shubiao())))
                Assert.Equal({"", ""}, {f.guolv10.Text, f.guolv11.Text})
                f.guolv10.Text = "6" : f.guolv11.Text = "3"
                ' When the numbers are out of order, only the maximum is cleared and the minimum
                ' is kept.
                Assert.Equal({"最大长度必须大于最小长度！"}, dahua(DialogResult.OK, Sub() jifa(f.Panel10, "MouseMove", shubiao())))
                Assert.Equal({"6", ""}, {f.guolv10.Text, f.guolv11.Text})
                f.guolv4.Text = "x"
                ' Panel9 checks its own minimum box, guolv4, the same way.
                Assert.Equal({"最小长度只能为数字"}, dahua(DialogResult.OK, Sub() jifa(f.Panel9, "MouseMove", shubiao())))
                Assert.Equal("", f.guolv4.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ExportWritesTheTickedColumnsOfVisibleRows()
        sta(Sub()
                Dim f = chuangkou()
                f.daochu.Text = "导出TXT"
                ' Viewing before any export only shows a message.
                Assert.Equal({"请先导出，再查看！"}, dahua(DialogResult.OK, Sub() jifa(f.Label8, "Click")))
                tianjia(f, "shili.com" & vbCrLf & "qiche.com")
                f.DataGridView1.Item(1, 0).Value = "(企业)"
                ' The comma inside this value comes out as a full-width comma in the output, so it
                ' cannot split the field.
                f.DataGridView1.Item(2, 0).Value = "京icp备1,2号-1"
                ' The hidden row must not be exported. daochu1 is ticked from the start, so the
                ' domain leads each line.
                f.DataGridView1.Rows(1).Visible = False
                f.daochu2.Checked = True : f.daochu3.Checked = True
                Assert.Equal({"导出成功！请点击查看按钮！"}, dahua(DialogResult.OK, Sub() jifa(f.daochu6, "Click")))
                Assert.Equal("shili.com,(企业),京icp备1，2号-1" & vbCrLf, IO.File.ReadAllText("linshi.txt"))
                ' The report choice writes linshi.csv, and unticking daochu1 leaves out the domain
                ' column.
                f.daochu.Text = "导出报表"
                f.daochu1.Checked = False
                dahua(DialogResult.OK, Sub() jifa(f.daochu6, "Click"))
                Assert.Equal("(企业),京icp备1，2号-1" & vbCrLf, IO.File.ReadAllText("linshi.csv"))
                ' The copy choice puts the same text on the clipboard instead of in a file.
                f.daochu.Text = "复制："
                Assert.Equal({"全部域名复制成功，您可以粘贴到任意处！"}, dahua(DialogResult.OK, Sub() jifa(f.daochu6, "Click")))
                Assert.Equal("(企业),京icp备1，2号-1" & vbCrLf, Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Sub CopySelectedPutsTheSelectedDomainsOnTheClipboard()
        sta(Sub()
                Dim f = chuangkou()
                tianjia(f, "shili.com" & vbCrLf & "qiche.com" & vbCrLf & "geren.net")
                Clipboard.SetText("jiu")
                ' With nothing selected, the click must leave the clipboard's old text in place.
                f.DataGridView1.ClearSelection()
                jifa(f.fuzhisx, "Click")
                Assert.Equal("jiu", Clipboard.GetText())
                f.DataGridView1.Item(0, 1).Selected = True
                f.DataGridView1.Item(0, 2).Selected = True
                jifa(f.fuzhisx, "Click")
                ' Carriage returns are stripped before comparing, so either line ending passes.
                ' The selected names come out in row order.
                Assert.Equal("qiche.com" & vbLf & "geren.net", Replace(Clipboard.GetText(), vbCr, ""))
            End Sub)
    End Sub

    <Fact>
    Sub GridClickExplainsTheNameAndKeepsDetailsForMembers()
        sta(Sub()
                Dim f = chuangkou()
                tianjia(f, "qiche.com" & vbCrLf & "zzzz.net")
                ' The cell is made current before the click is raised, as a real click on it would
                ' do.
                f.DataGridView1.CurrentCell = f.DataGridView1.Item(0, 0)
                jifa(f.DataGridView1, "CellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal("qiche.com 名词解释：", f.mcjs.Text)
                Assert.Equal("汽车", f.hangyitxt.Text)
                Assert.Equal("汽车用品，淘宝热门类目", f.spctxt.Text)
                f.DataGridView1.CurrentCell = f.DataGridView1.Item(4, 1)
                ' Column 4 on a name with no entry shows the no-explanation text in both boxes. It
                ' also shows one message whose text contains the members-only notice, and
                ' GroupBox1 stays hidden.
                Dim wenzi = dahua(DialogResult.OK, Sub() jifa(f.DataGridView1, "CellClick", New DataGridViewCellEventArgs(4, 1)))
                Assert.Equal("无解释", f.hangyitxt.Text)
                Assert.Equal("无解释", f.spctxt.Text)
                Assert.Single(wenzi)
                Assert.Contains("需要正式会员权限！", wenzi(0))
                Assert.False(f.GroupBox1.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub MenuLightsOnlyTheChosenUnderlineAndTheWindowButtonsWork()
        sta(Sub()
                Dim f = chuangkou()
                jifa(f.ydwz3, "Click")
                ' A click shows only the chosen underline and hides the other five.
                Assert.Equal({False, False, True, False, False, False}, {f.yidong1.Visible, f.yidong2.Visible, f.yidong3.Visible, f.yidong4.Visible, f.yidong5.Visible, f.yidong6.Visible})
                jifa(f.ydwz5, "MouseMove", shubiao())
                Assert.True(f.yidong5.Visible)
                ' Hovering shows an underline only while the pointer is there. Moving over the
                ' background hides it again but keeps the clicked one.
                jifa(f.ydbeijing, "MouseMove", shubiao())
                Assert.False(f.yidong5.Visible)
                Assert.True(f.yidong3.Visible)
                ' Cancel on the close question keeps the form open; OK disposes it.
                Assert.Equal({"确定关闭软件？ "}, dahua(DialogResult.Cancel, Sub() jifa(f.guanbi, "Click")))
                Assert.False(f.IsDisposed)
                dahua(DialogResult.OK, Sub() jifa(f.guanbi, "Click"))
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub HoveringATutorialThumbnailShowsItsPicture()
        sta(Sub()
                Dim f = chuangkou()
                ' A real bitmap is set so that Assert.Same can show the hover copies the
                ' thumbnail's own Image reference.
                f.jiaocheng3.Image = New Drawing.Bitmap(2, 2)
                jifa(f.jiaocheng3, "MouseMove", shubiao())
                Assert.Same(f.jiaocheng3.Image, f.jiaochengtu.Image)
                Assert.Equal("3", f.jiaocheng.Text)
                ' The marker label is placed 5 pixels above the hovered thumbnail.
                Assert.Equal(f.jiaocheng3.Top - 5, f.jiaocheng.Top)
                jifa(f.jiaocheng7, "MouseMove", shubiao())
                Assert.Same(f.jiaocheng7.Image, f.jiaochengtu.Image)
                Assert.Equal("2", f.jiaochengx.Text)
            End Sub)
    End Sub

    <Fact>
    Sub DownloadPageShowsTheDayNoteAndResetsItsFilters()
        sta(Sub()
                Dim f = chuangkou()
                ' Index 1 of jtsc1 shows ListBox1's item 1 in Label9, and that note carries
                ' tomorrow's date. Together with index 0 holding today, the lists run one day per
                ' index.
                f.jtsc1.SelectedIndex = 1
                Assert.Equal(f.ListBox1.Items(1), f.Label9.Text)
                Assert.Contains(Format(Now.AddDays(1), "M.d日"), f.Label9.Text)
                f.guolv2.Text = "ab" : f.guolv3.Text = ".com" : f.guolv4.Text = "3" : f.guolv5.Text = "8" : f.guolv1.Text = "开头"
                ' Label5 puts the five download filters back to their starting texts.
                jifa(f.Label5, "Click")
                Assert.Equal({"包含", "", "后缀", "", ""}, {f.guolv1.Text, f.guolv2.Text, f.guolv3.Text, f.guolv4.Text, f.guolv5.Text})
            End Sub)
    End Sub

    <Fact>
    Sub ManualMembershipHandsTheQQAddressToRundll32()
        sta(Sub()
                Dim f = chuangkou()
                jifa(f.shoudongkaitong, "Click")
                ' Polls until rundll32.txt in the working folder holds a whole line, then checks
                ' the address it was given.
                Assert.True(deng(Function() IO.File.Exists("rundll32.txt") AndAlso InStr(IO.File.ReadAllText("rundll32.txt"), vbLf) > 0))
                Assert.StartsWith("tencent://message/?uin=100200300&", IO.File.ReadAllText("rundll32.txt"))
            End Sub)
    End Sub

    <Fact>
    Sub MembershipLabelsOpenTheirTabsAndButton6AsksToRegisterFirst()
        sta(Sub()
                Dim f = chuangkou()
                jifa(f.ydwz5, "Click")
                ' Each membership label selects a TabControl2 page and moves TextBox23 to 8 pixels
                ' below that page's group box.
                jifa(f.Label52, "Click")
                Assert.Equal(1, f.TabControl2.SelectedIndex)
                Assert.Equal(f.GroupBox10.Top + 8, f.TextBox23.Top)
                jifa(f.Label51, "Click")
                Assert.Equal(2, f.TabControl2.SelectedIndex)
                Assert.Equal(f.GroupBox7.Top + 8, f.TextBox23.Top)
                jifa(f.Label37, "Click")
                Assert.True(f.GroupBox6.Visible)
                ' Without a login, Button6 asks the user to register first and returns to page 0.
                Assert.Equal({"请先 快速注册/登陆？ "}, dahua(DialogResult.OK, Sub() jifa(f.Button6, "Click")))
                Assert.Equal(0, f.TabControl2.SelectedIndex)
                Assert.Equal(f.GroupBox11.Top + 8, f.TextBox23.Top)
                jifa(f.Label50, "Click")
                Assert.Equal(0, f.TabControl2.SelectedIndex)
            End Sub)
    End Sub
End Class
