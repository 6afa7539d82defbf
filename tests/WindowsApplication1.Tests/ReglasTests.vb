' The rules that typing, the clock and the counts rest on.
<Collection("Programa")>
Public Class ReglasTests

    <Fact>
    Public Sub Errores_ColorYPorcentajeDeCadaFallo()
        ' With a 10-character upper text each mistake is worth 10 %: in "a#" the '#' misses 'b' at
        ' index 1, so 1 wrong of 10 gives 10 %.
        Dim f As Form1 = Abrir()
        f.txtlee.Text = "abcdefghij"
        Teclear(f, "a#")
        Assert.Equal(Color.Red, ColorDe(f, 1))
        Assert.Equal("%Error: 10 %", f.lblerror.Text)
        Assert.Equal(Color.White, f.txtescribe.BackColor)
        ' With stopping off, the lower box keeps the whole text length as its limit and a white
        ' background.
        Assert.Equal(10, f.txtescribe.MaxLength)
        ' The same mistake typed again counts again; mending it paints the hit colour.
        Retroceso(f)
        Teclear(f, "#")
        ' Typing the same wrong character again counts a second error: 2 of 10 gives 20 %.
        Assert.Equal("%Error: 20 %", f.lblerror.Text)
        Retroceso(f)
        Teclear(f, "b")
        Assert.Equal(Color.Green, ColorDe(f, 1))
        Assert.Equal("%Error: 20 %", f.lblerror.Text)
    End Sub

    <Fact>
    Public Sub PararAnteError_BloqueaHastaBorrarlo()
        Dim f As Form1 = Abrir()
        f.chkstopmenu.PerformClick()
        f.ColorearElFondoDelTextoAnteErroresToolStripMenuItem.PerformClick()
        f.txtlee.Text = "abcdefghij"
        Teclear(f, "ab#")
        ' With stopping on, the limit drops to the 3 characters typed, so nothing more can be
        ' entered, and the background turns red.
        Assert.Equal(3, f.txtescribe.MaxLength)
        Assert.Equal(Color.Red, f.txtescribe.BackColor)
        Retroceso(f)
        ' Deleting the mistake gives back the full 10-character limit.
        Assert.Equal(10, f.txtescribe.MaxLength)
        Teclear(f, "c")
        Assert.Equal(Color.White, f.txtescribe.BackColor)
        Assert.Equal(Color.Green, ColorDe(f, 2))
    End Sub

    <Fact>
    Public Sub Cuentas_PalabrasSonEspaciosMasUno()
        Dim f As Form1 = Abrir()
        f.txtlee.Text = "hola  que tal"
        ' Words are spaces plus one, so the double space gives 3 spaces and 4 words; an empty text
        ' still counts 1.
        Assert.Equal("Palabras: 4", f.lblpalabras.Text)
        Assert.Equal("Caracteres: 13", f.lblcaracteres.Text)
        f.txtlee.Text = ""
        Assert.Equal("Palabras: 1", f.lblpalabras.Text)
        Assert.Equal("Caracteres: 0", f.lblcaracteres.Text)
    End Sub

    <Fact>
    Public Sub CajaVaciada_SinColorearNiFallar()
        Dim f As Form1 = Abrir()
        f.txtlee.Text = "abcd"
        Teclear(f, "a")
        Retroceso(f)
        ' After emptying the box, completion and error show their zero labels, whose form differs
        ' from the typed-error label; the character already painted stays green.
        Assert.Equal("Completado: " & FormatNumber(0, 1) & " %", f.lblcompletado.Text)
        Assert.Equal("% Error: 0%", f.lblerror.Text)
        Assert.Equal(Color.Green, ColorDe(f, 0))
    End Sub
End Class
