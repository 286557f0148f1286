' Stand-in for the web services that the program talks to and that cannot be had here: the maker's
' site (settings, registration, the membership licence check, companion page, updater, expiring-
' domain lists, payment page), the filing-query service and the short-link service. One small HTTP
' server on 127.0.0.1; the program reaches it through http_proxy, so the request line carries the
' absolute URL of whichever host the program names. Its data lives in shuju\ beside it.
' Start: mono Fuwuqi.exe PORT
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Web

Module Fuwuqi
    Dim shuju As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "shuju")
    '注册的会员：会员名 -> 密码，存于启动目录的 yonghu.txt
    Dim yonghu As New Dictionary(Of String, String)
    Const yonghuwj As String = "yonghu.txt"

    Sub Main(ByVal args() As String)
        If IO.File.Exists(yonghuwj) Then
            For Each hang In IO.File.ReadAllLines(yonghuwj)
                If InStr(hang, "|") Then yonghu(Split(hang, "|")(0)) = Split(hang, "|")(1)
            Next
        End If
        Dim jianting As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        jianting.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(0))
        While True
            Dim kehu As TcpClient = jianting.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() chuli(kehu))
        End While
    End Sub

    '读一个请求，答一个回复，然后关闭连接
    Sub chuli(ByVal kehu As TcpClient)
        Using kehu
            Try
                Dim liu As NetworkStream = kehu.GetStream()
                Dim tou As New StringBuilder
                While Not tou.ToString().EndsWith(vbCrLf & vbCrLf)
                    Dim b As Integer = liu.ReadByte()
                    If b < 0 Then Exit Sub
                    tou.Append(ChrW(b))
                End While
                Dim hang() As String = Split(tou.ToString(), vbCrLf)
                Dim changdu As Integer = 0
                For Each h In hang
                    If LCase(h).StartsWith("content-length:") Then changdu = CInt(Trim(Mid(h, 16)))
                Next
                Dim ti(changdu - 1) As Byte
                Dim du As Integer = 0
                While du < changdu
                    du += liu.Read(ti, du, changdu - du)
                End While
                Dim dizhi As New Uri(Split(hang(0), " ")(1))
                Dim huida() As Byte = dafu(dizhi, Encoding.UTF8.GetString(ti))
                Dim zhuangtai As String = If(huida Is Nothing, "404 Not Found", "200 OK")
                If huida Is Nothing Then huida = Encoding.UTF8.GetBytes("not found")
                Dim xiang() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & zhuangtai & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf & "Content-Length: " & huida.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                liu.Write(xiang, 0, xiang.Length)
                liu.Write(huida, 0, huida.Length)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
        End Using
    End Sub

    Function wenben(ByVal zhi As String) As Byte()
        Return Encoding.UTF8.GetBytes(zhi)
    End Function

    Function duqu(ByVal ming As String) As String
        Return IO.File.ReadAllText(IO.Path.Combine(shuju, ming), Encoding.UTF8)
    End Function

    '数据表：第一行为表头，各列以 | 分隔
    Function biao(ByVal ming As String) As List(Of String())
        Dim jieguo As New List(Of String())
        For Each h In IO.File.ReadAllLines(IO.Path.Combine(shuju, ming), Encoding.UTF8).Skip(1)
            If Trim(h) <> "" Then jieguo.Add(Split(h, "|"))
        Next
        Return jieguo
    End Function

    Function jiami(ByVal zhi As String, ByVal key As Object) As String
        Return Convert.ToBase64String(WindowsApplication68.Encryption.yihuo(Encoding.UTF8.GetBytes(zhi), key))
    End Function

    Function dafu(ByVal dizhi As Uri, ByVal ti As String) As Byte()
        Dim canshu = HttpUtility.ParseQueryString(dizhi.Query)
        Dim lujing As String = dizhi.AbsolutePath
        Console.WriteLine(dizhi.Host & lujing)
        Select Case True
            Case lujing.EndsWith("/cgrj/denglv/gengxin.asp")
                Dim gengxin As String = Trim(duqu("gengxin.txt"))
                If gengxin = "" Then Return wenben(duqu("shezhi.txt"))
                Return wenben(duqu("shezhi.txt") & "[更新]" & gengxin & "[更新]")
            Case lujing.EndsWith("/cgrj/denglv/lianjie.asp")
                SyncLock yonghu
                    If yonghu.ContainsKey(canshu("user")) Then Return wenben("cunzai")
                    yonghu(canshu("user")) = canshu("password")
                    IO.File.AppendAllText(yonghuwj, canshu("user") & "|" & canshu("password") & vbLf)
                End SyncLock
                Return wenben("chenggong")
            Case lujing.EndsWith("/cgrj/denglv/ccceshi.asp")
                Return wenben(denglu(canshu("user"), canshu("password"), canshu("mac")))
            Case lujing.EndsWith("/talteza/rjht/peitao.html")
                Return wenben(duqu("peitao.html"))
            Case lujing.EndsWith("/talteza/rjht/update.exe")
                Return IO.File.ReadAllBytes(IO.Path.Combine(shuju, "update.exe"))
            Case lujing.Contains("/cgrj/rjht/guoqiyuming/ymjm/")
                Return wenben(jiami(liebiao(IO.Path.GetFileNameWithoutExtension(lujing)), WindowsApplication68.Encryption.miyao))
            Case lujing = "/cx"
                Return wenben(beian(canshu("ym"), False))
            Case lujing = "/jmcx"
                Dim ym As String = canshu("ym")
                Return wenben(jiami(beian(ym, True), 6 * Len(WindowsApplication68.beian.zshu(ym))))
            Case lujing.EndsWith("/create.php")
                Dim chang As String = HttpUtility.ParseQueryString(ti)("url")
                Dim ma As String = BitConverter.ToString(System.Security.Cryptography.MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(chang))).Replace("-", "").Substring(0, 6).ToLower()
                Return wenben("{""tinyurl"":""http:\/\/dwz.cn\/" & ma & """,""longurl"":""" & chang.Replace("/", "\/") & """,""status"":0}")
            Case lujing = "/zhifu"
                Return wenben(duqu("zhifu.html"))
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' The licence check always refuses: "mmcw" for an unknown user or a wrong password, and for a
    ''' registered user a member record that grants no right, so the program shows a temporary member.
    ''' </summary>
    Function denglu(ByVal ming As String, ByVal mima As String, ByVal jiqima As String) As String
        Dim id As Integer
        SyncLock yonghu
            If ming Is Nothing OrElse Not yonghu.ContainsKey(ming) OrElse yonghu(ming) <> mima Then Return "mmcw"
            id = 1000 + yonghu.Keys.ToList().IndexOf(ming)
        End SyncLock
        Dim jilu As String = id & "|//|" & jiqima & "|//|false**false**false**false**false"
        Return "<html><body><div id=""huiyuan"">" & jiami(jilu, "YOUR_DECRYPTION_KEY") & "</div></body></html>"
    End Function

    ''' <summary>
    ''' A list of expiring domains, named [date yyyyMdd][yb]category; "yb" asks for the sample
    ''' that an unlicensed program gets: the first five records.
    ''' </summary>
    Function liebiao(ByVal ming As String) As String
        Dim leibie As String = ming.TrimStart("0123456789".ToCharArray())
        Dim jilu = biao("yuming.txt")
        If leibie.StartsWith("yb") Then
            leibie = Mid(leibie, 3)
            jilu = jilu.Take(5).ToList()
        End If
        Dim ming2() As String = Split("删除时间|百度收录|百度反链|真实外链|百度权重|googlepr|域名备案|原注册时间|alexa", "|")
        Dim jieguo As New StringBuilder("过期域名列表 " & leibie & vbCrLf)
        For Each j In jilu
            If leibie = "gqymcj" Then
                jieguo.Append(j(0) & vbCrLf)
            Else
                jieguo.Append(j(0))
                For i As Integer = 0 To 8
                    jieguo.Append("|---|" & ming2(i) & j(i + 1))
                Next
                jieguo.Append(vbCrLf)
            End If
        Next
        Return jieguo.ToString()
    End Function

    ''' <summary>
    ''' Looks up a filing record: the plain form receives zshu(domain), the encrypted form the
    ''' domain as typed. A domain with no record gets "wu", which holds no marker.
    ''' </summary>
    Function beian(ByVal ym As String, ByVal jiamixingshi As Boolean) As String
        Dim biaoji As New Dictionary(Of String, String)
        For Each h In IO.File.ReadAllLines(IO.Path.Combine(shuju, "biaoji.txt"), Encoding.UTF8)
            If InStr(h, "|") Then biaoji(Split(h, "|")(0)) = Split(h, "|")(1)
        Next
        For Each j In biao("beian.txt")
            Dim pipei As Boolean = If(jiamixingshi, LCase(Trim(ym)) = j(0), ym = WindowsApplication68.beian.zshu(j(0)))
            If pipei Then
                Dim jibie As String = Mid("BC7EFGHIJ", CInt(j(4)), 1)
                Return biaoji(j(2)) & biaoji(j(1)) & If(j(5) = "证", "HKEQB", "HKCLC8D3") & haoma(j(3)) & "MLDFAAAA" & jibie & "M4D3E4CRD" & xuhao(j(3) & "-" & j(4)) & "7e4"
            End If
        Next
        Return "wu"
    End Function

    '备案号：末位以外的数字写作 AD BD CD DD 4D3 … 9D3，末位写作 K…T
    Function haoma(ByVal hao As String) As String
        Dim jieguo As String = ""
        For i As Integer = 1 To Len(hao) - 1
            jieguo &= Split("AD BD CD DD 4D3 5D3 6D3 7D3 8D3 9D3")(CInt(Mid(hao, i, 1)))
        Next
        Return jieguo & Chr(Asc("K") + CInt(Right(hao, 1)))
    End Function

    '备案号加级别：3 写作 DD，其他数字写作 A…J，"-" 写作 ME
    Function xuhao(ByVal hao As String) As String
        Dim jieguo As String = ""
        For Each zi As Char In hao
            If zi = "-"c Then
                jieguo &= "ME"
            ElseIf zi = "3"c Then
                jieguo &= "DD"
            Else
                jieguo &= Chr(Asc("A") + CInt(CStr(zi)))
            End If
        Next
        Return jieguo
    End Function
End Module
