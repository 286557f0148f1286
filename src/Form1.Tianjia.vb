' Loads domain names into DataGridView1 from three sources: text typed into TxtFile1, a single
' .txt file dropped on it, and line-separated text that Timer1_Tick picks up from the shared
' caijiymsj buffer. On each tick, caijiymshu decides how that buffer is parsed. A value of 1
' treats each line as a bare domain, and 2 treats each line as a "|---|"-separated record of
' labelled metrics; after parsing, caijiymshu is set back to 0. Both modes run each domain through
' the same guolv1–guolv5 filters and the hangziguolv check before adding a six-cell row. Once
' runThread is no longer alive, the timer stops itself and the start controls are enabled again.
Imports System.Management
Imports System.IO
Imports System.Threading
Imports System.Net
Imports System.Text
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Web

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim jieguoarr() As String
        ' The rebuild loop starts at index 1, so the first line of every batch is dropped. Each
        ' kept line gets a trailing "|" if it has none, e.g. "a.com" becomes "a.com|". This runs
        ' before the mode check, so it applies in mode 2 as well.
        If InStr(caijiymsj, vbCrLf) Then
            Dim hunhegad As String
            hunhegad = ""
            jieguoarr = Split(caijiymsj, vbCrLf)
            For cjjgi = 1 To UBound(jieguoarr)
                If InStr(jieguoarr(cjjgi), "|") = 0 Then
                    jieguoarr(cjjgi) = jieguoarr(cjjgi) & "|"
                End If
                hunhegad = hunhegad & jieguoarr(cjjgi) & vbCrLf '设置总域名集合
            Next
            caijiymsj = hunhegad
        End If
        Dim qian As String
        Dim hou As String
        Dim yuming As String
        Dim jiyt As String

        If caijiymshu = 1 Then '如果为1采集域名
            ' In mode 1, rows, the header count and the reset of caijiymshu happen only when the
            ' buffer holds a line break; otherwise the mode stays 1 for the next tick.
            If InStr(caijiymsj, vbCrLf) Then '精准界面
                jieguoarr = Split(caijiymsj, vbCrLf)
                For cjjgi = 0 To UBound(jieguoarr)
                    If InStr(jieguoarr(cjjgi), ".") = 0 Then
                        '处理不含【.】
                    Else
                        ' The "|" added by the rebuild is stripped before filtering.
                        yuming = guolvza(Replace(jieguoarr(cjjgi), "|", "")) '调用函数过滤左右空格、居然代码
                        If Not InStr(yuming, ".") = 0 Then
                            ' qian is the label before the first dot and hou is the rest including
                            ' that dot, e.g. "abc.com.cn" gives "abc" and ".com.cn".
                            qian = Split(yuming, ".")(0)
                            hou = Mid(yuming, Len(qian) + 1, Len(yuming))
                            ' guolv4 is a minimum and guolv5 a maximum length for qian only. Val
                            ' of non-numeric text is 0, so a non-numeric minimum passes every
                            ' label and a non-numeric maximum rejects any non-empty one.
                            If Len(guolv4.Text) > 0 Then
                                If Not Len(qian) >= Val(guolv4.Text) Then GoTo xiayigeshuju

                            End If
                            If Len(guolv5.Text) > 0 Then
                                If Not Len(qian) <= Val(guolv5.Text) Then GoTo xiayigeshuju

                            End If
                            ' Text containing "后缀" counts as the unset prompt. Otherwise the box
                            ' is rewritten in place to start with ".", e.g. "com" becomes ".com",
                            ' and hou must equal it exactly, so ".com" rejects "abc.com.cn".
                            If Len(guolv3.Text) > 0 And InStr(guolv3.Text, "后缀") = 0 Then
                                If (InStr(guolv3.Text, ".") = 0 Or Not Strings.Left(guolv3.Text, 1) = ".") Then guolv3.Text = "." & guolvza(guolv3.Text) '后缀处理
                                If Not InStr(guolv3.Text, ".") = 0 Then
                                    If hou <> guolvza(guolv3.Text) Then GoTo xiayigeshuju
                                End If
                            End If
                            If Len(Trim(guolv2.Text)) > 0 Then

                                ' guolv1 chooses contains, starts-with or ends-with matching of
                                ' guolv2 against qian; any other guolv1 text applies no keyword
                                ' filter.
                                If guolv1.Text = "包含" Then
                                    If InStr(qian, guolv2.Text) = 0 Then
                                        '当过滤域名不包含关键字时  直接跳入下条记录
                                        GoTo xiayigeshuju
                                    End If
                                ElseIf guolv1.Text = "开头" Then
                                    If Not Mid(qian, 1, Len(guolv2.Text)) = guolv2.Text Then
                                        GoTo xiayigeshuju
                                    End If
                                ElseIf guolv1.Text = "结尾" Then
                                    '处理域名过滤结尾
                                    If Not Strings.Right(qian, Len(guolv2.Text)) = guolv2.Text Then
                                        GoTo xiayigeshuju
                                    End If
                                End If
                            End If
                            ' Only domains for which hangziguolv returns "wu" are added. The
                            ' appended ",.,.,.,.,." splits into the domain plus five "."
                            ' placeholders, six cells in all.
                            If hangziguolv(yuming) = "wu" Then
                                DataGridView1.Rows.Add(Split(Replace(yuming, "|", "") & ",.,.,.,.,.", ","))

                            End If
                        End If
                    End If

