' One test a job of the program, through the menus and boxes a user works with.
<Collection("Programa")>
Public Class TrabajosTests

    <Fact>
    Public Sub Inicio_TituloTextoYCuentas()
        Dim f As Form1 = Abrir()
        Dim lineas As String() = File.ReadAllLines("config.dat", Text.Encoding.GetEncoding(1252))
        ' The form Abrir returns must be the default instance that My.Forms hands out.
        Assert.Same(WindowsApplication1.My.MyProject.Forms.Form1, f)
        Assert.EndsWith(" " & lineas(0), f.Text)
        Assert.Contains(f.txtlee.Text, lineas.Skip(3).Take(7))
        Assert.Equal("Caracteres: " & f.txtlee.TextLength, f.lblcaracteres.Text)
        Assert.False(f.btreset.Enabled)
    End Sub

    <Fact>
    Public Sub EscribirTexto_ColoreaYTerminaConCpmYWpm()
        Dim f As Form1 = Abrir()
        f.FácilToolStripMenuItem1.PerformClick()
        Dim texto As String = f.txtlee.Text
        Teclear(f, texto.Substring(0, 10))
        ' Completion is the typed count over the text length: 10 of a 200-character text gives
        ' 1000 / 200 = 5.0 %, with one decimal, and the bar counts characters.
        Assert.Equal("Completado: " & FormatNumber(1000 / Len(texto), 1) & " %", f.lblcompletado.Text)
        Assert.Equal(10, f.tsbarra.Value)
        ' 270 ticks make 30 seconds; the rest is typed with no further ticks, so the whole text
        ' takes exactly 30 s.
        Segundos(f, 30)
        Teclear(f, texto.Substring(10))
        Assert.Equal(Color.Green, ColorDe(f, Len(texto) - 1))
        Assert.Equal("Completado: " & FormatNumber(100, 1) & " %", f.lblcompletado.Text)
        Assert.False(f.Timer1.Enabled)
        ' Over 30 s the per-minute rates are doubled: characters times 2, and words, counted as
        ' spaces plus one, times 2.
        Assert.Equal("CPM: " & Len(texto) * 2, f.lblcpm.Text)
        Assert.Equal("WPM: " & (texto.Split(" "c).Length - 1) * 2, f.lblwpm.Text)
        ' The whole text pasted within the first second counts as done in one second.
        f.btreset.PerformClick()
        f.txtescribe.Text = texto
        ' No tick has passed after the reset, yet CPM is length times 60, so the elapsed time is
        ' taken as one second rather than zero.
        Assert.Equal("CPM: " & Len(texto) * 60, f.lblcpm.Text)
    End Sub

    <Fact>
    Public Sub Reloj_CuentaMientrasSeEscribe()
        Dim f As Form1 = Abrir()
        Teclear(f, f.txtlee.Text.Substring(0, 3))
        Assert.True(f.Timer1.Enabled)
        Segundos(f, 5)
        Assert.Equal("Tiempo: 00:00:05", f.tstime.Text)
        ' 3 characters in 5 seconds give 3 × 60 / 5 = 36 per minute.
        Assert.Equal("CPM: 36", f.lblcpm.Text)
        Segundos(f, 55)
        Assert.Equal("Tiempo: 00:01:00", f.tstime.Text)
    End Sub

    <Fact>
    Public Sub EmpezarDeNuevo_LimpiaTodo()
        Dim f As Form1 = Abrir()
        ' The first character is wrong and the next two right, so there is one error to clear.
        Teclear(f, "#" & f.txtlee.Text.Substring(1, 2))
        Segundos(f, 2)
        f.btreset.PerformClick()
        Assert.Equal("", f.txtescribe.Text)
        Assert.Equal("Tiempo: 00:00:00", f.tstime.Text)
        Assert.Equal("% Error: 0%", f.lblerror.Text)
        Assert.Equal(0, f.tsbarra.Value)
        ' The reset paints the upper text back to black and disables the reset button until typing
        ' starts again.
        Assert.Equal(Color.Black, ColorDe(f, 0))
        Assert.False(f.Timer1.Enabled)
        Assert.False(f.btreset.Enabled)
        ' The error count starts again too.
        Teclear(f, "#")
        ' After the reset a single mistake gives 100 / length rounded by CInt, so the earlier
        ' error is no longer counted.
        Assert.Equal("%Error: " & CInt(100 / f.txtlee.TextLength) & " %", f.lblerror.Text)
    End Sub

    <Fact>
    Public Sub Textos_CadaEntradaPoneSuLinea()
        Dim f As Form1 = Abrir()
        Dim lineas As String() = File.ReadAllLines("config.dat", Text.Encoding.GetEncoding(1252))
        ' Each menu item is paired with the config.dat line it should show: 3 to 10 for the
        ' practice texts, 12 to 20 for the exam texts and 28 to 29 for training.
        Dim entradas As New Dictionary(Of ToolStripMenuItem, Integer) From {
            {f.FácilToolStripMenuItem1, 3}, {f.MedioToolStripMenuItem1, 4}, {f.DifícilToolStripMenuItem, 5},
            {f.Otros01ToolStripMenuItem, 6}, {f.Otros02ToolStripMenuItem, 7}, {f.Otros03ToolStripMenuItem, 8}, {f.Otros04ToolStripMenuItem, 9}, {f.Otros05ToolStripMenuItem, 10},
            {f.Examen01ToolStripMenuItem, 12}, {f.Exámen02ToolStripMenuItem, 13}, {f.Examen03AntivirusToolStripMenuItem, 14},
            {f.Examen04ESIToolStripMenuItem, 15}, {f.Examen05FacturaciónEToolStripMenuItem, 16}, {f.Examen06TxakoliToolStripMenuItem, 17},
            {f.Examen07ClimaToolStripMenuItem, 18}, {f.Examen00CostesToolStripMenuItem, 19}, {f.Examen08ResultaEvidenteToolStripMenuItem, 20},
            {f.Entrenamiento1ToolStripMenuItem, 28}, {f.Entrenamiento2ToolStripMenuItem, 29}}
        For Each entrada In entradas
            entrada.Key.PerformClick()
            Assert.Equal(lineas(entrada.Value), f.txtlee.Text)
            Assert.Equal("Caracteres: " & Len(lineas(entrada.Value)), f.lblcaracteres.Text)
        Next
        ' A shorter text picked while typing: deleting a character keeps the bar within it.
        f.DifícilToolStripMenuItem.PerformClick()
        ' Typing 60 characters of the hard text and then choosing the easy one leaves a typed
        ' count longer than the new text.
        Teclear(f, f.txtlee.Text.Substring(0, 60))
        f.FácilToolStripMenuItem1.PerformClick()
        Retroceso(f)
        ' The backspace brings the bar back to the easy text's length instead of beyond it.
        Assert.Equal(Len(lineas(3)), f.tsbarra.Value)
    End Sub

    <Fact>
    Public Sub Personal_HuecoVacioPreguntaSiEditar()
        Dim f As Form1 = Abrir()
        ' The second personal slot holds its placeholder, so a box captioned "Textos Personales"
        ' asks about editing, and the answer No leaves the placeholder shown.
        Dim titulo As String = Responder(Sub() f.Personal02ToolStripMenuItem.PerformClick(), DialogResult.No)
        Assert.Equal("Textos Personales", titulo)
        Assert.Equal("TODAVIA NO HAS PEGADO TU TEXTO, EDITA EL ARCHIVO CONFIG.DAT", f.txtlee.Text)
        ' An empty slot: typing there starts no clock, and starting again clears it.
        f.config_array(23) = ""
        Assert.Equal("Textos Personales", Responder(Sub() f.Personal01ToolStripMenuItem.PerformClick(), DialogResult.No))
        Teclear(f, "abc")
        Assert.False(f.Timer1.Enabled)
        f.btreset.PerformClick()
        Assert.Equal("", f.txtescribe.Text)
    End Sub

    <Fact>
    Public Sub TextoPersonal_GuardarloEnSuHueco()
        Dim f As Form1 = Abrir()
        Dim antes As String() = File.ReadAllLines("config.dat", Text.Encoding.GetEncoding(1252))
        ' The personal text window opens without blocking, so its boxes can be filled directly.
        f.PegarTextoPersonalToolStripMenuItem.PerformClick()
        Dim p As personal_text = WindowsApplication1.My.MyProject.Forms.personal_text
        Assert.True(p.Visible)
        p.txtpersonal.Text = "Mañana iré" & vbCrLf & "al médico."
        ' The second option stores the text in slot 24; the line break is expected to become a
        ' space.
        p.opt2.Checked = True
        p.btguardar.PerformClick()

        f.Personal02ToolStripMenuItem.PerformClick()
        Assert.Equal("Mañana iré al médico.", f.txtlee.Text)
        Dim despues As String() = File.ReadAllLines("config.dat", Text.Encoding.GetEncoding(1252))
        antes(24) = "Mañana iré al médico."
        Assert.Equal(antes, despues)
    End Sub

    <Fact>
    Public Sub TextoPersonal_SinHuecoAvisaYNoEscribe()
        Dim f As Form1 = Abrir()
        Dim antes As Byte() = File.ReadAllBytes("config.dat")
        f.PegarTextoPersonalToolStripMenuItem.PerformClick()
        Dim p As personal_text = WindowsApplication1.My.MyProject.Forms.personal_text
        p.txtpersonal.Text = "Un texto"
        ' With no slot chosen, saving shows an "Aviso" box and the file's bytes stay exactly as
        ' they were.
        Assert.Equal("Aviso", Responder(Sub() p.btguardar.PerformClick(), DialogResult.OK))
        Assert.Equal(antes, File.ReadAllBytes("config.dat"))
    End Sub

    <Fact>
    Public Sub Opciones_PararYColores()
        Dim f As Form1 = Abrir()
        f.chkstopmenu.PerformClick()
        f.ColorearElFondoDelTextoAnteErroresToolStripMenuItem.PerformClick()
        ' Responder sets the colour dialog's choice before closing it with OK, as a user would;
        ' each menu item then takes the chosen colour as its text colour.
        Responder(Sub() f.ColorDeLosErroresToolStripMenuItem.PerformClick(), DialogResult.OK, Sub() f.ColorErrores.Color = Color.Blue)
        Responder(Sub() f.ColorDeLosAciertosToolStripMenuItem.PerformClick(), DialogResult.OK, Sub() f.ColorAciertos.Color = Color.Purple)
        Assert.Equal(Color.Blue, f.ColorDeLosErroresToolStripMenuItem.ForeColor)
        Assert.Equal(Color.Purple, f.ColorDeLosAciertosToolStripMenuItem.ForeColor)

        Teclear(f, f.txtlee.Text.Substring(0, 1) & "#")
        Assert.Equal(Color.Purple, ColorDe(f, 0))
        Assert.Equal(Color.Blue, ColorDe(f, 1))
        Assert.Equal(Color.Red, f.txtescribe.BackColor)
        ' The hit and error colours apply per character, and with stopping on the limit stops at
        ' the 2 characters typed.
        Assert.Equal(2, f.txtescribe.MaxLength)
    End Sub

    <Fact>
    Public Sub Ayuda_MuestraSuTextoYSeOcultaAlPulsarlo()
        Dim f As Form1 = Abrir()
        f.AcercaDeLaCertificaciónToolStripMenuItem1.PerformClick()
        Dim a As ayuda = WindowsApplication1.My.MyProject.Forms.ayuda
        Assert.True(a.Visible)
        Assert.Contains("certificación", a.RichTextBox1.Text)
        ' Control's protected OnMouseClick is invoked through reflection to stand for a click on
        ' the help text, which should hide the window.
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(a.RichTextBox1, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Assert.False(a.Visible)
    End Sub

    <Fact>
    Public Sub DocumentosDeAyuda_EstanJuntoAlPrograma()
        ' The documents are looked for in the ayuda folder next to the test's build output, not in
        ' the temporary folder Abrir chose.
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
        For Each documento As String In {"\ayuda\Textos_examen.pdf", "\ayuda\Ayuda_sentarse.pdf", "\ayuda\Ayuda_equipo.pdf", "\ayuda\videos\textos_personales.htm"}
            Assert.True(File.Exists(CurDir() & documento), documento)
        Next
    End Sub

    <Fact>
    Public Sub AcercaDe_NombreVersionYAutor()
        Dim f As Form1 = Abrir()
        f.AcercaDeToolStripMenuItem1.PerformClick()
        Dim acerca As About = WindowsApplication1.My.MyProject.Forms.About
        Assert.True(acerca.Visible)
        Assert.Equal(f.Text, acerca.lblnombre.Text)
        Assert.Equal(f.tsautor.Text, acerca.lblautor.Text)
        acerca.btcerrar.PerformClick()
        ' About is shown without blocking, so closing it disposes it.
        Assert.True(acerca.IsDisposed)
    End Sub

    <Fact>
    Public Sub Actualizaciones_ComparaConLaVersionDelSitio()
        Dim f As Form1 = Abrir()
        Dim sitio As String = Path.Combine(CurDir(), "sitio")
        Dim version As String = Path.Combine(sitio, "archivos", "files", "demos", "mecanografia", "version.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(version))
        ' Binding port 0 lets the system pick a free port, which is released at once for the stub
        ' server to take.
        Dim libre As New TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        Dim servidor As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateSite.exe") & """ " & puerto & " """ & sitio & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            ' The stub prints a line only after its listener has started, so reading it keeps any
            ' request from arriving before the server is up.
            servidor.StandardOutput.ReadLine()
            ' With http_proxy set, the program's request for the site's own address is sent to the
            ' stub, which serves version.txt from the matching path under sitio.
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & puerto)

            File.WriteAllText(version, "9.9")
            ' A version different from config.dat's first line offers the new version; No declines
            ' it.
            Assert.Equal("Nueva versión encontrada", Responder(Sub() f.ComprobarActualizacionesToolStripMenuItem.PerformClick(), DialogResult.No))
            File.WriteAllText(version, f.config_array(0))
            ' The same version as config.dat's first line only reports that there is no update.
            Assert.Equal("Actualización", Responder(Sub() f.ComprobarActualizacionesToolStripMenuItem.PerformClick(), DialogResult.OK))
            File.WriteAllText(version, "<html><body>Error 502</body></html>")
            ' A reply that is an HTML page rather than a version is reported as an error.
            Assert.Equal("Error", Responder(Sub() f.ComprobarActualizacionesToolStripMenuItem.PerformClick(), DialogResult.OK))
        Finally
            ' Kill sits in Finally so the stub never outlives a failed assertion.
            servidor.Kill()
        End Try
        ' With the site gone, the failed connection is reported.
        servidor.WaitForExit()
        ' Once the stub has exited, the refused connection is also reported with an "Error" box.
        Assert.Equal("Error", Responder(Sub() f.ComprobarActualizacionesToolStripMenuItem.PerformClick(), DialogResult.OK))
    End Sub

    <Fact>
    Public Sub Sugerencias_PreguntaSiIrAlForo()
        Dim f As Form1 = Abrir()
        ' No declines going to the forum, so only the box's caption is checked.
        Assert.Equal("Sugerencias y Errores", Responder(Sub() f.SugerenciasYoErroresToolStripMenuItem.PerformClick(), DialogResult.No))
    End Sub
End Class
