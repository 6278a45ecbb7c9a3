Public Class BeneficiariosTests
    Public Sub New()
        Reiniciar()
        Capturar("3000000")
    End Sub

    <Fact>
    Public Sub Los_hijos_llenan_la_tabla_de_beneficiarios()
        Forms.Datosgen.Pensionado_con_hijos.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        Assert.True(Forms.Hijo1.Visible)
        Assert.False(Forms.Datosgen.Enabled)
        Assert.Equal("01/06/2020", Forms.Hijo1.fid_hi1.Text)

        Forms.Hijo1.fnac_hi1.Text = "10/02/2005"
        Forms.Hijo1.Command3.PerformClick()
        Assert.True(Forms.Hijo2.Visible)
        Forms.Hijo2.fnac_hi2.Text = "20/08/2008"
        Forms.Hijo2.Masculino.Checked = True
        Forms.Hijo2.Command1.PerformClick()

        Assert.True(Forms.Datosgen.Enabled)
        Dim filas = Forms.Datosgen.DataGrid_ben.Rows
        Assert.Equal(2, filas.Count - 1)
        Assert.True(filas(2).IsNewRow)
        Assert.Equal("10/02/2005", filas(0).Cells(1).Value)
        Assert.Equal("Masculino", filas(1).Cells(2).Value)
        Assert.Equal(3, filas(1).Cells(5).Value)
    End Sub

    <Fact>
    Public Sub Conyuge_y_cinco_hijos_en_cadena()
        Forms.Datosgen.Pensionado_con_conyuge_e_hijos.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        Forms.Conyuge.fnac_con.Text = "20/05/1958"
        Forms.Conyuge.BOTON_CON.PerformClick()
        Forms.Hijo1.Command2.PerformClick()
        Assert.True(Forms.Conyuge.Visible)
        Forms.Conyuge.BOTON_CON.PerformClick()
        Forms.Hijo1.fnac_hi1.Text = "10/02/2010"
        Forms.Hijo1.Command3.PerformClick()
        Forms.Hijo2.fnac_hi2.Text = "10/02/2008"
        Forms.Hijo2.Command3.PerformClick()
        Forms.hijo3.fnac_hi3.Text = "10/02/2006"
        Forms.hijo3.Command3.PerformClick()
        Forms.hijo4.fnac_hi4.Text = "10/02/2004"
        Forms.hijo4.Command3.PerformClick()
        Forms.Hijo5.fnac_hi5.Text = "10/02/2002"
        Forms.Hijo5.Si.Checked = True
        Forms.Hijo5.Command1.PerformClick()

        Dim filas = Forms.Datosgen.DataGrid_ben.Rows
        Assert.Equal(6, filas.Count - 1)
        Assert.Equal("Conyuge", filas(0).Cells(0).Value)
        Assert.Equal({"Hijo", "10/02/2002", "Femenino", "01/06/2020", "Si"}, Enumerable.Range(0, 5).Select(Function(i) filas(5).Cells(i).Value))
    End Sub

    <Fact>
    Public Sub Cancelar_deja_el_conyuge_sin_fecha()
        Forms.Datosgen.Pensionado_con_conyuge.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        With Forms.Conyuge
            .fnac_con.Select()
            Assert.Equal({"Fecha inválida"}, Mensajes(Sub() .BOTON_CON.Select()))
            Assert.Empty(Mensajes(Sub() .Command2.Select()))
            .Command2.PerformClick()
            Assert.False(.Visible)
            Assert.True(Forms.Datosgen.Enabled)
        End With
    End Sub

    <Fact>
    Public Sub Dos_ascendientes()
        Forms.Datosgen.Pensionado_con_ascendientes.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        Assert.True(Forms.ascendiente1.Visible)
        Forms.ascendiente1.fnac_as1.Text = "01/01/1935"
        Forms.ascendiente1.Command3.PerformClick()
        Forms.ascendiente2.fnac_as2.Text = "01/01/1933"
        Forms.ascendiente2.Command1.PerformClick()

        Assert.True(Forms.Datosgen.Enabled)
        Dim filas = Forms.Datosgen.DataGrid_ben.Rows
        Assert.Equal(2, filas.Count - 1)
        Assert.Equal({"Ascendiente", "01/01/1935"}, {filas(0).Cells(0).Value, filas(0).Cells(1).Value})
        Assert.Equal(4, filas(1).Cells(5).Value)
    End Sub

    <Fact>
    Public Sub Pensionado_solo_no_abre_beneficiarios()
        Dim textos = Mensajes(Sub() Forms.Datosgen.beneficiarios.PerformClick())
        Assert.Equal({"Para ingresar beneficiarios la composición familiar no debe ser Pensionado solo"}, textos)
        Assert.True(Forms.Datosgen.Enabled)
    End Sub
End Class