' The label sits just before Next, so every GoTo here moves on to the next line.
xiayigeshuju:
                Next
                DataGridView1.Columns.Item(0).HeaderText = "域名【" & DataGridView1.Rows.Count & "】"
                caijiymshu = 0
            End If
        ElseIf caijiymshu = 2 Then
            '精准查询
            caijiymsj = LCase(Replace(Replace(Replace(caijiymsj, ":", ""), "：", ""), "|未知", "无结果"))
            Dim svd As String
            Dim svd2() As String
            Dim wjgyz() As String

            Dim k1 As Integer
            ' The buffer has just been lowercased, with colons removed and "|未知" turned into
            ' "无结果", which is why "alexa" and "googlepr" are matched in lower case below.
            jieguoarr = Split(caijiymsj, vbCrLf)
            '精准查询 处理结果集合去除 无效数据
            For cjjgi = 0 To UBound(jieguoarr)
                ' A line is kept only if it has a dot and all nine metric labels; lacking any one,
                ' it falls into the empty branch and is skipped.
                If InStr(jieguoarr(cjjgi), ".") = 0 Or InStr(jieguoarr(cjjgi), "alexa") = 0 Or InStr(jieguoarr(cjjgi), "删除时间") = 0 Or InStr(jieguoarr(cjjgi), "百度反链") = 0 Or InStr(jieguoarr(cjjgi), "原注册时间") = 0 Or InStr(jieguoarr(cjjgi), "百度权重") = 0 Or InStr(jieguoarr(cjjgi), "域名备案") = 0 Or InStr(jieguoarr(cjjgi), "百度收录") = 0 Or InStr(jieguoarr(cjjgi), "真实外链") = 0 Or InStr(jieguoarr(cjjgi), "googlepr") = 0 Then
                Else
                    '加入过滤
                    svd2 = Split(guolvza(jieguoarr(cjjgi)), "|---|") '外层数组
                    ' Slot 0 is unused; slots 1 to 9 each hold one metric with its label removed.
                    ' A metric absent from the record leaves its slot Nothing, and a repeated
                    ' label keeps its last segment.
                    ReDim wjgyz(9)
                    For k1 = 0 To UBound(svd2)
                        If InStr(svd2(k1), "删除时间") Then
                            wjgyz(1) = Replace(svd2(k1), "删除时间", "") '删除时间
                        End If
                        If InStr(svd2(k1), "百度收录") Then
                            wjgyz(2) = Replace(svd2(k1), "百度收录", "") '百度收录
                        End If
                        If InStr(svd2(k1), "百度反链") Then
                            wjgyz(3) = Replace(svd2(k1), "百度反链", "") '百度反链
                        End If
                        If InStr(svd2(k1), "真实外链") Then
                            wjgyz(4) = Replace(svd2(k1), "真实外链", "") '真实外链
                        End If
                        If InStr(svd2(k1), "百度权重") Then
                            wjgyz(5) = Replace(svd2(k1), "百度权重", "") '百度权重
                        End If
                        If InStr(svd2(k1), "googlepr") Then
                            wjgyz(6) = Replace(svd2(k1), "googlepr", "")
                        End If
                        If InStr(svd2(k1), "域名备案") Then
                            wjgyz(7) = Replace(svd2(k1), "域名备案", "")
                        End If
                        If InStr(svd2(k1), "原注册时间") Then
                            wjgyz(8) = Replace(svd2(k1), "原注册时间", "")
                        End If
                        If InStr(svd2(k1), "alexa") Then
                            wjgyz(9) = Replace(svd2(k1), "alexa", "")
                        End If
                    Next
                    svd = ""
                    jiyt = ""
                    ' The checks run in sequence, so when several options are checked the later
                    ' test overrides. svd becomes the value for column 5 and jiyt its header; yi5,
                    ' yi6, yi8, yi12, yi13 and yi14 put fixed text there instead of a metric.
                    If yi1.Checked = True Then
                        svd = wjgyz(6)
                        jiyt = "PR值"
                    End If
                    If yi2.Checked = True Then
                        svd = wjgyz(5)
                        jiyt = "权重"
                    End If
                    If yi3.Checked = True Then
                        svd = wjgyz(4)
                        jiyt = "外链"
                    End If
                    If yi4.Checked = True Then
                        svd = wjgyz(2)
                        jiyt = "百度收录"
                    End If
                    If yi5.Checked = True Then
                        svd = "拼音"
                        jiyt = " "
                    End If
                    If yi6.Checked Then
                        svd = "数字"
                        jiyt = " "
                    End If
                    If yi8.Checked = True Then
                        svd = "万网备案"
                        jiyt = ""
                    End If
                    If yi9.Checked = True Then
                        svd = wjgyz(3)
                        jiyt = "反链"
                    End If
                    If yi10.Checked = True Then
                        svd = wjgyz(8)
                        jiyt = "原注册"
                    End If
                    If yi11.Checked = True Then
                        svd = wjgyz(9)
                        jiyt = "Alexa"
                    End If
                    If yi12.Checked = True Then
                        svd = "百度加V"
                        jiyt = ""
                    End If
                    If yi14.Checked Then
                        svd = "全生母"
                        jiyt = ""
                    End If
                    If yi13.Checked = True Then
                        svd = "纯字母"
                        jiyt = ""
                    End If

                    Dim qian1 As String
                    Dim hou1 As String

                    ' svd2(0), the part before the first "|---|", is taken as the domain.
                    If Not InStr(svd2(0), ".") = 0 Then

                        qian1 = Split(svd2(0), ".")(0)
                        ' Unlike mode 1, hou1 keeps only the segment after the first dot, e.g.
                        ' "abc.com.cn" gives ".com", so a suffix filter of ".com.cn" never matches
                        ' here.
                        hou1 = "." & Split(svd2(0), ".")(1)

                        If Len(guolv4.Text) > 0 Then
                            If Not Len(qian1) >= Val(guolv4.Text) Then GoTo xiayigeshuju2

                        End If
                        If Len(guolv5.Text) > 0 Then
                            If Not Len(qian1) <= Val(guolv5.Text) Then GoTo xiayigeshuju2

                        End If
                        If Len(guolv3.Text) > 0 And InStr(guolv3.Text, "后缀") = 0 Then
                            If (InStr(guolv3.Text, ".") = 0 Or Not Strings.Left(guolv3.Text, 1) = ".") Then guolv3.Text = "." & guolvza(guolv3.Text) '后缀处理
                            If Not InStr(guolv3.Text, ".") = 0 Then
                                If hou1 <> guolvza(guolv3.Text) Then GoTo xiayigeshuju2
                            End If
                        End If
                        If Len(Trim(guolv2.Text)) > 0 Then

                            If guolv1.Text = "包含" Then
                                If InStr(qian1, guolv2.Text) = 0 Then
                                    '当过滤域名不包含关键字时  直接跳入下条记录
                                    GoTo xiayigeshuju2
                                End If
                            ElseIf guolv1.Text = "开头" Then
                                If Not Mid(qian1, 1, Len(guolv2.Text)) = guolv2.Text Then
                                    GoTo xiayigeshuju2
                                End If
                            ElseIf guolv1.Text = "结尾" Then
                                '处理域名过滤结尾
                                If Not Strings.Right(qian1, Len(guolv2.Text)) = guolv2.Text Then
                                    GoTo xiayigeshuju2
                                End If
                            End If
                        End If


                        If hangziguolv(svd2(0)) = "wu" Then
                            ' The row holds the cleaned domain, four "." placeholders and svd, six
                            ' cells. Column 5's header is rewritten on every added row.
                            DataGridView1.Rows.Add(Split(guolvza(svd2(0)) & ",.,.,.,.," & svd, ","))
                            DataGridView1.Columns.Item(5).HeaderText = jiyt
                        End If
                    End If

                End If
