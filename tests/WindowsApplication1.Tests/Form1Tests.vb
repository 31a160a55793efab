Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    Shared Sub New()
        ' The gateway stand-in on a port of its own; requests reach it as in the README's start.
        Dim listener = Gateway.Listen(18009)
        Dim server As New System.Threading.Thread(Sub() Gateway.Serve(listener))
        ' Serve never returns, so a background thread lets the test process exit with the listener
        ' still running.
        server.IsBackground = True
        server.Start()
        ' The gateway picks its answer from the URL path alone, so any request routed through this
        ' proxy is served whatever host it names.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:18009")
    End Sub

    Private Shared Function Shown() As WindowsApplication1.Form1
        Dim form As New WindowsApplication1.Form1
        form.Show()
        Return form
    End Function

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Nested containers are searched too, and a name with no match makes indexing the empty
        ' result throw.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Send(ByVal form As Form, ByVal numbers As String, ByVal content As String) As String
        Find(form, "mob").Text = numbers
        Find(form, "msg").Text = content
        CType(Find(form, "Button1"), Button).PerformClick()
        Return Find(form, "backinfo").Text
    End Function

    Private Shared Function Balance(ByVal form As Form) As Integer
        CType(Find(form, "Button2"), Button).PerformClick()
        Dim reply = Find(form, "txtUserInfo").Text
        Assert.Contains("""code"":0", reply)
        Return CInt(System.Text.RegularExpressions.Regex.Match(reply, """balance"":(\d+)").Groups(1).Value)
    End Function

    <Fact>
    Public Sub StartShowsHelpTextAndDefaultAccount()
        Using form = Shown()
            Assert.Contains("remoney.asp", Find(form, "RichTextBox1").Text)
            Assert.Equal("test", Find(form, "uid").Text)
            Assert.Equal("123456", Find(form, "pwd").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetSendDeliversToEachNumber()
        Using form = Shown()
            Find(form, "uid").Text = "  test  "
            ' The gateway compares the id exactly, so code 0 here requires the form to trim uid.
            ' 71 characters bill (71+69)\70 = 2 per number.
            Dim reply = Send(form, "13800000001,13800000002", New String("a"c, 71))
            Assert.Contains("""code"":0", reply)
            Assert.Contains("""sent"":[""13800000001"",""13800000002""]", reply)
        End Using
    End Sub

    <Fact>
    Public Sub BalanceDropsByWhatASendCost()
        Using form = Shown()
            ' The gateway keeps one balance for all tests, so the drop is measured from the
            ' current value rather than from 100.
            Dim before = Balance(form)
            ' The blank entry is dropped, leaving 2 numbers, and 141 characters bill (141+69)\70 =
            ' 3 each, hence 6. This holds only if the form escapes the &, so the content is not
            ' cut short.
            Send(form, "13800000003, ,13800000004", "Q&A " & New String("b"c, 137))
            Assert.Equal(before - 6, Balance(form))
        End Using
    End Sub
End Class
