Public Class InicioTests
    Public Sub New()
        Reiniciar()
    End Sub

    <Fact>
    Public Sub El_inicio_abre_la_captura_y_vuelve_con_Salir()
        JALTAVO.formas.presentación()
        Assert.True(Forms.inicio.Visible)

        Forms.inicio.Command1.PerformClick()
        Assert.True(Forms.Datosgen.Visible)
        Assert.False(Forms.inicio.Enabled)

        Forms.Datosgen.Salir.PerformClick()
        Assert.True(Forms.inicio.Enabled)
        Assert.True(Forms.inicio.Visible)
    End Sub
End Class
