' Stand-in for the VBScript.RegExp COM object that guolvvv creates with CreateObject; there is no
' COM here. Only the members guolvvv uses, over System.Text.RegularExpressions.
<System.Runtime.InteropServices.ProgId("VBScript.RegExp")>
Public Class RegExp
    Public Pattern As String
    Public IgnoreCase As Boolean
    Public [Global] As Boolean

    Public Function Replace(ByVal zhi As String, ByVal tihuan As String) As String
        Dim xuanxiang As Text.RegularExpressions.RegexOptions = If(IgnoreCase, Text.RegularExpressions.RegexOptions.IgnoreCase, Text.RegularExpressions.RegexOptions.None)
        Return New Text.RegularExpressions.Regex(Pattern, xuanxiang).Replace(zhi, tihuan, If([Global], -1, 1))
    End Function
End Class
