Public Class ResultadosTests
    Public Sub New()
        Reiniciar()
    End Sub

    <Fact>
    Public Sub Desglose_tecnico_RV()
        Capturar("3000000")
        Forms.Datosgen.Pensionado_con_conyuge_e_hijos.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        Forms.Conyuge.fnac_con.Text = "20/05/1958"
        Forms.Conyuge.BOTON_CON.PerformClick()
        Forms.Hijo1.fnac_hi1.Text = "10/02/2005"
        Forms.Hijo1.Command3.PerformClick()
        Forms.Hijo2.fnac_hi2.Text = "10/02/2008"
        Forms.Hijo2.Command1.PerformClick()
        Assert.Empty(Calcular())
        With Forms.Resultados_rv
            Assert.True(.Visible)
            Assert.False(Forms.opcion_resultados.Enabled)
            Assert.Equal("VEJEZ", .titulo.Text)
            Assert.Equal(Numero(.res_pbrcv) + Numero(.pbrcvss) + Numero(.pbsihss), Numero(.pbrcvt))
            Assert.True(Numero(.pbrcvss) > 0 And Numero(.pbsihss) > 0)
            Assert.InRange(Numero(.mc) - Math.Round(Numero(.pnrcvt) * 1.02D + Numero(.vp), 2), -0.01D, 0.01D)
            Assert.Equal(3000000D - Numero(.mc), Numero(.ci_excedente))
            Assert.True(Numero(.renta_mc) > 0)
            Assert.True(Numero(.far) > 0 And Numero(.fi) > 0 And Numero(.facbi) > 0)
            Assert.False(.URV.Visible)
            Assert.False(.m_rp.Visible)
        End With
    End Sub

    <Fact>
    Public Sub Desglose_tecnico_RP()
        Capturar_RP("3000000")
        Assert.Empty(Calcular())
        With Forms.Resultados_rv
            Assert.True(.Visible)
            Assert.True(.URV.Visible)
            Assert.True(.m_rp.Visible)
            Assert.Equal("4.00", .tasa_rp.Text)
            Assert.Equal(Math.Round(12 * Numero(.URV) * Numero(.renta_mc), 2), Numero(.m_rp))
            Assert.Equal(3000000D - Numero(.mc) - Numero(.m_rp), Numero(.ci_excedente))
        End With
    End Sub

    <Fact>
    Public Sub Resumen_del_calculo_RV()
        Capturar("3000000")
        Assert.Empty(Calcular(resumen:=True))
        Assert.False(Forms.Resultados_rv.Visible)
        With Forms.Resumen_rv
            Assert.True(.Visible)
            Assert.Equal("Vejez", .TS.Text)
            Assert.Equal("Renta Vitalicia", .MOD_P.Text)
            Assert.Equal(Forms.Resultados_rv.mc.Text, .MC.Text)
            Assert.Equal(3000000D - Numero(.MC), Numero(.EXC_CI))
            Assert.Equal(Numero(Forms.Resultados_rv.renta_mc), Numero(.PEN))
        End With
    End Sub

    <Fact>
    Public Sub Resumen_del_calculo_RP()
        Capturar_RP("3000000")
        Assert.Empty(Calcular(resumen:=True))
        With Forms.Resumen_rp
            Assert.True(.Visible)
            Assert.Equal("Retiro Programado", .mod_p.Text)
            Assert.Equal(Forms.Resultados_rv.m_rp.Text, .M_AFORE.Text)
            Assert.Equal(3000000D - Numero(.MC) - Numero(.M_AFORE), Numero(.EXC_CI))
        End With
    End Sub

    <Fact>
    Public Sub Recursos_insuficientes_RV()
        Capturar("100000")
        Assert.Empty(Calcular())
        Assert.False(Forms.Resultados_rv.Visible)
        With Forms.Rec_insuficientes_rv
            Assert.True(.Visible)
            Assert.Equal(Math.Round(JALTAVO.Factores.pg(#7/15/2020#), 2), Numero(.pen_rv))
            Assert.Equal(Numero(.monto_rv) - 100000D, Numero(.SF_CI))
            Assert.True(Numero(.SF_CI) > 0)
        End With
    End Sub

    <Fact>
    Public Sub Recursos_insuficientes_RP()
        Capturar_RP("100000")
        Assert.Empty(Calcular())
        With Forms.Rec_insuficientes_rp
            Assert.True(.Visible)
            Assert.Equal(Numero(.monto_rp) - 100000D, Numero(.SF_CI))
            Assert.True(Numero(.SF_CI) > 0)
        End With
    End Sub

    <Fact>
    Public Sub Regresar_vuelve_a_la_captura_y_al_inicio()
        JALTAVO.formas.presentación()
        Forms.inicio.Command1.PerformClick()
        Capturar("3000000")
        Assert.Empty(Calcular())
        Forms.Resultados_rv.regresar.PerformClick()
        Assert.False(Forms.Resultados_rv.Visible)
        Assert.True(Forms.opcion_resultados.Enabled)
        Forms.opcion_resultados.regresar.PerformClick()
        Assert.True(Forms.Datosgen.Enabled)
        Assert.True(Forms.Datosgen.Visible)
        Forms.Datosgen.Salir.PerformClick()
        Assert.True(Forms.inicio.Enabled)
    End Sub
End Class
