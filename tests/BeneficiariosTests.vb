Public Class BeneficiariosTests
    Public Sub New()
        Reiniciar()
        With Forms.Datosgen
            .Show()
            .fnactitular.Text = "15/03/1955"
            .fid.Text = "01/06/2020"
            .inipag.Text = "01/06/2020"
            .sol.Text = "15/06/2020"
            .foferta.Text = "01/07/2020"
            .Proceso.Text = "15/07/2020"
        End With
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
    Public Sub Pensionado_solo_no_abre_beneficiarios()
        Dim textos = Mensajes(Sub() Forms.Datosgen.beneficiarios.PerformClick())
        Assert.Equal({"Para ingresar beneficiarios la composición familiar no debe ser Pensionado solo"}, textos)
        Assert.True(Forms.Datosgen.Enabled)
    End Sub
End Class
