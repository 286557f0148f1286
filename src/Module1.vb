Module Module1
    Public hyid As String

    Public Sub Main()
        Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' Reads the text at url over HTTP as UTF-8; gives "" when the request fails.
    ''' </summary>
    Function lobdotcn(ByVal url As String) As String
        Try
            Dim wangluo As New System.Net.WebClient
            wangluo.Encoding = System.Text.Encoding.UTF8
            Return wangluo.DownloadString(url)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    '备案查询接口用
    Function lobdotcna(ByVal url As String) As String
        Return lobdotcn(url)
    End Function
End Module
