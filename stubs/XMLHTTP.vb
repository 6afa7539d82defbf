' Stand-in for the COM object MSXML2.XMLHTTP, which this machine does not have. It is compiled
' into the program, so that CreateObject("MSXML2.XMLHTTP") in Form1 finds it by its ProgId. Only
' the members Form1 calls; the GET is done for real through System.Net.
<System.Runtime.InteropServices.ProgId("MSXML2.XMLHTTP")> _
Public Class XMLHTTP
    Private metodo As String
    Private direccion As String
    Private respuesta As String

    ' async is taken as False, the only form Form1 uses: Send waits for the whole reply.
    Public Sub Open(ByVal method As String, ByVal url As String, ByVal async As Boolean)
        metodo = method
        direccion = url
    End Sub

    Public Sub Send()
        Dim peticion As System.Net.WebRequest = System.Net.WebRequest.Create(direccion)
        peticion.Method = metodo
        Dim contestacion As System.Net.WebResponse
        Try
            contestacion = peticion.GetResponse()
        Catch ex As System.Net.WebException When ex.Response IsNot Nothing
            ' An HTTP error status still has a body, which ResponseText returns as MSXML does.
            contestacion = ex.Response
        End Try
        Using leer As New IO.StreamReader(contestacion.GetResponseStream())
            respuesta = leer.ReadToEnd()
        End Using
        contestacion.Close()
    End Sub

    Public ReadOnly Property ResponseText() As String
        Get
            Return respuesta
        End Get
    End Property
End Class
