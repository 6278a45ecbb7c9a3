Public Class ParametrosTests
    Public Sub New()
        Reiniciar()
    End Sub

    Private Shared Function Celdas(ByVal fila As DataGridViewRow) As String()
        Return fila.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()
    End Function

    <Fact>
    Public Sub El_inicio_abre_los_parametros_con_ambas_tablas()
        JALTAVO.formas.presentación()
        Forms.inicio.Command2.PerformClick()
        With Forms.parametros
            Assert.True(.Visible)
            Assert.Equal(21 * 12, .DataGridView1.Rows.Count)
            Assert.Equal({"2020", "1", "6.399018"}, Celdas(.DataGridView1.Rows(14 * 12)))
            Assert.Equal({"2019", "12", "6.384472"}, Celdas(.DataGridView1.Rows(14 * 12 - 1)))
            Assert.Equal(22, .DataGridView2.Rows.Count)
            Assert.Equal({"2010", "144.639"}, Celdas(.DataGridView2.Rows(5)))
        End With
    End Sub

    <Fact>
    Public Sub Los_factores_leen_los_archivos()
        Assert.Equal(6.399018, JALTAVO.Factores.udi(2020, 1))
        Assert.Equal(6.588130, JALTAVO.Factores.udi(2020, 12))
        Assert.Equal(144.639, JALTAVO.Factores.INPC(2010))
        ' fi: the month before the process date over the one before that; facbi: over the last December.
        Assert.Equal(Math.Sqrt(6.415983 / 6.399018), JALTAVO.Factores.fi(#3/15/2020#), 12)
        Assert.Equal(Math.Sqrt(6.384472 / 6.369959), JALTAVO.Factores.fi(#1/15/2020#), 12)
        Assert.Equal(6.415983 / 6.384472, JALTAVO.Factores.facbi(#3/15/2020#), 12)
        ' far: whole years of INPC up to the year before the process date, two years before in January.
        Assert.Equal(204.472 / 121.015, JALTAVO.Factores.far(#7/1/2007#, #7/15/2020#), 12)
        Assert.Equal(198.845 / 121.015, JALTAVO.Factores.far(#7/1/2007#, #1/15/2020#), 12)
        Assert.Equal(1.0, JALTAVO.Factores.far(#6/1/2020#, #7/15/2020#))
    End Sub

    <Fact>
    Public Sub Sin_archivo_UDI_los_parametros_dan_su_mensaje()
        IO.File.Move("C:/SCMC/UDI.txt", "C:/SCMC/UDI.txt.aparte")
        Try
            Dim textos = Mensajes(Sub() Forms.parametros.Show())
            Assert.Equal({"Falta agregar archivo UDI.txt en C:\SCMC"}, textos)
            Assert.Equal(0, Forms.parametros.DataGridView1.Rows.Count)
            Assert.Equal(22, Forms.parametros.DataGridView2.Rows.Count)
        Finally
            IO.File.Move("C:/SCMC/UDI.txt.aparte", "C:/SCMC/UDI.txt")
        End Try
    End Sub
End Class
