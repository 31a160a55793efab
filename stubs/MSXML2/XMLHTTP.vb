' Stand-in for the Windows-only COM object MSXML2.XMLHTTP: only what Form1 calls, done with System.Net.
<System.Runtime.InteropServices.ProgId("MSXML2.XMLHTTP")> _
Public Class XMLHTTP

    Private request As System.Net.WebRequest
    Private reply As String

    ''' <summary>
    ''' The async flag is ignored and send always blocks, whereas MSXML2.XMLHTTP returns from send
    ''' at once when it is True.
    ''' </summary>
    Public Sub Open(ByVal method As String, ByVal url As String, ByVal async As Boolean)
        request = System.Net.WebRequest.Create(url)
        request.Method = UCase(method)
    End Sub

    Public Sub send()
        Using response = request.GetResponse(), reader As New System.IO.StreamReader(response.GetResponseStream())
            reply = reader.ReadToEnd()
        End Using
    End Sub

    Public ReadOnly Property responseText() As String
        Get
            Return reply
        End Get
    End Property
End Class
