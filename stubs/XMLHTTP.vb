Public Class XMLHTTP
End Class
