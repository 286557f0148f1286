''' <summary>
''' Converts domain names into a letter-and-digit token form, queries a configurable lookup endpoint
''' with it, and turns the token-encoded reply back into a readable filing label and number. bacx
''' drives the flow: it picks one of two endpoint templates, sends either the zshu encoding or a
''' value passed through Encryption.cagjm, then splits the reply on marker tokens. The filing number
''' between the markers is decoded by fanbianyi. The whole reply goes to fangyihangzi, which uses
''' zhongwen and guofanyi to build the region, category and number text. The counter and the chosen
''' endpoint live in module fields and carry over from one bacx call to the next.
''' </summary>
Module beian
    ''' <summary>
    ''' Counts calls to bacx and is never reset here. While it is below 7, bacx may use beianjka;
    ''' from the seventh call on, bacx uses beianjkb.
    ''' </summary>
    Public jkcxshu As Integer
    Public beianjiek, beianjka, beianjkb As String
    ''' <summary>
    ''' The endpoint bacx last chose. If neither template supplies a new one, bacx reuses the value
    ''' from an earlier call.
    ''' </summary>
    Dim beianjkc As String
    ''' <summary>
    ''' Encodes the letter at position i of the trimmed input as a multi-character token, for
    ''' example "a" as "vD". zshu uses it only for a letter that comes right before a digit. Any
    ''' other character gives an empty string.
    ''' </summary>
    Private Function zimu(ByVal zhii, ByVal i)
        Dim zhi As String
        zhi = ""
        If Mid(Trim(zhii), i, 1) = "a" Then zhi = zhi + "vD"
        If Mid(Trim(zhii), i, 1) = "b" Then zhi = zhi + "wD"
        If Mid(Trim(zhii), i, 1) = "c" Then zhi = zhi + "6d3"
        If Mid(Trim(zhii), i, 1) = "d" Then zhi = zhi + "G4D3"
        If Mid(Trim(zhii), i, 1) = "e" Then zhi = zhi + "G5D3"
        If Mid(Trim(zhii), i, 1) = "f" Then zhi = zhi + "G6D3"
        If Mid(Trim(zhii), i, 1) = "g" Then zhi = zhi + "G7D3"
        If Mid(Trim(zhii), i, 1) = "h" Then zhi = zhi + "G8D3"
        If Mid(Trim(zhii), i, 1) = "i" Then zhi = zhi + "G9D3"
        If Mid(Trim(zhii), i, 1) = "j" Then zhi = zhi + "QBD"
        If Mid(Trim(zhii), i, 1) = "k" Then zhi = zhi + "QCD"
        If Mid(Trim(zhii), i, 1) = "l" Then zhi = zhi + "Qd"
        If Mid(Trim(zhii), i, 1) = "m" Then zhi = zhi + "6OD3"
        If Mid(Trim(zhii), i, 1) = "n" Then zhi = zhi + "Q5D3"
        If Mid(Trim(zhii), i, 1) = "o" Then zhi = zhi + "Q6D3"
        If Mid(Trim(zhii), i, 1) = "p" Then zhi = zhi + "UD"
        If Mid(Trim(zhii), i, 1) = "q" Then zhi = zhi + "VD"
        If Mid(Trim(zhii), i, 1) = "r" Then zhi = zhi + "WD"
        If Mid(Trim(zhii), i, 1) = "s" Then zhi = zhi + "7d3"
        If Mid(Trim(zhii), i, 1) = "t" Then zhi = zhi + "H4D3"
        If Mid(Trim(zhii), i, 1) = "u" Then zhi = zhi + "H5D3"
        If Mid(Trim(zhii), i, 1) = "v" Then zhi = zhi + "H6D3"
        If Mid(Trim(zhii), i, 1) = "w" Then zhi = zhi + "H7D3"
        If Mid(Trim(zhii), i, 1) = "x" Then zhi = zhi + "H8D3"
        If Mid(Trim(zhii), i, 1) = "y" Then zhi = zhi + "H9D3"
        If Mid(Trim(zhii), i, 1) = "z" Then zhi = zhi + "RBD"
        Return zhi
    End Function
    ''' <summary>
    ''' Maps the digit at position i to a single letter, "0" to "A" through "9" to "J". Any other
    ''' character gives an empty string.
    ''' </summary>
    Private Function shuzi(ByVal zhii, ByVal i)
        Dim zhi As String
        zhi = ""
        If Mid(Trim(zhii), i, 1) = "0" Then zhi = zhi + "A"
        If Mid(Trim(zhii), i, 1) = "1" Then zhi = zhi + "B"
        If Mid(Trim(zhii), i, 1) = "2" Then zhi = zhi + "C"
        If Mid(Trim(zhii), i, 1) = "3" Then zhi = zhi + "D"
        If Mid(Trim(zhii), i, 1) = "4" Then zhi = zhi + "E"
        If Mid(Trim(zhii), i, 1) = "5" Then zhi = zhi + "F"
        If Mid(Trim(zhii), i, 1) = "6" Then zhi = zhi + "G"
        If Mid(Trim(zhii), i, 1) = "7" Then zhi = zhi + "H"
        If Mid(Trim(zhii), i, 1) = "8" Then zhi = zhi + "I"
        If Mid(Trim(zhii), i, 1) = "9" Then zhi = zhi + "J"
        Return zhi
    End Function
    ''' <summary>
    ''' Encodes a domain one character at a time, then compacts the token string with an ordered
    ''' chain of replacements. It adds "d" in front when the input starts with a digit and "D"
    ''' otherwise. Example "ab": neither character sits next to a digit, so the default table gives
    ''' "v" and "w", and the result is "Dvw". Example "a1": "a" comes before a digit and becomes
    ''' "vD", and the final "1" becomes "B", so the result is "DvDB".
    ''' </summary>
    Function zshu(ByVal zhii)
        Dim zhi As String
        Dim y
        zhi = ""
        ' The loop runs over the untrimmed length but reads characters from the trimmed string.
        For i As Integer = 1 To Len(zhii)
            ' y is reset for each character, and every rule below checks y = 0 first. So only the
            ' first matching rule emits output for a character, in this order: hyphen, dot, final
            ' digit, letter before digit, digit before non-digit, then the default table.
            y = 0
            ' A hyphen before a non-digit becomes "ME", and a hyphen before a digit becomes
            ' "M4D3". A hyphen in the last position matches no rule and is dropped.
            If Mid(Trim(zhii), i, 1) = "-" Then
                If y = 0 Then
                    If Len(zhii) > i Then
                        If Not IsNumeric(Mid(Trim(zhii), i + 1, 1)) Then
                            zhi = zhi + "ME"
                            y = y + 1
                        Else
                            zhi = zhi + "M4D3"
                            y = y + 1
                        End If
                    End If
                End If
            End If
            If Mid(Trim(zhii), i, 1) = "." Then
                If y = 0 Then
                    zhi = zhi + "MF"
                    y = y + 1
                End If
            End If
            ' A digit in the last position always uses the short shuzi letter, never the
            ' two-character default token.
            If i = Len(zhii) And IsNumeric(Mid(Trim(zhii), Len(zhii), 1)) Then
                If y = 0 Then
                    zhi = zhi & shuzi(zhii, i)
                    y = y + 1
                End If
            End If
            ' Past the end of the string, Mid returns an empty string, so on the last character
            ' this test never sees a following digit.
            If Not IsNumeric(Mid(Trim(zhii), i, 1)) And IsNumeric(Mid(Trim(zhii), i + 1, 1)) Then
                If y = 0 Then
                    zhi = zhi & zimu(zhii, i)
                    y = y + 1
                End If
            End If
            ' A digit followed by a non-digit gets the single-letter form. Digits inside a run of
            ' digits fall through to the default table, for example "1" becomes "BD".
            If Len(Trim(zhii)) > i Then
                If y = 0 Then
                    If IsNumeric(Mid(Trim(zhii), i, 1)) And Not IsNumeric(Mid(Trim(zhii), i + 1, 1)) Then
                        zhi = zhi & shuzi(zhii, i)
                        y = y + 1
                    End If
                End If
            End If
            ' Characters not listed here, such as uppercase letters, add nothing to the output.
            If y = 0 Then
                If Mid(Trim(zhii), i, 1) = "a" Then
                    zhi = zhi + "v"
                End If
                If Mid(Trim(zhii), i, 1) = "b" Then
                    zhi = zhi + "w"
                End If
                If Mid(Trim(zhii), i, 1) = "c" Then
                    zhi = zhi + "6D3"
                End If
                If Mid(Trim(zhii), i, 1) = "d" Then
                    zhi = zhi + "y"
                End If
                If Mid(Trim(zhii), i, 1) = "e" Then
                    zhi = zhi + "z"
                End If
                If Mid(Trim(zhii), i, 1) = "f" Then
                    zhi = zhi + "g"
                End If
                If Mid(Trim(zhii), i, 1) = "g" Then
                    zhi = zhi + "GH"
                End If
                If Mid(Trim(zhii), i, 1) = "h" Then
                    zhi = zhi + "GI"
                End If
                If Mid(Trim(zhii), i, 1) = "i" Then
                    zhi = zhi + "GJ"
                End If
                If Mid(Trim(zhii), i, 1) = "j" Then
                    zhi = zhi + "QB"
                End If
                If Mid(Trim(zhii), i, 1) = "k" Then
                    zhi = zhi + "QC"
                End If
                If Mid(Trim(zhii), i, 1) = "l" Then
                    zhi = zhi + "QD"
                End If
                If Mid(Trim(zhii), i, 1) = "m" Then
                    zhi = zhi + "QE"
                End If
                If Mid(Trim(zhii), i, 1) = "n" Then
                    zhi = zhi + "QF"
                End If
                If Mid(Trim(zhii), i, 1) = "o" Then
                    zhi = zhi + "QG"
                End If
                If Mid(Trim(zhii), i, 1) = "p" Then
                    zhi = zhi + "U"
                End If
                If Mid(Trim(zhii), i, 1) = "q" Then
                    zhi = zhi + "V"
                End If
                If Mid(Trim(zhii), i, 1) = "r" Then
                    zhi = zhi + "W"
                End If
                If Mid(Trim(zhii), i, 1) = "s" Then
                    zhi = zhi + "7D3"
                End If
                If Mid(Trim(zhii), i, 1) = "t" Then
                    zhi = zhi + "Y"
                End If
                If Mid(Trim(zhii), i, 1) = "u" Then
                    zhi = zhi + "Z"
                End If
                If Mid(Trim(zhii), i, 1) = "v" Then
                    zhi = zhi + "HG"
                End If
                If Mid(Trim(zhii), i, 1) = "w" Then
                    zhi = zhi + "h"
                End If
                If Mid(Trim(zhii), i, 1) = "x" Then
                    zhi = zhi + "HI"
                End If
                If Mid(Trim(zhii), i, 1) = "y" Then
                    zhi = zhi + "HJ"
                End If
                If Mid(Trim(zhii), i, 1) = "z" Then
                    zhi = zhi + "RB"
                End If
                If Mid(Trim(zhii), i, 1) = "0" Then
                    zhi = zhi + "AD"
                End If
                If Mid(Trim(zhii), i, 1) = "1" Then
                    zhi = zhi + "BD"
                End If
                If Mid(Trim(zhii), i, 1) = "2" Then
                    zhi = zhi + "CD"
                End If
                If Mid(Trim(zhii), i, 1) = "3" Then
                    zhi = zhi + "DD"
                End If
                If Mid(Trim(zhii), i, 1) = "4" Then
                    zhi = zhi + "4D3"
                End If
                If Mid(Trim(zhii), i, 1) = "5" Then
                    zhi = zhi + "5D3"
                End If
                If Mid(Trim(zhii), i, 1) = "6" Then
                    zhi = zhi + "6D3"
                End If
                If Mid(Trim(zhii), i, 1) = "7" Then
                    zhi = zhi + "7D3"
                End If
                If Mid(Trim(zhii), i, 1) = "8" Then
                    zhi = zhi + "8D3"
                End If
                If Mid(Trim(zhii), i, 1) = "9" Then
                    zhi = zhi + "9D3"
                End If
            End If
        Next
        ' The order of these replacements matters, because later rules match text produced by
        ' earlier ones. fanbianyi runs a reverse chain, and changing one side without the other
        ' breaks decoding.
        zhi = Replace(zhi, "Gg", "gG")
        zhi = Replace(zhi, "Gu", "gA")
        zhi = Replace(zhi, "Gv", "gB")
        zhi = Replace(zhi, "Gw", "gC")
        zhi = Replace(zhi, "Gx", "gD")
        zhi = Replace(zhi, "Gy", "gE")
        zhi = Replace(zhi, "Gz", "gF")
        zhi = Replace(zhi, "GG", "g")
        zhi = Replace(zhi, "GgG", "gg")
        zhi = Replace(zhi, "gGg", "ggG")
        zhi = Replace(zhi, "Hh", "hH")
        zhi = Replace(zhi, "HU", "hA")
        zhi = Replace(zhi, "HV", "hB")
        zhi = Replace(zhi, "HW", "hC")
        zhi = Replace(zhi, "HX", "hD")
        zhi = Replace(zhi, "HY", "hE")
        zhi = Replace(zhi, "HZ", "hF")
        zhi = Replace(zhi, "HhQ", "hHQ")
        zhi = Replace(zhi, "HhW", "hhC")
        zhi = Replace(zhi, "HhY", "hhE")
        zhi = Replace(zhi, "Hh", "hH")
        zhi = Replace(zhi, "HH", "h")
        zhi = Replace(zhi, "DD", "d")

        ' These rules merge the "D3"/"d3" suffixes of neighbouring digit tokens. They run after
        ' "DD" has become "d" on the line above.
        zhi = Replace(zhi, "d3D", "dD3")
        zhi = Replace(zhi, "D3d", "dD3")
        zhi = Replace(zhi, "d3d", "dd3")
        zhi = Replace(zhi, "D3D", "d3")
        zhi = Replace(zhi, "dD3d", "ddD3")
        zhi = Replace(zhi, "dd3d", "ddd3")
        zhi = Replace(zhi, "dd3D", "ddD3")
        zhi = Replace(zhi, "ddD3D", "ddd3")
        ' "34D"/"34d" are folded into "N". guofanyi and fanbianyi expand "N" back.
        zhi = Replace(zhi, "34D", "ND")
        zhi = Replace(zhi, "34d", "Nd")
        ' The prefix records whether the domain began with a digit. fanbianyi drops this first
        ' character before decoding.
        If IsNumeric(Mid(Trim(zhii), 1, 1)) Then zhi = "d" + zhi Else zhi = "D" + zhi
        Return zhi
    End Function
    ''' <summary>
    ''' Decodes a token string back into digits and hyphens; letters are left as tokens. Example
    ''' "dBM4D3C": the prefix is dropped, giving "BM4D3C", then "M4D3" becomes "-", then "B" becomes
    ''' "1" and "C" becomes "2", giving "1-2".
    ''' </summary>
    Public Function fanbianyi(ByVal zhi)
        ' Skips the "d"/"D" prefix that zshu adds.
        zhi = Mid(Trim(zhi), 2, Len(zhi))
        ' Both hyphen encodings used by zshu become "-" before any letter-to-digit step can break
        ' them apart.
        zhi = Replace(Replace(zhi, "ME", "-"), "M4D3", "-")
        zhi = Replace(zhi, "gG", "Gg")
        zhi = Replace(zhi, "gA", "Gu")
        zhi = Replace(zhi, "gB", "Gv")
        zhi = Replace(zhi, "gC", "Gw")
        zhi = Replace(zhi, "gD", "Gx")
        zhi = Replace(zhi, "gE", "Gy")
        zhi = Replace(zhi, "gF", "Gz")
        ' Any single "g" left after the pair rules becomes "GG", undoing the "GG" to "g" step in
        ' zshu.
        zhi = Replace(zhi, "g", "GG")
        zhi = Replace(zhi, "gg", "GgG")
        zhi = Replace(zhi, "ggG", "gGg")
        zhi = Replace(zhi, "hH", "Hh")
        zhi = Replace(zhi, "hA", "HU")
        zhi = Replace(zhi, "hB", "HV")
        zhi = Replace(zhi, "hC", "HW")
        zhi = Replace(zhi, "hD", "HX")
        zhi = Replace(zhi, "hE", "HY")
        zhi = Replace(zhi, "hF", "HZ")
        zhi = Replace(zhi, "hHQ", "HhQ")
        zhi = Replace(zhi, "hhC", "HhW")
        zhi = Replace(zhi, "hhE", "HhY")
        zhi = Replace(zhi, "hH", "Hh")
        zhi = Replace(zhi, "h", "HH")
        zhi = Replace(zhi, "dD3", "d3D")
        zhi = Replace(zhi, "dD3", "D3d")
        zhi = Replace(zhi, "dd3", "d3d")
        zhi = Replace(zhi, "d3", "D3D")
        zhi = Replace(zhi, "ddD3", "dD3d")
        zhi = Replace(zhi, "ddd3", "dd3d")
        zhi = Replace(zhi, "ddD3", "dd3D")
        zhi = Replace(zhi, "ddd3", "ddD3D")
        zhi = Replace(zhi, "ND", "34D")
        zhi = Replace(zhi, "Nd", "34d")
        ' Each remaining "d" is expanded to "DD" here, so the digit rules below only have to
        ' handle uppercase forms.
        zhi = Replace(zhi, "d", "DD")
        zhi = Replace(zhi, "9D3", "9")
        zhi = Replace(zhi, "8D3", "8")
        zhi = Replace(zhi, "7D3", "7")
        zhi = Replace(zhi, "6D3", "6")
        zhi = Replace(zhi, "5D3", "5")
        zhi = Replace(zhi, "4D3", "4")
        ' Two-letter digit tokens must be replaced before the single letters. Otherwise "DD" would
        ' become "33" instead of "3".
        zhi = Replace(zhi, "DD", "3")
        zhi = Replace(zhi, "CD", "2")
        zhi = Replace(zhi, "BD", "1")
        zhi = Replace(zhi, "AD", "0")
        ' Single letters A through J become the digits 0 through 9, matching shuzi.
        zhi = Replace(zhi, "A", "0")
        zhi = Replace(zhi, "B", "1")
        zhi = Replace(zhi, "C", "2")
        zhi = Replace(zhi, "D", "3")
        zhi = Replace(zhi, "E", "4")
        zhi = Replace(zhi, "F", "5")
        zhi = Replace(zhi, "G", "6")
        zhi = Replace(zhi, "H", "7")
        zhi = Replace(zhi, "I", "8")
        zhi = Replace(zhi, "J", "9")
        zhi = Replace(zhi, "M433", "-")
        Return zhi
    End Function
    ''' <summary>
    ''' Turns a whole lookup reply into display text. When the first 10 characters contain "3RDRD",
    ''' it returns "未备案" followed by the raw reply; otherwise it decodes the reply with zhongwen.
    ''' </summary>
    Public Function fangyihangzi(zhi)
        Dim ls
        ' InStr returns a position, and any nonzero position counts as true here.
        If InStr(Left(zhi, 10), "3RDRD") Then
            ls = "未备案" & zhi
        Else
            ls = zhongwen(zhi)
        End If
        ' This fixes one leftover token in the text after decoding.
        ls = Replace(ls, "dnd3", "4")
        Return ls
    End Function
    ''' <summary>
    ''' Decodes the number part of a filing. The body is decoded with digit-token rules, and the
    ''' last character, from "K" to "T", is read as the final digit 0 to 9. Example "BDCDK": the
    ''' body "BDCD" becomes "BD2" and then "12", and "K" adds "0", giving "120".
    ''' </summary>
    Public Function guofanyi(ByVal zhii)
        ' "d" and "N" are expanded first so that the digit tokens below appear in their long
        ' forms.
        zhii = Replace(zhii, "d", "DD")
        zhii = Replace(zhii, "DND3", "D34D3")
        zhii = Replace(zhii, "dD3", "D3DD")
        Dim zhi
        ' This Left drops the last character, which is decoded separately below. The later Left
        ' calls use the same length on a string that is already shorter, so they keep all of it.
        zhi = Replace(Left(zhii, Len(zhii) - 1), "9D3", "9")
        ' "DD" is replaced last, so "CD", "BD" and "AD" are matched before their "D" can be taken
        ' by a "DD" pair.
        zhi = Replace(Left(zhi, Len(zhii) - 1), "8D3", "8")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "7D3", "7")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "6D3", "6")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "5D3", "5")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "4D3", "4")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "CD", "2")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "BD", "1")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "AD", "0")
        zhi = Replace(Left(zhi, Len(zhii) - 1), "DD", "3")
        ' If the last character is not one of "K" to "T", no final digit is added.
        If Right(zhii, 1) = "K" Then zhi = zhi & "0"
        If Right(zhii, 1) = "L" Then zhi = zhi & "1"
        If Right(zhii, 1) = "M" Then zhi = zhi & "2"
        If Right(zhii, 1) = "N" Then zhi = zhi & "3"
        If Right(zhii, 1) = "O" Then zhi = zhi & "4"
        If Right(zhii, 1) = "P" Then zhi = zhi & "5"
        If Right(zhii, 1) = "Q" Then zhi = zhi & "6"
        If Right(zhii, 1) = "R" Then zhi = zhi & "7"
        If Right(zhii, 1) = "S" Then zhi = zhi & "8"
        If Right(zhii, 1) = "T" Then zhi = zhi & "9"
        ' Leftover "DN" becomes "4", and any remaining "D3" suffixes are removed.
        zhi = Replace(zhi, "DN", "4")
        zhi = Replace(zhi, "D3", "")
        Return zhi
    End Function
    ''' <summary>
    ''' Builds a filing label from a reply: an optional category in brackets, a region prefix, the
    ''' decoded number and a "-n" suffix. Errors are returned as the text "域名错误".
    ''' </summary>
    Private Function zhongwen(ByVal zhi)
        Dim ls, zhj, shengji As String
        Dim zh
        zh = zhi
        ' Each check searches the original reply and replaces zh with a region prefix. When
        ' several tokens are present, the last match in this list wins. If none matches, zh still
        ' holds the raw reply.
        If InStr(zh, "E4MPBJ") Then zh = "京icp备"
        If InStr(zh, "e4MEF") Then zh = "苏icp备"
        If InStr(zh, "E4MOw") Then zh = "津icp备"
        If InStr(zh, "eO4PF") Then zh = "皖icp备"
        If InStr(zh, "E4mB") Then zh = "沪icp备"
        If InStr(zh, "E4DNg") Then zh = "闽icp备"
        If InStr(zh, "EOD4f") Then zh = "渝icp备"
        If InStr(zh, "E4C8OD3") Then zh = "赣icp备"
        If InStr(zh, "E4DMCD") Then zh = "鲁icp备"
        If InStr(zh, "E4EOBF") Then zh = "豫icp备"
        If InStr(zh, "E4DNDJ") Then zh = "蒙icp备"
        If InStr(zh, "E4CQz") Then zh = "鄂icp备"
        If InStr(zh, "E4EKDC") Then zh = "新icp备"
        If InStr(zh, "e4QF") Then zh = "湘icp备"
        If InStr(zh, "E4EODB") Then zh = "粤icp备"
        If InStr(zh, "E4CTu") Then zh = "桂icp备"
        If InStr(zh, "e4Lv") Then zh = "蜀icp备"
        If InStr(zh, "E42E4ME") Then zh = "冀icp备"
        If InStr(zh, "E4DRLE") Then zh = "黔icp备"
        If InStr(zh, "E4MOQB") Then zh = "晋icp备"
        If InStr(zh, "E4CPFB") Then zh = "滇icp备"
        If InStr(zh, "E4DLDJ") Then zh = "辽icp备"
        If InStr(zh, "E4DTDC") Then zh = "陕icp备"
        If InStr(zh, "E42E4LB") Then zh = "吉icp备"
        If InStr(zh, "E4MLOB") Then zh = "黑icp备"
        If InStr(zh, "E4DRFA") Then zh = "青icp备"
        If InStr(zh, "e4MEF") Then zh = "苏icp备"
        If InStr(zh, "4DRPE") Then zh = "琼icp备"
        If InStr(zh, "E4EP5D3") Then zh = "浙icp备"
        If InStr(zh, "E4C8E4B") Then zh = "甘icp备"
        If InStr(zh, "E4CMEI") Then zh = "藏icp备"
        If InStr(zh, "E4COBI") Then zh = "川icp备"
        If InStr(zh, "E4DOQF") Then zh = "宁icp备"
        If InStr(zh, "E4CPFB") Then zh = "滇icp备"
        If InStr(zh, "E4CMF2") Then zh = "陇icp备"
        ' A lowercase "mLDF" is changed so that it contains the "MLDF" separator used for
        ' splitting below, and "M4d3" is normalized before the hyphen check.
        zhi = Replace(zhi, "mLDF", "MMLDF")
        zhi = Replace(zhi, "M4d3", "M4D3")
        ' A reply that contains "xx", is shorter than 20 characters, or has no hyphen token is
        ' rejected before any split is tried.
        If InStr(zhi, "xx") Or Len(zhi) < 20 Or InStr(zhi, "M4D3") = 0 Then
            zh = "域名错误"
            Return zh
        End If

        ' zhj is the marker that comes just before the number. "HKEQB" takes priority over
        ' "HKCLC8D3", and when it is present the label uses "证" instead of "备".
        zhj = "HKEQB"
        If InStr(zhi, "HKCLC8D3") <> 0 Then zhj = "HKCLC8D3"
        If InStr(zhi, "HKEQB") <> 0 Then
            zhj = "HKEQB"
            zh = Replace(zh, "备", "证")
        End If
        If InStr(zhi, zhj) <> 0 Then
            ' zhim(1) is the text after the marker. Before "MLDF" it holds the number, and after
            ' it the suffix digit, which is read from the fifth character.
            If InStr(zhi, "MLDF") Then
                Dim zhim()
                Dim zhir()
                zhim = Split(zhi, zhj)
                zhir = Split(zhim(1), "MLDF")
                ' The suffix defaults to "1". "C" gives 2, "7" gives 3, "E" to "J" give 4 to 9,
                ' and any other character keeps 1.
                shengji = "1"
                If Mid(zhir(1), 5, 1) = "C" Then shengji = "2"
                If Mid(zhir(1), 5, 1) = "7" Then shengji = "3"
                If Mid(zhir(1), 5, 1) = "E" Then shengji = "4"
                If Mid(zhir(1), 5, 1) = "F" Then shengji = "5"
                If Mid(zhir(1), 5, 1) = "G" Then shengji = "6"
                If Mid(zhir(1), 5, 1) = "H" Then shengji = "7"
                If Mid(zhir(1), 5, 1) = "I" Then shengji = "8"
                If Mid(zhir(1), 5, 1) = "J" Then shengji = "9"

                ' The category comes from substring tests. The last test that matches wins, and
                ' "(未知)" is kept if none match.
                ls = "(未知)"
                If InStr(zhi, "E4CSGQD8E4C") Then ls = "(个人)"
                If InStr(zhi, "E4DQ6D4EMCF") Then ls = "(企业)"
                If InStr(zhi, "e4LDMEMC") Then ls = "(单位)"
                If InStr(zhi, "PQPCSL") Then ls = "(政府)"
                If InStr(zhi, "F1EO4D5e4f") Then ls = "(社会)"
                ' An example result is "(个人)" + prefix + "120号-2". Fixed token leftovers are then
                ' removed from the joined text.
                zh = ls & zh & guofanyi(zhir(0)) & "号-" & shengji
                zh = Replace(Replace(zh, "GJ6D3", ""), "gJ6D3", "")
            End If
        Else
            ' Without the number marker, the "wDCM4D3" form is used instead. The suffix is read
            ' from the first character after "M4D3", and the number is cut to 10 characters.
            If InStr(zhi, "wDCM4D3") Then
                If InStr(zhi, "M4D3") Then
                    Dim zhim()
                    Dim zhir()
                    zhim = Split(zhi, "wDCM4D3")
                    zhir = Split(zhim(1), "M4D3")
                    shengji = "1"
                    If Mid(zhir(1), 1, 1) = "C" Then shengji = "2"
                    If Mid(zhir(1), 1, 1) = "7" Then shengji = "3"
                    If Mid(zhir(1), 1, 1) = "E" Then shengji = "4"
                    If Mid(zhir(1), 1, 1) = "F" Then shengji = "5"
                    If Mid(zhir(1), 1, 1) = "G" Then shengji = "6"
                    If Mid(zhir(1), 1, 1) = "H" Then shengji = "7"
                    If Mid(zhir(1), 1, 1) = "I" Then shengji = "8"
                    If Mid(zhir(1), 1, 1) = "J" Then shengji = "9"
                    ' In this form the label uses "b2-" in place of "icp备", and the category is
                    ' always "(企业)".
                    zh = Replace(zh, "icp备", "b2-")
                    zh = "(企业)" & zh & Left(guofanyi(Replace(zhir(0), "MLDF", "")), 10) & "-" & shengji
                End If
            End If
        End If
        Return zh
    End Function
    ''' <summary>
    ''' Unescapes placeholders: "&lt;|b&gt;" becomes "&lt;%", "&lt;|h&gt;" becomes a line break, and
    ''' "&lt;|g&gt;", "&lt;|d&gt;", "&lt;|j&gt;", "&lt;|l&gt;" and "&lt;|y&gt;" become a space, a
    ''' double quote, "#", "&amp;" and an apostrophe.
    ''' </summary>
    Public Function jiekouguolv(ByVal zhi As String)
        zhi = zhi.Replace("<|b>", Chr(60) + Chr(37))
        zhi = zhi.Replace("<|h>", vbCrLf)
        zhi = zhi.Replace("<|g>", Chr(32))
        zhi = zhi.Replace("<|d>", ControlChars.Quote)
        zhi = zhi.Replace("<|j>", Chr(35))
        zhi = zhi.Replace("<|l>", Chr(38))
        zhi = zhi.Replace("<|y>", Chr(39))
        Dim zh As String
        zh = ""
        If InStr(zhi, "http://") Then
            If InStr(zhi, "加密") <> 0 Then
                zhi = Split(zhi, "http://")(1)
                zh = "加密http://" + zhi
            Else
                zh = zhi
            End If
        End If
        Return zh
    End Function
    ''' <summary>
    ''' Looks up the filing for one domain and returns "label,number", or "(无结果)..,.." when the
    ''' reply has no markers.
    ''' </summary>
    Function bacx(ByVal url As String)
        jkcxshu = jkcxshu + 1


        Dim miwen As String
        Dim ls As String
        If jkcxshu < 7 And InStr(beianjkb, "http://") = 0 Then
            If InStr(beianjka, "http://") <> 0 Then
                If InStr(beianjka, "加密") <> 0 Then
                    beianjkc = "http://" + Split(beianjka, "http://")(1)
                Else
                    beianjkc = beianjka
                    GoTo Lblnextp
                End If
            End If
        Else
            If InStr(beianjkb, "http://") <> 0 Then
                If InStr(beianjkb, "加密") <> 0 Then
                    beianjkc = "http://" + Split(beianjkb, "http://")(1)
                Else
                    beianjkc = beianjkb
                    GoTo Lblnextp
                End If
            End If

        End If

        ' On the encrypted path, the unencoded domain is placed in the template.
        miwen = lobdotcna(Replace(beianjkc, "*yuming*", url))

        '加密
        Dim shu As Object = 2
        ' For any i inside the string, Mid returns one character, so the first pass always
        ' multiplies by 3 and exits. shu is 6 for a non-empty url and stays 2 for an empty one.
        For i As Integer = 1 To Len(url)
            If Len(Mid(url, i, 1)) = 0 Then shu = shu * 0 : Exit For
            If Len(Mid(url, i, 1)) = 1 Then shu = shu * 3 : Exit For
            If Len(Mid(url, i, 1)) = 2 Then shu = shu * 5 : Exit For
            If Len(Mid(url, i, 1)) = 3 Then shu = shu * 2 : Exit For
            If Len(Mid(url, i, 1)) = 4 Then shu = shu * 7 : Exit For
            If Len(Mid(url, i, 1)) = 5 Then shu = shu * 6 : Exit For
            If Len(Mid(url, i, 1)) = 6 Then shu = shu * 9 : Exit For
            If Len(Mid(url, i, 1)) = 7 Then shu = shu * 4 : Exit For
            If Len(Mid(url, i, 1)) = 8 Then shu = shu * 1 : Exit For
            If Len(Mid(url, i, 1)) = 9 Then shu = shu * 8 : Exit For
        Next
        ' The second argument is shu times the length of the zshu encoding. For "ab", that is 6 ×
        ' 3 = 18.
        Dim cag As New Encryption
        ls = cag.cagjm(miwen, shu * Len(zshu(url)))


        GoTo LBLNEXT
