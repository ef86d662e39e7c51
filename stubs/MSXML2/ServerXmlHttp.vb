' Stand-in for the MSXML2.ServerXMLHTTP COM object, which is not to be had here. CreateObject
' finds this class by its ProgId. It holds only the members PELVIRIALogin.ValidateMyIP calls and
' makes a real HTTP request.
<Runtime.InteropServices.ProgId("MSXML2.ServerXmlHttp")>
Public Class ServerXmlHttp
    Private requestMethod As String
    Private requestUrl As String
    Private responseBody As String

    Public Sub Open(ByVal method As String, ByVal url As String, ByVal async As Boolean)
        requestMethod = method
        requestUrl = url
    End Sub

    Public Sub Send()
        Dim request As WebRequest = WebRequest.Create(requestUrl)
        request.Method = requestMethod
        Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
            responseBody = reader.ReadToEnd()
        End Using
    End Sub

    Public ReadOnly Property responseText() As String
        Get
            Return responseBody
        End Get
    End Property
End Class
