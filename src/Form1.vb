''' <summary>
''' Sends the typed credentials to a remote HTTP service with blocking GET requests: one button
''' submits a message to a recipient, the other fetches account information, and each shows the raw
''' reply text.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every field except the message body is trimmed, and all are escaped so spaces or
        ' ampersands cannot split the query; the time parameter is sent empty.
        Dim sURL = "http://service.norvanex.org:8009/sys_port/gateway/?id=" & Uri.EscapeDataString(Trim(uid.Text)) & "&pwd=" & Uri.EscapeDataString(Trim(pwd.Text)) & "&to=" & Uri.EscapeDataString(Trim(mob.Text)) & "&content=" & Uri.EscapeDataString(msg.Text) & "&time="
        Dim oHttp

        oHttp = CreateObject("MSXML2.XMLHTTP")

        ' False makes the request synchronous, so send blocks the UI thread until responseText is
        ' filled.
        oHttp.Open("get", sURL, False)
        oHttp.send()

        backinfo.Text = oHttp.responseText
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sURL = "http://service.norvanex.org/webservice/public/remoney.asp?uid=" & Uri.EscapeDataString(Trim(uid.Text)) & "&pwd=" & Uri.EscapeDataString(Trim(pwd.Text))

        Dim oHttp

        oHttp = CreateObject("MSXML2.XMLHTTP")

        oHttp.Open("get", sURL, False)
        oHttp.send()

        txtUserInfo.Text = oHttp.responseText
    End Sub
End Class
