Imports Numeros_Romanos
Imports Xunit

Public Class NumerosRomanosTests

    <Fact>
    Public Sub ConvierteSegunLasReglas()
        Using Ventana As New Form1
            Assert.Equal("MCMXCIV", Ventana.CalculaNumeroRomano(1994))
            ' Expected strings show the first argument picks the decimal place (1 units, 2 tens, 3
            ' hundreds) and the second the digit in that place.
            Assert.Equal("IV IX XL XC CD CM", String.Join(" ", Ventana.DevuelveNumeros(1, 4), Ventana.DevuelveNumeros(1, 9),
                Ventana.DevuelveNumeros(2, 4), Ventana.DevuelveNumeros(2, 9), Ventana.DevuelveNumeros(3, 4), Ventana.DevuelveNumeros(3, 9)))
            Assert.Equal("MMIX", Ventana.CalculaNumeroRomano(2009))
            ' Thousands are written as repeated M, so 12345 gives twelve M then CCC, XL, V.
            Assert.Equal(New String("M"c, 12) & "CCCXLV", Ventana.CalculaNumeroRomano(12345))
            ' A place beyond those listed yields an empty string.
            Assert.Equal("", Ventana.DevuelveNumeros(5, 3))
        End Using
    End Sub

    <Fact>
    Public Sub ConsultarMuestraElNumeroRomano()
        Using Ventana As New Form1
            ' PerformClick only raises Click on a visible, enabled button, so the form is shown
            ' first.
            Ventana.Show()
            Ventana.InputNumero.Text = "1994"
            Ventana.Consultar.PerformClick()
            Assert.Equal("MCMXCIV", Ventana.ResultadoTexto.Text)
            ' Empty input must clear the result rather than raise an error.
            Ventana.InputNumero.Text = ""
            Ventana.Consultar.PerformClick()
            Assert.Equal("", Ventana.ResultadoTexto.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PresentacionCuentaEnSuEtiqueta()
        Using Splash As New Presentacion
            Dim HiloDelTexto As Integer
            AddHandler Splash.Label1.TextChanged, Sub() HiloDelTexto = Threading.Thread.CurrentThread.ManagedThreadId
            Splash.Show()
            Dim Limite = Date.Now.AddSeconds(5)
            ' Val reads non-numeric text as 0, so this pumps messages for up to five seconds until
            ' the label shows a count.
            Do While Val(Splash.Label1.Text) = 0 AndAlso Date.Now < Limite
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Assert.True(Val(Splash.Label1.Text) > 0)
            ' The label must have been updated on the test's UI thread.
            Assert.Equal(Threading.Thread.CurrentThread.ManagedThreadId, HiloDelTexto)
        End Using
    End Sub

End Class
