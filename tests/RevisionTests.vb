''' <summary>
''' Datosgen's Resultados runs the case checks in order: the first failing rule shows its message
''' and opcion_resultados stays closed.
''' </summary>
Public Class RevisionTests
    Public Sub New()
        Reiniciar()
        Capturar("3000000")
    End Sub

    Private Sub Detiene(ByVal mensaje As String)
        Assert.Equal({mensaje}, Mensajes(Sub() Forms.Datosgen.Resultados.PerformClick()))
        Assert.False(Forms.opcion_resultados.Visible)
    End Sub

    <Fact>
    Public Sub Las_tasas()
        Forms.Datosgen.tasasub.Text = ""
        Detiene("Ingresar Tasa de subasta")
    End Sub

    <Fact>
    Public Sub El_orden_de_las_fechas()
        Salir_de(Forms.Datosgen.inipag, "01/05/2020")
        Detiene("La fecha de de inicio de pago es anterior a la de inicio de derecho")
        Salir_de(Forms.Datosgen.inipag, "01/06/2020")
        Forms.Datosgen.fofert_rva.Checked = True
        Detiene("Ingresar informacion para todas las fechas")
    End Sub

    <Fact>
    Public Sub Los_años_cotizados()
        Salir_de(Forms.Datosgen.añoscotizados, "20")
        Detiene("Para las pensiones de Vejez se requieren 25 años de cotización")
    End Sub

    <Fact>
    Public Sub La_composicion_familiar_y_el_excedente()
        Forms.Datosgen.excedente.Text = "30"
        Detiene("El excedente solo puede ser el 50 ó 100 porciento de los recursos ")
        Hijos("10/02/2005")
        Forms.Datosgen.Pensionado_con_conyuge.Checked = True
        Detiene("Inconsistencia en la composición familiar, modificar beneficiarios ")
    End Sub

    <Fact>
    Public Sub Un_hijo_nacido_antes_que_el_titular()
        Hijos("10/02/1950")
        Detiene("La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular")
    End Sub

    <Fact>
    Public Sub Los_hijos_y_los_ascendientes_fuera_de_orden()
        Hijos("10/02/2008", "10/02/2005")
        Detiene("El orden para ingresar a los hijos debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del segundo hijo es anterior que la del primero")
        Forms.Datosgen.Pensionado_con_ascendientes.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        Forms.ascendiente1.fnac_as1.Text = "01/01/1935"
        Forms.ascendiente1.Command3.PerformClick()
        Forms.ascendiente2.fnac_as2.Text = "01/01/1933"
        Forms.ascendiente2.Command1.PerformClick()
        Detiene("El orden para ingresar a los ascendientes debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del segundo ascendiente es anterior que la del primero")
    End Sub

    <Fact>
    Public Sub Sin_UDI_para_la_fecha_de_proceso()
        With Forms.Datosgen
            Salir_de(.foferta, "01/02/2030")
            Salir_de(.Proceso, "15/02/2030")
        End With
        Detiene("No se encontro el valor de la UDI, actualizar parametros")
    End Sub
End Class