' Placed before Next, so each GoTo xiayigeshuju2 skips to the next record.
xiayigeshuju2:
            Next
            DataGridView1.Columns.Item(0).HeaderText = "域名【" & DataGridView1.Rows.Count & "】"
            caijiymshu = 0
        End If
        ' When the worker has finished, the timer disables itself and the controls changed for
        ' collection are restored. runThread must be assigned before the timer runs, since reading
        ' IsAlive on Nothing throws.
        If caijiymsj <> "空值" Then
            If Not runThread.IsAlive Then
                Timer1.Enabled = False
                caijiymsj = "空值"
                baymcji.Enabled = True
                shaodeng1.Visible = False
                shaodeng2.Visible = False
                weibaymcji.Enabled = True
            End If
        End If
        ' Emptying the buffer every tick means the next tick parses only text written to caijiymsj
        ' after this one.
        caijiymsj = ""
    End Sub
    Private Sub sdtianjia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sdtianjia.Click
        txtishitxt.Visible = False
        DataGridView1.Rows.Clear()
        ' Because of the appended CRLF, the length test below needs more than three characters of
        ' real text.
        Dim svd As String = Replace(Replace(Replace(LCase(TxtFile1.Text), "www.", ""), "http://", ""), " ", "") & vbCrLf
        If InStr(svd, ".") And Len(svd) > 5 Then
            Dim v1() As String
            Dim v2 As String
            ' Splitting on vbLf alone leaves a trailing carriage return on each piece except the
            ' last when it reaches guolvza.
            v1 = Split(svd, vbLf)
            For i = 0 To UBound(v1)
                If InStr(v1(i), ".") > 0 Then '含有.的直接加入
                    v2 = LCase(guolvza(v1(i))) '转小写
                    v2 = Replace(Replace(LCase(v2), "/", ""), ":", "")
                    If Mid(v2, 1, 5) = "https" Then v2 = Replace(v2, "https", "")
                    If Mid(v2, 1, 4) = "www." Then v2 = Replace(v2, "www.", "")
                    ' The suffix splits into the domain and five placeholders "..", "..", "...",
                    ' "..", "..", six cells in all.
                    DataGridView1.Rows.Add(Split(v2 + ",..,..,...,..,..", ","))
                End If
            Next

        Else
            MsgBox("请输入正确的域名！")
        End If
        DataGridView1.Columns.Item(0).HeaderText = "域名【" & DataGridView1.Rows.Count & "】"

    End Sub

    Private Sub TxtFile1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TxtFile1.DragDrop
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, False)

        ' A drop of more than one file is ignored and the grid is left as it was.
        If files.Length > 1 Then
            Exit Sub
        End If
        ' The grid is cleared before the extension check, so dropping a non-.txt file still
        ' empties it. InStr passes ".txt" anywhere in the path, not only at its end.
        DataGridView1.Rows.Clear()

        If InStr(LCase(files(0)), ".txt") Then
            Dim sr As FileStream
            ' The whole file is read through StreamReader's default UTF-8 decoding, and the reader
            ' is closed before its stream.
            sr = New FileStream(files(0), FileMode.Open, FileAccess.Read)

            Dim xm1 As StreamReader
            xm1 = New StreamReader(sr)
            Dim neirong As String = xm1.ReadToEnd
            xm1.Close()
            sr.Close()

            neirong = Replace(Replace(Replace(Replace(LCase(neirong), "www.", ""), "http://", ""), "https://", ""), " ", "") '组合域名文本

            Dim wen1() As String
            ' The split is on CRLF only, so a file with LF-only line endings becomes one element,
            ' added as a single row if it contains a dot.
            wen1 = Split(neirong, vbCrLf)
            For i = 0 To UBound(wen1)
                If InStr(wen1(i), ".") > 0 Then
                    ' Unlike typed input, the column 0 header count is not refreshed after a drop.
                    DataGridView1.Rows.Add(Split(wen1(i) + ",..,..,...,...,..", ","))
                End If
            Next
        Else
            MsgBox("只支持【.TXT】文件")
            Exit Sub
        End If

    End Sub

    Private Sub TxtFile1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TxtFile1.DragEnter
        '拖放域名
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Accepting file drops here is what lets DragDrop fire on TxtFile1; any other data is
            ' refused with None.
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub TxtFile1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFile1.Click
        ' Text containing "一行" is treated as the prompt and cleared on click; any other text is
        ' left as typed.
        If InStr(TxtFile1.Text, "一行") Then
            TxtFile1.Text = ""
            Exit Sub
        End If
    End Sub

End Class
