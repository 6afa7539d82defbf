''' <summary>
''' A typing-practice window: a target text taken from the lines of config.dat is shown in txtlee,
''' and the user types it into txtescribe. Each typed change compares the character before the caret
''' with the same position in the target and colours that target character with the hit or error
''' colour, updating completion, error percentage and the progress bar. Timer1 starts on the first
''' typed change and drives an hours/minutes/seconds clock plus segundero, the running count of
''' seconds that cpm and wpm divide by. Menu handlers load texts by fixed index into config_array,
''' which leerconfig must fill first; index 0 holds the version string used in the title and the
''' update check.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Clock shown by mostrarTiempo; segundo wraps at 60 and minuto at 60, but segundero keeps
    ''' counting total seconds for the rate figures.
    ''' </summary>
    Dim hora As Integer = 0
    Dim minuto As Integer = 0
    Dim segundo As Integer = 0
    Dim segundero As Integer = 0
    ''' <summary>
    ''' Counts timer ticks within the current second; it wraps back to 0 at 9.
    ''' </summary>
    Dim milisegundo As Integer = 0
    ''' <summary>
    ''' Number of mismatched keystrokes since the last reset; only btreset sets it back to 0.
    ''' </summary>
    Dim contador As Integer = 0
    Dim config As String = ""
    ''' <summary>
    ''' One entry per line of config.dat, in file order; each leerconfig call appends the whole file
    ''' again.
    ''' </summary>
    Public config_array As New ArrayList
    Dim errores As Integer = 0
    ''' <summary>
    ''' Held as Integer, so the error percentage shown is always a whole number.
    ''' </summary>
    Dim numerror As Integer = 0
    Dim report As DialogResult


    ''' <summary>
    ''' Any change to the target text, including a menu pick, refreshes the word and character
    ''' counts.
    ''' </summary>
    Private Sub txtlee_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlee.TextChanged
        contar()
    End Sub

    ''' <summary>
    ''' Runs on every change to the typed text, including the clearing done by btreset.
    ''' </summary>
    Private Sub txtescribe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtescribe.TextChanged
        btreset.Enabled = True
        ' An empty text leaves nothing to type or count: MaxLength 0 would lift the limit and the
        ' figures would divide by zero.
        If Len(txtlee.Text) = 0 Then Exit Sub
        ' Capping MaxLength at the target length stops typing past the end of the target.
        txtescribe.MaxLength = Len(txtlee.Text)
        Timer1.Enabled = True

        ' Worked example: 45 characters typed of a 150-character target gives 30, shown with one
        ' decimal.
        Dim num As String = CStr((Len(txtescribe.Text) * 100) / Len(txtlee.Text))
        num = FormatNumber(num, 1)
        lblcompletado.Text = "Completado: " & num & " %"

        tsbarra.Step = 1
        ' Maximum is set before Value because a Value above Maximum throws
        ' ArgumentOutOfRangeException, and a text picked while typing may be shorter than what is
        ' typed. Once the bar is full it is left as is.
        If tsbarra.Value = Len(txtlee.Text) Then
            tsbarra.Value = tsbarra.Value
        Else
            tsbarra.Maximum = Len(txtlee.Text)
            tsbarra.Value = Math.Min(Len(txtescribe.Text), tsbarra.Maximum)
        End If

        ' Equal lengths mean the text is finished, so the clock stops and the final rates are
        ' shown.
        If Len(txtescribe.Text) = Len(txtlee.Text) Then
            Timer1.Enabled = False
            lblcpm.Text = "CPM: " & cpm()
            lblwpm.Text = "WPM: " & wpm()
        End If


        ' Any exception in this block is caught and ignored, so the handler simply returns.
        Try
            ' After typing at the end, SelectionStart equals the typed length, so as a 1-based Mid
            ' index it picks the character just typed; after 3 characters a is 3, Mid takes the
            ' third one, and a - 1 = 2 is its 0-based position in txtlee. When the typed box is
            ' emptied a is 0, Mid throws and the Catch ends the handler.
            Dim a As Integer = txtescribe.SelectionStart 'escribimos

            Dim mid1 As String = Mid(txtlee.Text, a, 1) 'hoja de lectura
            Dim mid2 As String = Mid(txtescribe.Text, a, 1) 'hoja de escritura

            If mid1 = mid2 Then
                ' A match restores the full length limit that the stop-on-error option may have
                ' lowered below.
                txtescribe.MaxLength = Len(txtlee.Text)
                With txtlee
                    .SelectionStart = a - 1    'punto de partida Seleccionamos el proximo caracter en verde
                    .SelectionLength = 1       'vamos un caracter hacia adelante
                    .SelectionColor = ColorAciertos.Color

                    ' Moving the selection to the typed length and scrolling keeps the target box
                    ' following the user's progress.
                    .SelectionStart = Len(txtescribe.Text) 'quitamos la seleccion, volvemos a la ultimo punto de partida
                    .SelectionLength = 1
                    .ScrollToCaret()
                End With
                ' Clears any red background left by an earlier mistake.
                txtescribe.BackColor = Color.White

            ElseIf mid1 <> mid2 Then
                contador += 1
                ' Worked example: 3 errors over a 200-character target gives 1.5, which CInt
                ' rounds to 2.
                numerror = CInt((contador * 100) / Len(txtlee.Text))
                numerror = FormatNumber(numerror, 2)
                lblerror.Text = "%Error: " & numerror & " %"

                With txtlee
                    .SelectionStart = a - 1    'punto de partida Seleccionamos el proximo caracter en rojo
                    .SelectionLength = 1       'vamos un caracter hacia adelante
                    .SelectionColor = ColorErrores.Color
                    .SelectionStart = Len(txtescribe.Text) 'quitamos la seleccion, volvemos a la ultimo punto de partida
                    .SelectionLength = 1
                    .ScrollToCaret()
                End With
                ' Red background on errors is optional, chosen by this menu check.
                If ColorearElFondoDelTextoAnteErroresToolStripMenuItem.Checked = True Then
                    txtescribe.BackColor = Color.Red
                End If
                ' With stop-on-error checked, MaxLength is pinned to the current length so nothing
                ' more can be typed; the user has to delete the wrong character, and the next
                ' matching keystroke lifts the limit again.
                If chkstopmenu.Checked = True Then
                    txtescribe.MaxLength = Len(txtescribe.Text)
                End If
            End If

            ' The rates are also refreshed on keystrokes made while the clock shows second 59.
            If segundo = 59 Then
                lblcpm.Text = "CPM: " & cpm()
                lblwpm.Text = "WPM: " & wpm()
            End If

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Loads config.dat, shows config_array(0) in the title and picks a random starting text;
    ''' rnd.Next(3, 10) returns 3 to 9, so the text comes from one of entries 3 through 9.
    ''' leerconfig has to run before any config_array index is read.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rnd As New Random
        Dim a As Integer
        a = rnd.Next(3, 10)

        leerconfig()
        Me.Text = "SOS Mecanografía " & config_array(0)
        txtlee.Text = config_array(a)
        contar()
        txtescribe.Select()
        btreset.Enabled = False
        ' The hit and error colours start as green and red, and each menu item's text is tinted to
        ' show the colour in use.
        ColorErrores.Color = Color.Red
        ColorDeLosErroresToolStripMenuItem.ForeColor = ColorErrores.Color
        ColorAciertos.Color = Color.Green
        ColorDeLosAciertosToolStripMenuItem.ForeColor = ColorAciertos.Color
    End Sub
    ''' <summary>
    ''' Words are counted as spaces plus one: "hola que tal" has 2 spaces and gives 3. An empty text
    ''' still shows 1, and each extra space between words adds one more.
    ''' </summary>
    Public Sub contar()
        Dim cuenta As Integer = 1
        Dim texto As String = txtlee.Text
        For i As Integer = 1 To Len(texto)
            If (Mid(texto, i, 1) = " ") Then
                cuenta += 1
            End If
        Next i
        lblpalabras.Text = "Palabras: " & cuenta

        lblcaracteres.Text = "Caracteres: " & Len(txtlee.Text)
    End Sub
    ''' <summary>
    ''' Example: 150 characters in 90 s gives 100. A text done within the first second counts as
    ''' one second, since dividing by 0 cannot convert to Integer and throws OverflowException.
    ''' </summary>
    Public Function cpm() As Integer
        Dim total As Integer = Len(txtescribe.Text) * 60
        ' The quotient is a Double, and it is rounded to Integer when assigned as the function
        ' result.
        cpm = total / Math.Max(segundero, 1)

    End Function
    ''' <summary>
    ''' Words are counted by spaces in the typed text only, so a last word with no space after it is
    ''' not counted; "uno dos tres" typed over 60 seconds gives 2 * 60 / 60 = 2.
    ''' </summary>
    Public Function wpm() As Integer

        Dim texto As String = txtescribe.Text
        Dim cuenta As Integer
        For i As Integer = 1 To Len(texto)

            If (Mid(texto, i, 1) = " ") Then
                cuenta += 1
            End If
        Next i

        Dim total As Integer = (cuenta * 60) / Math.Max(segundero, 1)
        Return total

    End Function
    ''' <summary>
    ''' Each part is padded to two digits, so 0 h 5 min 7 s shows as "Tiempo: 00:05:07".
    ''' </summary>
    Public Sub mostrarTiempo()
        tstime.Text = "Tiempo: " & hora.ToString.PadLeft(2, "0"c) & ":"
        tstime.Text &= minuto.ToString.PadLeft(2, "0"c) & ":"
        tstime.Text &= segundo.ToString.PadLeft(2, "0"c)
    End Sub
    ''' <summary>
    ''' Reads config.dat from the current directory, which is not necessarily the program's folder,
    ''' using code page 1252, and appends each line to config_array without clearing it first. When
    ''' the file is missing it shows an error and End stops the application at once.
    ''' </summary>
    Public Sub leerconfig()

        If IO.File.Exists(CurDir() & "\config.dat") Then

            Dim leer As New IO.StreamReader(CurDir() & "\config.dat", System.Text.Encoding.GetEncoding(1252))

            Do

                ' ReadLine returns Nothing at end of file, which both skips the Add and ends the
                ' loop.
                config = leer.ReadLine()

                If config IsNot Nothing Then

                    config_array.Add(config)

                End If

            Loop Until config Is Nothing

            leer.Close()


        Else
            MessageBox.Show("No se encuentra el archivo CONFIG.DAT" & _
                            vbCr & vbCr & _
                            "Asegurate que está en la misma carpeta que el programa" & vbCr & vbCr & _
                            "La aplicación se cerrará", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

    End Sub

    ''' <summary>
    ''' Each tick advances milisegundo; on the ninth tick it wraps to 0 and one second is added to
    ''' segundo and segundero, carrying into minuto and hora at 60. While the clock shows second 5,
    ''' every tick also refreshes the rates.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        milisegundo += 1

        If milisegundo = 9 Then
            milisegundo = 0
            segundo += 1
            segundero += 1
            If segundo = 60 Then
                segundo = 0
                minuto += 1
                If minuto = 60 Then
                    minuto = 0
                    hora += 1
                End If
            End If
        End If
        If segundo = 5 Then
            lblcpm.Text = "CPM: " & cpm()
            lblwpm.Text = "WPM: " & wpm()
        End If

        mostrarTiempo()
    End Sub

    ''' <summary>
    ''' Clears the typed text, which fires txtescribe_TextChanged; that handler re-enables Timer1
    ''' and btreset, so switching them off has to come after the text is cleared.
    ''' </summary>
    Private Sub btreset_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btreset.Click
        hora = 0
        minuto = 0
        segundo = 0
        segundero = 0
        milisegundo = 0
        mostrarTiempo()
        txtescribe.Text = ""
        Timer1.Enabled = False
        tsbarra.Value = 0
        btreset.Enabled = False
        lblerror.Text = "% Error: 0%"
        lblcpm.Text = "CPM: 0"
        lblwpm.Text = "WPM: 0"
        lblcompletado.Text = "Completado: 0"

        ' Painting the whole target black wipes the hit and error colours, then the caret returns
        ' to the start.
        With txtlee
            .SelectAll()
            .SelectionColor = Color.Black
            .SelectionStart = 0
            .SelectionLength = 1
            .ScrollToCaret()
        End With

        txtescribe.Select()
        contador = 0
    End Sub

    ''' <summary>
    ''' Calling leerconfig again appends another copy of the file to config_array; indices 3 to 5
    ''' still land in the first copy, so the text chosen stays the same.
    ''' </summary>
    Private Sub FácilToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FácilToolStripMenuItem1.Click
        leerconfig()
        txtlee.Text = config_array(3)
    End Sub

    Private Sub MedioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedioToolStripMenuItem1.Click
        leerconfig()
        txtlee.Text = config_array(4)
    End Sub

    Private Sub DifícilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DifícilToolStripMenuItem.Click
        leerconfig()
        txtlee.Text = config_array(5)
    End Sub

    ''' <summary>
    ''' End stops the application immediately without closing the form in the usual way.
    ''' </summary>
    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem1.Click
        End
    End Sub

    Private Sub AcercaDeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem1.Click
        About.Show()
    End Sub

    Private Sub ComprobarActualizacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComprobarActualizacionesToolStripMenuItem.Click
        Dim web As Object
        Dim res As String
        Dim version_u As String

        ' Late-bound COM object. Passing False to Open makes the request synchronous, so the form
        ' is frozen until the reply arrives. An unreachable site makes Send throw.
        web = CreateObject("MSXML2.XMLHTTP")
        web.Open("GET", "http://www.fenvafen.info/archivos/files/demos/mecanografia/version.txt", False)
        Try
            web.Send()
        Catch ex As Exception
            MsgBox("La conexión a internet falló", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        res = web.ResponseText()
        ' Releasing the reference lets the COM request object go once its reply has been read.
        web = Nothing

        ' Entry 0 of config.dat is the local version string compared with the reply.
        version_u = config_array(0)
        ' A new version is offered only when the reply differs from config_array(0) and is exactly
        ' 3 characters long. A longer reply means the connection failed; any other reports the
        ' version as up to date.
        If res <> version_u And Len(res) = 3 Then
            ' Answering Yes opens the download page in the default browser.
            If MsgBox("Nueva versión " & res & " disponible" & vbLf & "¿Descargar ahora?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Nueva versión encontrada") = MsgBoxResult.Yes Then
                Process.Start("http://www.fenvafen.info/archivos/index.php?action=list&dir=Demos/Mecanografia&order=name&srt=yes")
            End If
        ElseIf Len(res) > 3 Then
            MsgBox("La conexión a internet falló", MsgBoxStyle.Critical, "Error")
        Else
            MsgBox("Tu versión está actualizada", MsgBoxStyle.Information, "Actualización")
        End If
    End Sub

    ''' <summary>
    ''' The Otros items load entries 6 to 10 after rereading the file.
    ''' </summary>
    Private Sub Otros01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otros01ToolStripMenuItem.Click
        leerconfig()
        txtlee.Text = config_array(6)
    End Sub

    Private Sub Otros02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otros02ToolStripMenuItem.Click
        leerconfig()
        txtlee.Text = config_array(7)
    End Sub

    Private Sub Otros03ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otros03ToolStripMenuItem.Click
        leerconfig()
        txtlee.Text = config_array(8)
    End Sub

    Private Sub Otros04ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otros04ToolStripMenuItem.Click
        leerconfig()
        txtlee.Text = config_array(9)
    End Sub

    Private Sub Otros05ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otros05ToolStripMenuItem.Click
        leerconfig()
        txtlee.Text = config_array(10)
    End Sub

    Private Sub SugerenciasYoErroresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SugerenciasYoErroresToolStripMenuItem.Click

        ' On Yes, the suggestions page opens in the default browser.
        report = MessageBox.Show("Si deseas hacer alguna sugerencia o avisar de algún error" & vbCr & _
                "puedes hacerlo en el Foro de SOS IT Txartela" & vbCr & _
                "¿Deseas hacerlo ahora?", "Sugerencias y Errores", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If report = DialogResult.Yes Then
            Process.Start("http://www.fenvafen.info/foro/index.php?topic=586.0")
        End If


    End Sub

    ''' <summary>
    ''' The exam items do not reread the file; they rely on config_array filled at load and use
    ''' entries 12 to 20.
    ''' </summary>
    Private Sub Examen01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen01ToolStripMenuItem.Click
        txtlee.Text = config_array(12)
    End Sub

    Private Sub Exámen02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exámen02ToolStripMenuItem.Click
        txtlee.Text = config_array(13)
    End Sub

    ''' <summary>
    ''' With On Error Resume Next, a config.dat with no entry 23 makes the assignment fail silently,
    ''' so the previous text stays and the prompt appears only if that text is empty or the
    ''' placeholder. The placeholder line marks a personal slot not yet filled, and Yes opens
    ''' config.dat in WordPad with the path quoted so spaces in the folder name survive.
    ''' </summary>
    Private Sub Personal01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal01ToolStripMenuItem.Click
        On Error Resume Next
        txtlee.Text = config_array(23)
        If txtlee.Text = "TODAVIA NO HAS PEGADO TU TEXTO, EDITA EL ARCHIVO CONFIG.DAT" Or txtlee.Text = "" Then
            report = MessageBox.Show("Todavía no has metido ningún texto personal" & vbCr & vbCr & _
                "puedes hacerlo editando el archivo CONFIG.DAT" & vbCr & vbCr & _
                "¿Deseas hacerlo ahora?", "Textos Personales", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If report = DialogResult.Yes Then
                Dim b As String = CurDir() & "\config.dat"
                Process.Start("wordpad.exe", """" & b & """")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the first personal text, reading entry 24.
    ''' </summary>
    Private Sub Personal02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal02ToolStripMenuItem.Click
        On Error Resume Next
        txtlee.Text = config_array(24)
        If txtlee.Text = "TODAVIA NO HAS PEGADO TU TEXTO, EDITA EL ARCHIVO CONFIG.DAT" Or txtlee.Text = "" Then
            report = MessageBox.Show("Todavía no has metido ningún texto personal" & vbCr & vbCr & _
                "puedes hacerlo editando el archivo CONFIG.DAT" & vbCr & vbCr & _
                "¿Deseas hacerlo ahora?", "Textos Personales", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If report = DialogResult.Yes Then
                Dim b As String = CurDir() & "\config.dat"
                Process.Start("wordpad.exe", """" & b & """")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the first personal text, reading entry 25.
    ''' </summary>
    Private Sub Personal03ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal03ToolStripMenuItem.Click
        On Error Resume Next
        txtlee.Text = config_array(25)
        If txtlee.Text = "TODAVIA NO HAS PEGADO TU TEXTO, EDITA EL ARCHIVO CONFIG.DAT" Or txtlee.Text = "" Then
            report = MessageBox.Show("Todavía no has metido ningún texto personal" & vbCr & vbCr & _
                "puedes hacerlo editando el archivo CONFIG.DAT" & vbCr & vbCr & _
                "¿Deseas hacerlo ahora?", "Textos Personales", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If report = DialogResult.Yes Then
                Dim b As String = CurDir() & "\config.dat"
                Process.Start("wordpad.exe", """" & b & """")
            End If
        End If
    End Sub

    Private Sub PegarTextoPersonalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarTextoPersonalToolStripMenuItem.Click
        personal_text.Show()
    End Sub

    Private Sub Examen03AntivirusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen03AntivirusToolStripMenuItem.Click
        txtlee.Text = config_array(14)
    End Sub


    Private Sub Examen04ESIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen04ESIToolStripMenuItem.Click
        txtlee.Text = config_array(15)
    End Sub

    Private Sub Examen05FacturaciónEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen05FacturaciónEToolStripMenuItem.Click
        txtlee.Text = config_array(16)
    End Sub

    Private Sub Examen06TxakoliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen06TxakoliToolStripMenuItem.Click
        txtlee.Text = config_array(17)
    End Sub

    Private Sub Examen07ClimaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen07ClimaToolStripMenuItem.Click
        txtlee.Text = config_array(18)
    End Sub

    Private Sub AcercaDeLaCertificaciónToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeLaCertificaciónToolStripMenuItem1.Click
        ayuda.Show()
    End Sub

    ''' <summary>
    ''' The training items use entries 28 and 29.
    ''' </summary>
    Private Sub Entrenamiento1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entrenamiento1ToolStripMenuItem.Click
        txtlee.Text = config_array(28)
    End Sub

    Private Sub Entrenamiento2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entrenamiento2ToolStripMenuItem.Click
        txtlee.Text = config_array(29)
    End Sub

    ''' <summary>
    ''' The PDF opens in whatever program is associated with it; if the file or a viewer is missing,
    ''' On Error Resume Next lets the failure pass with no message.
    ''' </summary>
    Private Sub LeerTextosEnPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeerTextosEnPDFToolStripMenuItem.Click
        On Error Resume Next
        Dim b As String = CurDir() & "\ayuda\Textos_examen.pdf"
        Process.Start(b)
    End Sub

    Private Sub SentarseCorrectamenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SentarseCorrectamenteToolStripMenuItem.Click
        On Error Resume Next
        Dim b As String = CurDir() & "\ayuda\Ayuda_sentarse.pdf"
        Process.Start(b)
    End Sub

    Private Sub EquipoDelKZGuneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipoDelKZGuneToolStripMenuItem.Click
        On Error Resume Next
        Dim b As String = CurDir() & "\ayuda\Ayuda_equipo.pdf"
        Process.Start(b)
    End Sub

    ''' <summary>
    ''' Opens the help page under ayuda\videos with its associated program, ignoring any failure.
    ''' </summary>
    Private Sub CómoIntroducirlosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CómoIntroducirlosToolStripMenuItem.Click
        On Error Resume Next
        Dim b As String = CurDir() & "\ayuda\videos\textos_personales.htm"
        Process.Start(b)
    End Sub

    Private Sub Examen00CostesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen00CostesToolStripMenuItem.Click
        txtlee.Text = config_array(19)
    End Sub

    Private Sub Examen08ResultaEvidenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Examen08ResultaEvidenteToolStripMenuItem.Click
        txtlee.Text = config_array(20)
    End Sub

    ''' <summary>
    ''' The colour picked applies only to characters coloured from now on; those already coloured
    ''' keep their old colour. Cancelling leaves the dialog's previous colour in place.
    ''' </summary>
    Private Sub ColorDeLosErroresToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorDeLosErroresToolStripMenuItem.Click
        ColorErrores.ShowDialog()
        ColorDeLosErroresToolStripMenuItem.ForeColor = ColorErrores.Color
    End Sub

    ''' <summary>
    ''' The tint on the menu item text mirrors the hit colour currently in the dialog.
    ''' </summary>
    Private Sub ColorDeLosAciertosToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorDeLosAciertosToolStripMenuItem.Click
        ColorAciertos.ShowDialog()
        ColorDeLosAciertosToolStripMenuItem.ForeColor = ColorAciertos.Color
    End Sub
End Class
