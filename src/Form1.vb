' Builds a query URL from the user ID and mail text boxes plus a three-way radio choice, then
' opens it in a browser, using xdg-open on Unix.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub btnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeb.Click
        '失敗戦隊ヘコバンンジャー

        Dim strSwitch As String

        ' Neither radio button checked sends switch as 0.
        If rdoSwitch1.Checked = True Then
            strSwitch = "1"
        ElseIf rdoSwitch2.Checked = True Then
            strSwitch = "2"
        Else
            strSwitch = "0"
        End If

        Dim strURL As String
        ' User text is percent-escaped so spaces or & cannot break the query; the switch is
        ' appended raw because it is one of three fixed digits.
        strURL = "http://kakeibo.example/kakeiboze/kakemiru.php?userid=" + Uri.EscapeDataString(txtUserid.Text) + "&mailAd=" + Uri.EscapeDataString(txtMailAd.Text) + "&switch=" + strSwitch + "&cate=K"
        ' On Unix, xdg-open receives the URL and opens it with the desktop's default handler.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", strURL)
        Else
            System.Diagnostics.Process.Start(strURL)
        End If


    End Sub
End Class
