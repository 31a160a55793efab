' Stand-in for the SMS gateway: one account kept in memory, each answer worked out from the request.
' Start: mono Gateway.exe [port] (8009 when none); deliveries are printed to the console.
Public Module Gateway

    Private Const Account As String = "test"
    Private Const Password As String = "123456"
    Private balance As Integer = 100

    Sub Main(ByVal args() As String)
        Serve(Listen(If(args.Length > 0, CInt(args(0)), 8009)))
    End Sub

    Public Function Listen(ByVal port As Integer) As System.Net.HttpListener
        Dim listener As New System.Net.HttpListener
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Return listener
    End Function

    Public Sub Serve(ByVal listener As System.Net.HttpListener)
        Do
            Dim context = listener.GetContext()
            Dim reply = Answer(context.Request.Url.AbsolutePath, context.Request.QueryString)
            Dim bytes = System.Text.Encoding.UTF8.GetBytes(New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(reply))
            context.Response.ContentType = "application/json; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Function Answer(ByVal path As String, ByVal query As System.Collections.Specialized.NameValueCollection) As Object
        Select Case path
            Case "/sys_port/gateway/"
                If Not Known(query("id"), query("pwd")) Then Return Refusal(1, "wrong account or password")
                Dim numbers = (From number In Split(query("to"), ",") Where Trim(number) <> "" Select Trim(number)).ToArray()
                Dim content = query("content")
                If numbers.Length = 0 Then Return Refusal(2, "no numbers")
                If content = "" Then Return Refusal(3, "empty content")
                Dim cost = numbers.Length * ((content.Length + 69) \ 70)
                If cost > balance Then Return Refusal(4, "balance too low")
                balance -= cost
                For Each number In numbers
                    Console.WriteLine("delivered to " & number & ": " & content)
                Next
                Return New With {.code = 0, .sent = numbers, .balance = balance}
            Case "/webservice/public/remoney.asp"
                If Not Known(query("uid"), query("pwd")) Then Return Refusal(1, "wrong account or password")
                Return New With {.code = 0, .uid = Account, .balance = balance}
        End Select
        Return Refusal(9, "no such service")
    End Function

    Private Function Known(ByVal id As String, ByVal pwd As String) As Boolean
        Return id = Account AndAlso pwd = Password
    End Function

    Private Function Refusal(ByVal code As Integer, ByVal message As String) As Object
        Return New With {.code = code, .message = message}
    End Function
End Module