' On the plain path, the domain is trimmed, lowercased and zshu-encoded before it goes into the
' template.
Lblnextp:
        url = zshu(Trim(LCase(url)))
        ls = lobdotcna(Replace(beianjkc, "*yuming*", url))
LBLNEXT:

        Dim zt As Integer
        Dim jg, zhu As String
        zt = 0
        zhu = "(无结果)..,.."
        ' The reply counts as a result only if it contains at least one of these four markers.
        If InStr(ls, "E4CR") = 0 And InStr(ls, "TEIR") = 0 And InStr(ls, "MCFR") = 0 And InStr(ls, "7e4") = 0 Then
            zt = 1
        Else
            Dim jgx() As String
            Dim zh As String
            Dim xh() As String
            zh = "E4CR"
            ' Later checks override earlier ones, so "5e4fR" has the highest priority as the start
            ' marker.
            If InStr(ls, "TEIR") Then zh = "TEIR"
            If InStr(ls, "MCFR") Then zh = "MCFR"
            If InStr(ls, "PMCR") Then zh = "PMCR"
            If InStr(ls, "5e4fR") Then zh = "5e4fR"
            jgx = Split(ls, zh)
            ' Only the end marker "7e4" and no start marker: there is no filing number to read.
            If UBound(jgx) = 0 Then Return "(无结果)..,.."
            ' The filing number is the text between the start marker and the next "7e4".
            xh = Split(jgx(1), "7e4")
            zhu = fanbianyi(xh(0))
            ' A decoded number longer than 15 characters, or one without a hyphen, is shown as
            ' "未知".
            If Len(zhu) > 15 Or InStr(zhu, "-") = 0 Then zhu = "未知"
            jg = fangyihangzi(ls)
            If Len(jg) > 23 Or InStr(jg, "-") = 0 Then jg = "未知"
        End If
        ' The label part is built again from the full reply with fangyihangzi.
        If zt = 0 Then
            Return fangyihangzi(ls) & "," & zhu
        Else
            Return ("(无结果)..,..")
        End If


    End Function
End Module
