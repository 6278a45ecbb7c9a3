Public Class CapturaTests
    Public Sub New()
        Reiniciar()
        Forms.Datosgen.Show()
    End Sub

    <Fact>
    Public Sub Al_salir_de_un_campo_se_formatea()
        With Forms.Datosgen
            Salir_de(.cuenta_individual, "1234567.5")
            Assert.Equal("1,234,567.50", .cuenta_individual.Text)
            Salir_de(.fid, "1/6/2020")
            Assert.Equal("01/06/2020", .fid.Text)
            Salir_de(.tasasub, "5.5")
            Assert.Equal("5.50", .tasasub.Text)
            Salir_de(.añoscotizados, "25.6")
            Assert.Equal("26", .añoscotizados.Text)
        End With
    End Sub

    <Fact>
    Public Sub El_texto_invalido_da_su_mensaje_y_vuelve_al_campo()
        With Forms.Datosgen
            Assert.Equal({"Ingresar caracteres numéricos para Aportaciones Voluntarias"}, Mensajes(Sub() Salir_de(.aportaciones, "abc")))
            Assert.Same(.aportaciones, .ActiveControl)
            .aportaciones.Text = "0"
            Assert.Equal({"Fecha inválida"}, Mensajes(Sub() Salir_de(.Proceso, "31/02/2020")))
            Assert.Same(.Proceso, .ActiveControl)
            Assert.Empty(Mensajes(Sub() .Salir.Select()))
            .Salir.PerformClick()
            Assert.False(.Visible)
        End With
    End Sub

    <Fact>
    Public Sub Las_opciones_siguen_sus_reglas()
        With Forms.Datosgen
            .Vejez.Checked = True
            .RP.Checked = True
            Assert.True(.tasa_rp.Enabled)
            Assert.True(.Activo.Checked)
            Assert.False(.Invalido.Enabled)
            Salir_de(.tasa_rp, "4")

            .Retiro.Checked = True
            Assert.True(.RV.Checked)
            Assert.False(.RP.Enabled)
            Assert.False(.tasa_rp.Enabled)
            Assert.Equal("", .tasa_rp.Text)

            .tsa_sub_dec.Checked = True
            Salir_de(.tasasub, "3.123456")
            Assert.Equal("3.123456", .tasasub.Text)

            .fofert_rva.Checked = True
            Assert.True(.F_val.Enabled)
            .F_val.Text = "01/01/2021"
            .fofert_rva.Checked = False
            Assert.False(.F_val.Enabled)
            Assert.Equal("", .F_val.Text)
        End With
    End Sub
End Class
