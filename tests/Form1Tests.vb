''' <summary>
''' Drives Form1 through its controls and checks the exact address passed to the opener for each
''' radio choice, including percent-escaping of the user fields; Open passes a temp file path
''' through an environment variable, which the opener writes to.
''' </summary>
Public Class Form1Tests

    ' Fills Form1 as a user would, presses 家計簿を見る and returns the address that
    ' stubs/xdg-open (on PATH) was handed.
    Private Function Open(ByVal mailAd As String, ByVal userid As String, ByVal radio As String) As String
        ' GetTempFileName creates an empty file, so a nonzero length later means the opener has
        ' written.
        Dim opened As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("KAKEMIRU_OPENED", opened)
        Try
            Using form As New Form1()
                form.Show()
                form.Controls.Find("txtMailAd", True)(0).Text = mailAd
                form.Controls.Find("txtUserid", True)(0).Text = userid
                CType(form.Controls.Find(radio, True)(0), RadioButton).Checked = True
                CType(form.Controls.Find("btnWeb", True)(0), Button).PerformClick()
            End Using
            ' The opener may write after the click returns, so this polls for up to ten seconds in
            ' 50 ms steps.
            Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
            While New FileInfo(opened).Length = 0 AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(50)
            End While
            Return File.ReadAllText(opened).Trim()
        Finally
            ' Runs even when a lookup or read throws, so no temp file is left behind.
            File.Delete(opened)
        End Try
    End Function

    <Fact>
    Public Sub OpensTheBudgetPageOfTheUser()
        Assert.Equal("http://kakeibo.example/kakeiboze/kakemiru.php?userid=taro&mailAd=taro%40mail.example&switch=1&cate=K", Open("taro@mail.example", "taro", "rdoSwitch1"))
    End Sub

    <Fact>
    Public Sub DetailSendsSwitch2AndEscapesTheFields()
        ' Space becomes %20, & becomes %26, = becomes %3D and @ becomes %40.
        Assert.Equal("http://kakeibo.example/kakeiboze/kakemiru.php?userid=taro%20%26x%3D1&mailAd=taro%40mail.example&switch=2&cate=K", Open("taro@mail.example", "taro &x=1", "rdoSwitch2"))
    End Sub

    <Fact>
    Public Sub AllSendsSwitch0()
        Assert.EndsWith("&switch=0&cate=K", Open("taro@mail.example", "taro", "rdoSwitch3"))
    End Sub

End Class
