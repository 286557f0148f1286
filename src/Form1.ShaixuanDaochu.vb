Imports System.Net
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the progress and completion handlers below receive its events.
    ''' gengxin3_Click assigns a new client for each download it starts.
    ''' </summary>
    Private WithEvents myWebclient As WebClient

    ''' <summary>
    ''' Raised on every mouse move over either panel. Panel9 checks the add-side bounds
    ''' guolv4/guolv5, and Panel10 checks the grid-side bounds guolv10/guolv11. A non-numeric bound
    ''' is cleared, and a maximum below the minimum clears the maximum. For example, minimum "5"
    ''' with maximum "3" empties the maximum, while equal values are kept.
    ''' </summary>
    Private Sub Panel9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel9.MouseMove, Panel10.MouseMove
        If sender.name = "Panel9" Then
            If Len(guolv4.Text) > 0 Then
                If Not IsNumeric(guolv4.Text) Then
                    MsgBox("最小长度只能为数字")
                    guolv4.Text = ""
                End If
            End If
            If Len(guolv5.Text) > 0 Then
                If Not IsNumeric(guolv5.Text) Then
                    MsgBox("最大长度只能是数字")
                    guolv5.Text = ""
                End If
            End If
            If Len(guolv5.Text) > 0 Then
                If Val(guolv4.Text) > Val(guolv5.Text) Then
                    MsgBox("最大长度必须大于最小长度！")
                    guolv5.Text = ""
                End If
            End If
        ElseIf sender.name = "Panel10" Then
            ' The view link is shown except in clipboard mode, which writes no file that
            ' Label8_Click could open.
            Label8.Visible = True
            If InStr(daochu.Text, "复制") <> 0 Then
                Label8.Visible = False
            End If
            If Len(guolv10.Text) > 0 Then
                If Not IsNumeric(guolv10.Text) Then
                    MsgBox("最小长度只能为数字")
                    guolv10.Text = ""
                End If
            End If
            If Len(guolv11.Text) > 0 Then
                If Not IsNumeric(guolv11.Text) Then
                    MsgBox("最大长度只能是数字")
                    guolv11.Text = ""
                End If
            End If
            If Len(guolv11.Text) > 0 Then
                If Val(guolv10.Text) > Val(guolv11.Text) Then
                    MsgBox("最大长度必须大于最小长度！")
                    guolv11.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' These are the values Timer1_Tick treats as "no filter": "包含" with an empty keyword, and a
    ''' suffix text that still contains "后缀".
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        guolv1.Text = "包含"
        guolv2.Text = ""
        guolv3.Text = "后缀"
        guolv4.Text = ""
        guolv5.Text = ""
    End Sub

    ''' <summary>
    ''' Filters the grid in place by hiding rows that fail any test. Rows are never made visible
    ''' here, so repeated runs narrow the set until Button4 shows all rows again. xh counts every
    ''' row that passed, including rows already hidden by an earlier run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim xh As Int32 = 0
        Dim j As Int32 = 0
        For j = 0 To DataGridView1.Rows.Count - 1
            Dim shijidz As String = guolvza(DataGridView1.Item(0, j).Value.ToString)
            If InStr(shijidz, ".") = 0 Then GoTo yincang
            ' The name is the text before the first dot, and the suffix keeps that dot and
            ' everything after it, so "abc.com.cn" gives "abc" and ".com.cn".
            Dim dmqz As String = Split(shijidz, ".")(0)
            Dim dmhz As String = Mid(shijidz, Len(dmqz) + 1, Len(shijidz))
            ' The record test reads column 2 after guolvza. With "有备案", values shorter than 5
            ' characters are hidden; with "无备案", values longer than 5 are hidden. A value of
            ' exactly 5 characters passes both.
            If InStr(guolv6.Text, "有备案") <> 0 Then
                If Len(guolvza(DataGridView1.Item(2, j).Value.ToString)) < 5 Then GoTo yincang
            End If
            If InStr(guolv6.Text, "无备案") <> 0 Then
                If Len(guolvza(DataGridView1.Item(2, j).Value.ToString)) > 5 Then GoTo yincang
            End If
            ' Val turns non-numeric text into 0, so such a minimum admits every name, and such a
            ' maximum hides every non-empty name.
            If Len(guolv10.Text) > 0 Then
                If Len(dmqz) < Val(guolv10.Text) Then GoTo yincang
            End If
            If Len(guolv11.Text) > 0 Then
                If Len(dmqz) > Val(guolv11.Text) Then GoTo yincang
            End If
            ' This rewrites guolv9 itself to start with a dot, so "cn" becomes ".cn". The whole
            ' suffix must then equal it, which means ".cn" does not match "abc.com.cn".
            If Len(guolv9.Text) > 0 And InStr(guolv9.Text, "后缀") = 0 Then
                If InStr(guolv9.Text, ".") = 0 Or Not Strings.Left(guolv9.Text, 1) = "." Then
                    guolv9.Text = "." & guolvza(guolv9.Text)
                End If
                If InStr(guolv9.Text, ".") <> 0 Then
                    If dmhz <> guolvza(guolv9.Text) Then GoTo yincang
                End If
            End If
            If Len(Trim(guolv8.Text)) > 0 Then
                ' "不包含" must be tested before "包含", because the longer text contains the shorter
                ' one and would otherwise fall into the inclusion branch.
                If InStr(guolv7.Text, "不包含") <> 0 Then
                    If InStr(dmqz, guolv8.Text) <> 0 Then GoTo yincang
                ElseIf InStr(guolv7.Text, "开头") <> 0 Then
                    If Not Mid(dmqz, 1, Len(guolv8.Text)) = guolv8.Text Then GoTo yincang
                ElseIf InStr(guolv7.Text, "结尾") <> 0 Then
                    If Not Strings.Right(dmqz, Len(guolv8.Text)) = guolv8.Text Then GoTo yincang
                ElseIf InStr(guolv7.Text, "包含") <> 0 Then
                    If InStr(dmqz, guolv8.Text) = 0 Then GoTo yincang
                End If
            End If
            ' A row that passes every test is counted and skips the hide step. Every failed test
            ' jumps to yincang instead.
            xh = xh + 1
            GoTo xiayigeshuju
yincang:
            DataGridView1.Rows(j).Visible = False
xiayigeshuju:
        Next
        DataGridView1.Columns(0).HeaderText = "域名【" & xh & "】"
        MsgBox("完成！")
    End Sub

    ''' <summary>
    ''' Undoes all filtering by Button3 by making every row visible again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i As Int32 = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Builds one comma-separated line per visible row from the checked boxes. Boxes 1 to 4 map to
    ''' columns 0 to 3, and box 5 maps to column 5. ASCII commas inside values become full-width
    ''' commas, so the field count stays fixed.
    ''' </summary>
    Private Sub daochu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles daochu6.Click
        Dim shuju As String
        Dim shuju1 As String = ""
        shuju = ""
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Visible = True Then
                For j = 1 To DataGridView1.Columns.Count - 1
                    shuju1 = ""
                    If daochu1.Checked = True Then
                        shuju1 = shuju1 & Replace(guolvza(DataGridView1.Item(0, i).Value.ToString), ",", "，")
                    End If
                    If daochu2.Checked = True Then
                        shuju1 = shuju1 & "," & Replace(guolvza(DataGridView1.Item(1, i).Value.ToString), ",", "，")
                    End If
                    If daochu3.Checked = True Then
                        shuju1 = shuju1 & "," & Replace(guolvza(DataGridView1.Item(2, i).Value.ToString), ",", "，")
                    End If
                    If daochu4.Checked = True Then
                        shuju1 = shuju1 & "," & Replace(guolvza(DataGridView1.Item(3, i).Value.ToString), ",", "，")
                    End If
                    If daochu5.Checked = True Then
                        shuju1 = shuju1 & "," & Replace(guolvza(DataGridView1.Item(5, i).Value.ToString), ",", "，")
                    End If
                Next
                ' When the domain column is not selected, the line starts with a comma, which is
                ' dropped here. For example, only boxes 2 and 3 give ",a,b", which becomes "a,b".
                If Mid(shuju1, 1, 1) = "," Then shuju1 = Mid(shuju1, 2, Len(shuju1))
                shuju = shuju & shuju1 & vbCrLf
            End If
        Next
        ' The target is chosen from the text of daochu: copy, TXT or report (CSV). Any other text
        ' does nothing. Each exported row ends in CRLF, so fewer than 2 characters means no rows.
        ' A placeholder is copied instead, since Clipboard.SetText rejects an empty string.
        If InStr(daochu.Text, "复制") <> 0 Then
            If Len(shuju) < 2 Then shuju = "没有数据！"
            Clipboard.SetText(shuju)
            MsgBox("全部域名复制成功，您可以粘贴到任意处！")
        ElseIf InStr(daochu.Text, "TXT") <> 0 Then
            Try
                ' The file goes into the current working directory and overwrites any earlier
                ' export. That is the same relative name Label8_Click opens.
                My.Computer.FileSystem.WriteAllText("linshi.txt", shuju, False)
                MsgBox("导出成功！请点击查看按钮！")
            Catch ex As Exception
                MsgBox("导出TXT错误，请检查是否已经打开报表，请关闭！")
            End Try
        ElseIf InStr(daochu.Text, "报表") <> 0 Then
            Try
                My.Computer.FileSystem.WriteAllText("linshi.csv", shuju, False)
                MsgBox("导出成功！请点击查看按钮！")
            Catch ex As Exception
                MsgBox("导出报表错误，请检查是否已经打开报表，请关闭！")
            End Try
        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' The file to open is chosen from the same daochu text as the export, so export and view
        ' must be done in the same mode. The file opens with the program associated with its
        ' extension.
        If InStr(daochu.Text, "TXT") <> 0 Then
            If Dir("linshi.txt") <> "" Then
                Process.Start("linshi.txt")
            Else
                MsgBox("请先导出，再查看！")
            End If
        ElseIf InStr(daochu.Text, "报表") <> 0 Then
            If Dir("linshi.csv") <> "" Then
                Process.Start("linshi.csv")
            Else
                MsgBox("请先导出，再查看！")
            End If
        End If
    End Sub

    Private Sub jtsc1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jtsc1.SelectedIndexChanged
        ' Label9 shows the ListBox1 item at the same index as the selection in jtsc1, so the two
        ' lists must be kept in the same order.
        Label9.Text = ListBox1.Items(jtsc1.SelectedIndex)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        ' "所有域名" matches neither record test in Button3_Click, and a suffix text containing "后缀"
        ' switches the suffix test off.
        guolv6.Text = "所有域名"
        guolv7.Text = "域名中包含"
        guolv9.Text = "后缀"
        guolv8.Text = ""
        guolv10.Text = ""
        guolv11.Text = ""
    End Sub

    Private Sub jiaocheng1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles jiaocheng1.MouseMove, jiaocheng2.MouseMove, jiaocheng3.MouseMove, jiaocheng4.MouseMove, jiaocheng5.MouseMove, jiaocheng6.MouseMove, jiaocheng7.MouseMove, jiaocheng8.MouseMove, jiaocheng9.MouseMove, jiaocheng10.MouseMove
        ' Thumbnails 1 to 5 move the marker jiaocheng, and 6 to 10 move jiaochengx. Each marker's
        ' text becomes the thumbnail's position in its group, 1 to 5, and jiaochengtu shows the
        ' hovered thumbnail's image.
        Select Case sender.name
            Case "jiaocheng1"
                If jiaocheng.Top = jiaocheng1.Top - 2 Then Exit Sub
                jiaocheng.Text = 1
                jiaocheng.Top = jiaocheng1.Top - 5
                jiaochengtu.Image = jiaocheng1.Image
            Case "jiaocheng2"
                jiaocheng.Text = 2
                If jiaocheng.Top = jiaocheng2.Top - 2 Then Exit Sub
                jiaocheng.Top = jiaocheng2.Top - 5
                jiaochengtu.Image = jiaocheng2.Image
            Case "jiaocheng3"
                jiaocheng.Text = 3
                If jiaocheng.Top = jiaocheng3.Top - 2 Then Exit Sub
                jiaocheng.Top = jiaocheng3.Top - 5
                jiaochengtu.Image = jiaocheng3.Image
            Case "jiaocheng4"
                jiaocheng.Text = 4
                If jiaocheng.Top = jiaocheng4.Top - 2 Then Exit Sub
                jiaocheng.Top = jiaocheng4.Top - 5
                jiaochengtu.Image = jiaocheng4.Image
            Case "jiaocheng5"
                jiaocheng.Text = 5
                If jiaocheng.Top = jiaocheng5.Top - 2 Then Exit Sub
                jiaocheng.Top = jiaocheng5.Top - 5
                jiaochengtu.Image = jiaocheng5.Image
            Case "jiaocheng6"
                If jiaochengx.Top = jiaocheng6.Top - 2 Then Exit Sub
                jiaochengx.Text = 1
                jiaochengx.Top = jiaocheng6.Top - 5
                jiaochengtu.Image = jiaocheng6.Image
            Case "jiaocheng7"
                jiaochengx.Text = 2
                If jiaochengx.Top = jiaocheng7.Top - 2 Then Exit Sub
                jiaochengx.Top = jiaocheng7.Top - 5
                jiaochengtu.Image = jiaocheng7.Image
            Case "jiaocheng8"
                jiaochengx.Text = 3
                If jiaochengx.Top = jiaocheng8.Top - 2 Then Exit Sub
                jiaochengx.Top = jiaocheng8.Top - 5
                jiaochengtu.Image = jiaocheng8.Image
            Case "jiaocheng9"
                jiaochengx.Text = 4
                If jiaochengx.Top = jiaocheng9.Top - 2 Then Exit Sub
                jiaochengx.Top = jiaocheng9.Top - 5
                jiaochengtu.Image = jiaocheng9.Image
            Case "jiaocheng10"
                jiaochengx.Text = 5
                If jiaochengx.Top = jiaocheng10.Top - 2 Then Exit Sub
                jiaochengx.Top = jiaocheng10.Top - 5
                jiaochengtu.Image = jiaocheng10.Image
        End Select
        ' Only the first group's marker is aligned horizontally, and only the first five
        ' thumbnails are set back to height 70.
        jiaocheng.Left = jiaocheng1.Left - 2
        jiaocheng1.Height = 70
        jiaocheng2.Height = 70
        jiaocheng3.Height = 70
        jiaocheng4.Height = 70
        jiaocheng5.Height = 70
    End Sub

    '配套
    Sub peitao()
        Dim cm As String
        ' A reply that has no ".jpg" and is under 100 characters counts as a failed fetch and is
        ' replaced with a fixed notice. Any other reply is shown as raw HTML.
        cm = lobdotcn(tci(14) & "talteza/rjht/peitao.html")
        If InStr(cm, ".jpg") = 0 And Len(cm) < 100 Then
            WebBrowser2.DocumentText = "<br><br><br><br><br><br><br><span style=""width:280px;""></span>没有获取到远程信息。请检查网络，或者联系客服QQ：123456789"
        Else
            WebBrowser2.DocumentText = cm
        End If
    End Sub

    Private Sub myWebclient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles myWebclient.DownloadProgressChanged
        ' With no length from the server the total is -1, and the bar is left as it is.
        If e.TotalBytesToReceive > 0 Then
            ProgressBar2.Maximum = e.TotalBytesToReceive
            ProgressBar2.Value = e.BytesReceived
        End If
        ' The raw figures are also kept in fields so Timer3_Tick can show size, percentage and
        ' speed on its own schedule.
        ReceiveBytes = e.BytesReceived
        TotalBytes = e.TotalBytesToReceive
        Progress = e.ProgressPercentage
    End Sub

    Private Sub gengxin3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gengxin3.Click
        ' A download under way is not started again into the same file.
        If myWebclient IsNot Nothing AndAlso myWebclient.IsBusy Then Exit Sub
        labegengxin.Text = "稍等！下载中.."
        ' TotalBytes is reset so Timer3_Tick does not read a size from an earlier download. The
        ' file is saved as update.exe in the working directory, which is where
        ' DownloadFileCompleted looks for it.
        TotalBytes = 0
        Dim fsxz As String = tci(14) & "talteza/rjht/update.exe"
        Dim fsbc As String = "update.exe"
        myWebclient = New WebClient
        myWebclient.DownloadFileAsync(New Uri(fsxz), fsbc)
        Timer3.Enabled = True
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Speed is the bytes received since the previous tick divided by 1024. It therefore reads
        ' as KB per second only when the timer interval is one second.
        Label11.Text = "大小:" & Math.Round(TotalBytes / 1024 / 1024, 2) & "M 进度:" & Progress & "% 速度:" & Math.Round((ReceiveBytes - LastReceiveBytes) / 1024, 2) & "kb/s"
        LastReceiveBytes = ReceiveBytes
        If Progress = 100 Then Timer3.Enabled = False
        ' Sizes under about 5 KB round below 0.01 MB. That includes 0 and -1, the value when no
        ' length is reported, and in those cases the timer stops.
        If Math.Round(TotalBytes / 1024 / 1024, 2) < 0.01 Then
            Timer3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Decides the outcome from the size of update.exe. Over 100 bytes offers to run it, under 100
    ''' deletes it and opens the website, and exactly 100 reports a server problem. A cancelled
    ''' download or a missing file ends with no message, and any exception shows the server-problem
    ''' message.
    ''' </summary>
    Private Sub myWebclient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles myWebclient.DownloadFileCompleted
        Try
            If e.Cancelled Then Exit Sub
            Dim daxiao As String = "0"
            If Not Dir("update.exe") = "" Then

                Dim myFile As IO.FileInfo = FileIO.FileSystem.GetFileInfo("update.exe")
                If myFile.Exists Then
                    daxiao = CInt(myFile.Length)
                End If
            Else
                Exit Sub
            End If
            ' A download that failed, however much of it arrived, is taken as a failed download.
            If e.Error IsNot Nothing Then daxiao = "0"
            If Val(daxiao) > 100 Then
                If MessageBox.Show("下载完成，确定更新？", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    ' Shell starts update.exe without waiting for it, so this form keeps running.
                    Shell("update.exe")
                End If
            ElseIf Val(daxiao) < 100 Then
                Kill("update.exe")
                MsgBox("错误！update.exe更新软件下载失败！请联系客服:QQ123456789")
                MsgBox("没有获取到更新程序update.exe，正在为你转到官网www.domaintool.example，请下载新版本")
                Process.Start("http://www.domaintool.example?beiancx")
                Exit Sub
            Else
                labegengxin.Text = "下载地址错误，请联系客服:QQ123456789"
                MsgBox("更新失败!远程服务器问题，修复中..")
                Exit Sub
            End If

        Catch
            labegengxin.Text = "下载地址错误，请联系客服:QQ123456789"
            MsgBox("更新失败!远程服务器问题，修复中..")
            Exit Sub
        End Try
    End Sub

End Class
