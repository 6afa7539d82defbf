' Starts the program's main window as My.Application does, and acts on it as a user would.
Friend Module Programa

    ' A fresh copy of config.dat in a folder of its own, made the working folder, then the main form
    ' that My.Application creates, shown so that Form1_Load runs.
    Function Abrir() As Form1
        For Each abierto As Form In New ArrayList(Application.OpenForms)
            abierto.Dispose()
        Next
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "prueba_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "config.dat"), Path.Combine(carpeta, "config.dat"))
        ChDir(carpeta)

        Dim aplicacion As Object = WindowsApplication1.My.MyProject.Application
        Dim tipo As Type = GetType(ApplicationServices.WindowsFormsApplicationBase)
        tipo.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(aplicacion, Nothing)
        Dim principal As Form1 = tipo.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(aplicacion)
        principal.Show()
        Return principal
    End Function

    ' Types each character at the end of the lower box, where the caret stands while typing.
    Sub Teclear(ByVal f As Form1, ByVal texto As String)
        For Each letra As Char In texto
            f.txtescribe.Select(f.txtescribe.TextLength, 0)
            f.txtescribe.SelectedText = letra
        Next
    End Sub

    Sub Retroceso(ByVal f As Form1)
        f.txtescribe.Select(f.txtescribe.TextLength - 1, 1)
        f.txtescribe.SelectedText = ""
    End Sub

    ' Lets the clock run: Timer1 ticks 9 times a second.
    Sub Segundos(ByVal f As Form1, ByVal cuantos As Integer)
        Dim tic As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For i As Integer = 1 To 9 * cuantos
            tic.Invoke(f.Timer1, New Object() {EventArgs.Empty})
        Next
    End Sub

    ' Colour of the upper box's character at a 0-based index.
    Function ColorDe(ByVal f As Form1, ByVal indice As Integer) As Color
        f.txtlee.Select(indice, 1)
        Return f.txtlee.SelectionColor
    End Function

    ' Runs accion and answers the first modal box it opens: elegir acts on it as the user would,
    ' then respuesta closes it. Returns the box's caption, Nothing if none opened.
    Function Responder(ByVal accion As Action, ByVal respuesta As DialogResult, Optional ByVal elegir As Action = Nothing) As String
        Dim titulo As String = Nothing
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each abierto As Form In New ArrayList(Application.OpenForms)
                                       If abierto.Modal Then
                                           reloj.Stop()
                                           titulo = abierto.Text
                                           If elegir IsNot Nothing Then elegir()
                                           abierto.DialogResult = respuesta
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        accion()
        reloj.Dispose()
        Return titulo
    End Function
End Module
