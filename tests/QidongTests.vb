' The program starts: Form1 is created and loaded as Sub Main does, and the menu selects pages.
Public Class QidongTests
    <Fact>
    Sub StartFillsTheDateListAndTheMenuSelectsEachPage()
        sta(Sub()
                Dim f = chuangkou()
                Assert.Equal(f.jtsc1.Items.Count, f.ListBox1.Items.Count)
                Assert.Contains(Format(Now, "yyyy-MM-dd"), f.jtsc1.Items(0).ToString())
                Assert.Equal(f.ListBox1.Items(0).ToString(), f.Label9.Text)
                Dim caidan = {f.ydwz1, f.ydwz2, f.ydwz3, f.ydwz4, f.ydwz5, f.ydwz6}
                For i As Integer = 5 To 0 Step -1
                    jifa(caidan(i), "Click")
                    Assert.Equal(i, f.zhuTab.SelectedIndex)
                Next
            End Sub)
    End Sub
End Class
