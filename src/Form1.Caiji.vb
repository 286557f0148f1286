' Wires up the form's domain-list page. Clicking a grid cell fills two explanation boxes from the
' row's first column and can open a detail page in the embedded browser. Either start button
' launches caijijuti on a background thread, passing 0 or 1 to say which button was used.
' caijibeianym builds a file name from a day choice and the last checked filter option. It reads
' that file from the zongyuming folder if it holds usable text, and otherwise downloads, decrypts
' and saves it there. The result is left in caijiymsj, and caijiymshu is set to mark the list
' kind.
Imports System.IO
Imports System.IO.StreamReader
Imports System.Text

Imports Microsoft.Win32

Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Rows are read through CurrentCell rather than e.RowIndex, so these lines run even when a
        ' header is clicked; with no current cell (an empty grid) there is nothing to explain.
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Each lookup rereads column 0 of the current row, so every box on this row describes the
        ' same word.
        mcjs.Text = DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value.ToString & " 名词解释："

        ' The cell text goes through guolvza before the lookup. The second argument, "mc" here and
        ' "spc" below, is the only difference between the two lookups.
        hangyitxt.Text = cx(guolvza(DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value.ToString), "mc")

        spcjs.Text = DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value.ToString & " 淘宝词解释："

        spctxt.Text = cx(guolvza(DataGridView1.Item(0, DataGridView1.CurrentCell.RowIndex).Value.ToString), "spc")

        ' Both result buttons go back to a disabled "waiting" state on every click, so no earlier
        ' row's result stays active.
        zcjg.Text = "等待查询"
        zcjg.Enabled = False

        qzjgg.Text = "等待查询"
        qzjgg.Enabled = False

        qzjgg.Visible = True

        ' Header clicks have an index of -1 and are kept out of the direct cell access below.
        If e.RowIndex > -1 And e.ColumnIndex > -1 Then
            Dim alert As String = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()
            ' InStr returns a position, and any nonzero position counts as True. Any cell whose
            ' text contains 域名详情 therefore opens the detail view.
            If InStr(alert, "域名详情") Then

                ' Label43 text without 天数 stops here with a notice, and the browser group stays
                ' hidden.
                If InStr(Label43.Text, "天数") = 0 Then

                    MsgBox("支持查看:（备案接入商）（360安全）（QQ安全）（百度v认证）（备案实时详情）" & vbCrLf & _
                               "             需要正式会员权限！")

                    Exit Sub
                End If


                ' The row's column 0 value is appended to the query string unchanged.
                WebBrowser1.Navigate("http://www.chaicp.com/?d_name=" & DataGridView1.Rows(e.RowIndex).Cells(0).Value)
                GroupBox1.Visible = True
            End If

        End If


    End Sub


    Private Sub guanbi2_Click(sender As Object, e As EventArgs) Handles guanbi2.Click
        GroupBox1.Visible = False
    End Sub
    Private Sub cookies_Click(sender As Object, e As EventArgs) Handles cookies.Click
        ' Join makes the UI thread wait until qingkonghuancun has finished, so the form does not
        ' respond during that time.
        Dim td1 As New Threading.Thread(AddressOf qingkonghuancun)
        td1.Start()
        td1.Join()

    End Sub

    Private Sub fuzhisx_Click(sender As Object, e As EventArgs) Handles fuzhisx.Click
        ' The grid's selected cells go on the clipboard as its own Ctrl+C puts them. With none
        ' selected nothing is copied.
        Dim xuanzhong As DataObject = DataGridView1.GetClipboardContent()
        If xuanzhong IsNot Nothing Then Clipboard.SetDataObject(xuanzhong)
    End Sub


    Private Sub caijibeianym(ByVal index As Integer)

        ' The grid is emptied before any list is loaded, so a failed load leaves it blank rather
        ' than stale.
        DataGridView1.Rows.Clear()


        Dim n1 As String
        ' Date keys use "yyyyMdd": the month has no leading zero but the day is padded. shijian1
        ' uses the same pattern with dashes.
        n1 = Format(Now, "yyyyMdd")
        Dim riqi As String = "j-"

        ' index picks which day box is read and which of qk1 or qk2 is checked. The two branches
        ' are otherwise identical.
        If index = 0 Then
            qk2.Checked = True
            If InStr(jtsc1.Text, "今天") Then
                riqi = "j-" : n1 = Format(Now, "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+1), "yyyy-M-dd")
            ElseIf InStr(jtsc1.Text, "明天") Then
                riqi = "m-" : n1 = Format(Date.Now.AddDays(+1), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+2), "yyyy-M-dd")
            ElseIf InStr(jtsc1.Text, "大后天") Then
                riqi = "dh-" : n1 = Format(Date.Now.AddDays(+3), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+4), "yyyy-M-dd")
            ElseIf InStr(jtsc1.Text, "后天") Then
                riqi = "h-" : n1 = Format(Date.Now.AddDays(+2), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+3), "yyyy-M-dd")
            ElseIf InStr(jtsc1.Text, "昨天") Then
                riqi = "z-" : n1 = Format(Date.Now.AddDays(-1), "yyyyMdd") : shijian1 = Format(Now, "yyyy-M-dd")
            ElseIf InStr(jtsc1.Text, "大前天") Then
                riqi = "dq-" : n1 = Format(Date.Now.AddDays(-3), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(-2), "yyyy-M-dd")
            ElseIf InStr(jtsc1.Text, "前天") Then
                riqi = "q-" : n1 = Format(Date.Now.AddDays(-2), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(-1), "yyyy-M-dd")
            End If

        ElseIf index = 1 Then
            qk1.Checked = True
            If InStr(jtsc2.Text, "今天") Then
                riqi = "j-" : n1 = Format(Now, "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+1), "yyyy-M-dd")
            ElseIf InStr(jtsc2.Text, "明天") Then
                riqi = "m-" : n1 = Format(Date.Now.AddDays(+1), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+2), "yyyy-M-dd")
            ElseIf InStr(jtsc2.Text, "大后天") Then
                riqi = "dh-" : n1 = Format(Date.Now.AddDays(+3), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+4), "yyyy-M-dd")
            ElseIf InStr(jtsc2.Text, "后天") Then
                riqi = "h-" : n1 = Format(Date.Now.AddDays(+2), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(+3), "yyyy-M-dd")
            ElseIf InStr(jtsc2.Text, "昨天") Then
                riqi = "z-" : n1 = Format(Date.Now.AddDays(-1), "yyyyMdd") : shijian1 = Format(Now, "yyyy-M-dd")
            ElseIf InStr(jtsc2.Text, "大前天") Then
                riqi = "dq-" : n1 = Format(Date.Now.AddDays(-3), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(-2), "yyyy-M-dd")
            ElseIf InStr(jtsc2.Text, "前天") Then
                riqi = "q-" : n1 = Format(Date.Now.AddDays(-2), "yyyyMdd") : shijian1 = Format(Date.Now.AddDays(-1), "yyyy-M-dd")
            End If
        End If

        ' The boxes are tested in order and each checked one overwrites the last, so the last
        ' checked option wins and any wei option beats every yi option. yi2 and wei2 also clear
        ' n1, which leaves that list with no date in its name.
        Dim yitiaojian As String = "sl"
        If yi1.Checked = True Then yitiaojian = "pr"
        If yi2.Checked = True Then yitiaojian = "beianqz" : n1 = ""
        If yi3.Checked = True Then yitiaojian = "wl"
        If yi4.Checked = True Then yitiaojian = "sl"
        If yi5.Checked = True Then yitiaojian = "py"
        If yi6.Checked = True Then yitiaojian = "sz"
        If yi7.Checked = True Then yitiaojian = "gqymcj"
        If yi8.Checked = True Then yitiaojian = "wwbeian"
        If yi9.Checked = True Then yitiaojian = "fl"
        If yi10.Checked = True Then yitiaojian = "nn"
        If yi11.Checked = True Then yitiaojian = "alexa"
        If yi12.Checked = True Then yitiaojian = "bdv"
        If yi13.Checked = True Then yitiaojian = "zm"
        If yi14.Checked = True Then yitiaojian = "sm"

        If wei1.Checked = True Then yitiaojian = "weipr"
        If wei2.Checked = True Then yitiaojian = "beianqz" : n1 = ""
        If wei3.Checked = True Then yitiaojian = "weifl"
        If wei4.Checked = True Then yitiaojian = "weisl"
        If wei5.Checked = True Then yitiaojian = "weipy"
        If wei6.Checked = True Then yitiaojian = "weisz"
        If wei7.Checked = True Then yitiaojian = "weinn"
        If wei8.Checked = True Then yitiaojian = "weiwl"
        If wei9.Checked = True Then yitiaojian = "weizm"
        If wei10.Checked = True Then yitiaojian = "weism"
        If wei11.Checked = True Then yitiaojian = "weialexa"
        ' jilu1 names the local cache file and includes the day tag riqi, while jilu names the
        ' remote file without it. For example, with n1 = D, riqi = "m-" and yi1 checked, jilu1 is
        ' "Dm-ybpr" and jilu is "Dybpr".
        Dim jilu1 As String = n1 & riqi & "yb" & yitiaojian
        Dim jilu As String = n1 & "yb" & yitiaojian

        ' A positive Val(Checkhyt) removes "yb" from both names. That also skips the message at
        ' the end.
        If Val(Checkhyt) > 0 Then

            jilu = n1 & yitiaojian
            jilu1 = n1 & riqi & yitiaojian

        End If


        Dim string1 As String


        System.IO.Directory.CreateDirectory("zongyuming")

        string1 = ""

        ' Dir returns an empty string when the file is absent, so a missing cache goes straight to
        ' the download.
        If Dir("zongyuming\" & jilu1 & ".txt") <> "" Then
            Dim sr1 As StreamReader = New StreamReader("zongyuming\" & jilu1 & ".txt", Encoding.Default)
            With sr1
                string1 = .ReadToEnd()
                .Close()
            End With

            ' A cached file without the |---| marker, or shorter than 50 characters, is treated as
            ' unusable and fetched again through label 500.
            If InStr(string1, "|---|") = 0 Or Len(string1) < 50 Then GoTo 500
        Else
500:
            Do
                If dlzhi <> "ue" Then
                    If InStr(jilu, "yb") = 0 Then
                        Continue Do
                    End If
                End If
                Exit Do
            Loop


            string1 = lobdotcn(tci(14) & "cgrj/rjht/guoqiyuming/ymjm/" & jilu & ".txt")
            string1 = Encryption.decrypt(string1)
            ' Passing False overwrites the cache file, so a new download replaces the old text
            ' instead of adding to it.
            My.Computer.FileSystem.WriteAllText("zongyuming\" & jilu1 & ".txt", string1, False)

        End If
        caijiymsj = string1
        ' caijiymshu is changed only when the text is longer than five characters. For a shorter
        ' result it keeps whatever value it had before.
        If Len(string1) > 5 Then
            If InStr(yitiaojian, "gqymcj") Then

                caijiymshu = 1
            Else

                caijiymshu = 2

            End If
        End If
        If InStr(jilu, "yb") Then MsgBox(tci(18))

    End Sub


    Private Sub baymcji_Click(sender As Object, e As EventArgs) Handles baymcji.Click, weibaymcji.Click


        ' The five filter boxes are normalised in place before the thread starts, so caijijuti
        ' sees the cleaned text.
        guolv1.Text = guolvza(guolv1.Text)
        guolv2.Text = guolvza(guolv2.Text)
        guolv3.Text = guolvza(guolv3.Text)
        guolv4.Text = guolvza(guolv4.Text)
        guolv5.Text = guolvza(guolv5.Text)

        ' Both start buttons are disabled whichever one was clicked.
        baymcji.Enabled = False
        weibaymcji.Enabled = False
        Dim jggdx As Integer = 0

        ' sender is a late-bound Object, and its name decides which waiting label appears and
        ' which grid index goes to the thread.
        If sender.name = "baymcji" Then
            shaodeng1.Visible = True
            jggdx = 0
        ElseIf sender.name = "weibaymcji" Then
            shaodeng2.Visible = True
            jggdx = 1
        End If

        Timer1.Enabled = True




        ' Start(jggdx) passes the index boxed as an Object, so caijijuti must take one Object
        ' parameter.
        runThread = New Threading.Thread(AddressOf caijijuti)
        runThread.Start(jggdx)

    End Sub

End Class
