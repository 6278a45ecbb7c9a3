''' <summary>
''' Captures a case on Datosgen as a user does, leaving each box so its handler formats it.
''' </summary>
Module Caso
    ''' <summary>
    ''' A Vejez case, RV, Pensionado solo, with the given individual account.
    ''' </summary>
    Friend Sub Capturar(ByVal cuenta As String)
        With Forms.Datosgen
            .Show()
            .Vejez.Checked = True
            Salir_de(.tasasub, "3.5")
            Salir_de(.añoscotizados, "30")
            Salir_de(.fnactitular, "15/03/1955")
            Salir_de(.fid, "01/06/2020")
            Salir_de(.inipag, "01/06/2020")
            Salir_de(.sol, "15/06/2020")
            Salir_de(.foferta, "01/07/2020")
            Salir_de(.Proceso, "15/07/2020")
            Salir_de(.cuenta_individual, cuenta)
            .excedente.Text = "0"
        End With
    End Sub

    ''' <summary>
    ''' The same case as retiro programado with a 4% rate.
    ''' </summary>
    Friend Sub Capturar_RP(ByVal cuenta As String)
        Capturar(cuenta)
        Forms.Datosgen.RP.Checked = True
        Salir_de(Forms.Datosgen.tasa_rp, "4")
    End Sub

    ''' <summary>
    ''' Enters the children's birth dates through Beneficiarios, Hijo1 and its next-child buttons.
    ''' </summary>
    Friend Sub Hijos(ByVal ParamArray nacimientos() As String)
        Forms.Datosgen.Pensionado_con_hijos.Checked = True
        Forms.Datosgen.beneficiarios.PerformClick()
        Forms.Hijo1.fnac_hi1.Text = nacimientos(0)
        If nacimientos.Length > 1 Then
            Forms.Hijo1.Command3.PerformClick()
            Forms.Hijo2.fnac_hi2.Text = nacimientos(1)
            Forms.Hijo2.Command1.PerformClick()
        Else
            Forms.Hijo1.Command1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Resultados on Datosgen, then Seleccionar on opcion_resultados with the chosen option; the
    ''' texts of the message boxes they open.
    ''' </summary>
    Friend Function Calcular(Optional ByVal resumen As Boolean = False) As List(Of String)
        Dim textos = Mensajes(Sub() Forms.Datosgen.Resultados.PerformClick())
        If textos.Count = 0 Then
            Forms.opcion_resultados.resumen_cal.Checked = resumen
            Forms.opcion_resultados.desglose_tec.Checked = Not resumen
            textos = Mensajes(Sub() Forms.opcion_resultados.resultados.PerformClick())
        End If
        Return textos
    End Function

    Friend Function Numero(ByVal etiqueta As Label) As Decimal
        Return CDec(etiqueta.Text)
    End Function
End Module
