''' <summary>
''' Data-entry form that gathers a pension case's dates, balances, rates and options, then gates
''' access to the beneficiary forms and the results screen. Each amount, rate and date box is
''' checked and reformatted when focus leaves it, and the box is refocused on bad input. The
''' pension-type and payout check boxes enable, disable or force one another through their
''' CheckedChanged handlers. The beneficiary and results buttons run chained checks whose functions
''' return 1 to stop, then disable this form and show the next one. Salir closes this form and
''' brings back inicio.
''' </summary>
Friend Class Datosgen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hides this form rather than closing it, then shows inicio.
    ''' </summary>
    Private Sub Command1_Click()
        Me.Hide()
        My.Forms.inicio.Show()
    End Sub

    Private Sub aportaciones_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aportaciones.Leave
        ' Every Leave handler returns at once when focus is moving to Salir, so the exit button
        ' can be clicked without validation grabbing focus back to an invalid box.
        If ActiveControl Is Salir Then Exit Sub
        Try
            ' CDec and Format follow the current culture; with comma grouping, "1234567.5" becomes
            ' "1,234,567.50". Text that CDec cannot parse throws, and the Catch refocuses the box.
            aportaciones.Text = Format(CDec(aportaciones.Text), "###,###,###,##0.00")
        Catch
            MsgBox("Ingresar caracteres numéricos para Aportaciones Voluntarias")
            aportaciones.Select()
        End Try
    End Sub

    Private Sub beneficiarios_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles beneficiarios.Click


        ' A return value of 1 from error_fechas stops here, before any beneficiary form is opened.
        If error_fechas() = 1 Then
            Exit Sub
        End If


        ' The branches are tested in order, so only the first checked option opens a form. The two
        ' spouse options share the Conyuge form and differ only in its button caption: "Siguiente"
        ' when children also follow, "Finalizar" when the spouse is the last entry.
        If Pensionado_con_conyuge_e_hijos.Checked = True Then
            ' Each opening branch disables this form so that input goes to the opened form.
            Me.Enabled = False
            My.Forms.Conyuge.Show()
            My.Forms.Conyuge.BOTON_CON.Text = "Siguiente"
        ElseIf Pensionado_con_conyuge.Checked = True Then
            Me.Enabled = False
            My.Forms.Conyuge.Show()
            My.Forms.Conyuge.BOTON_CON.Text = "Finalizar"
        ElseIf Pensionado_con_hijos.Checked = True Then
            Me.Enabled = False
            My.Forms.Hijo1.Show()
        ElseIf Pensionado_con_ascendientes.Checked = True Then
            Me.Enabled = False
            My.Forms.ascendiente1.Show()
        Else
            ' When no family option is checked, c_ben runs, a message is shown, and the method
            ' exits before the fid copy below.
            c_ben()
            MsgBox("Para ingresar beneficiarios la composición familiar no debe ser Pensionado solo")
            Exit Sub
        End If

        ' Every beneficiary form gets the same fid text, whichever branch opened a form, so each
        ' of them holds that date.
        My.Forms.ascendiente1.fid_as1.Text = fid.Text
        My.Forms.ascendiente2.fid_as2.Text = fid.Text

        My.Forms.Hijo1.fid_hi1.Text = fid.Text
        My.Forms.Hijo2.fid_hi2.Text = fid.Text
        My.Forms.hijo3.fid_hi3.Text = fid.Text
        My.Forms.hijo4.fid_hi4.Text = fid.Text
        My.Forms.Hijo5.fid_hi5.Text = fid.Text
        My.Forms.Conyuge.fid_con.Text = fid.Text

    End Sub

    Private Sub cuenta_individual_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cuenta_individual.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            cuenta_individual.Text = Format(CDec(cuenta_individual.Text), "###,###,###,##0.00")
        Catch
            MsgBox("Ingresar caracteres numéricos para la cuenta individual")
            cuenta_individual.Select()
        End Try
    End Sub

    Private Sub FOVISSSTE_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FOVISSSTE.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            FOVISSSTE.Text = Format(CDec(FOVISSSTE.Text), "###,###,###,##0.00")
        Catch
            MsgBox("Ingresar caracteres numéricos para FOVISSSTE")
            FOVISSSTE.Select()
        End Try
    End Sub

    Private Sub resultados_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Resultados.Click

        ' When compfamiliar returns 5, any beneficiary rows are replaced by one row of empty cells
        ' ending in 5, so the comp_fam check further down has a row to read.
        If compfamiliar() = 5 Then
            DataGrid_ben.Rows.Clear()
            DataGrid_ben.Rows.Add(New Object() {"", "", "", "", "", 5})
        End If

        ' The checks run in a fixed order, and the first one that returns 1 ends the click. Rates
        ' come first, then dates, then general data, then the grid and excedente checks, then the
        ' age and factor checks.
        If error_tasas() = 1 Then
            Exit Sub
        End If

        If error_fechas() = 1 Then
            Exit Sub
        End If

        If error_datos() = 1 Then

            Exit Sub
        End If


        Try
            ' The current grid row's comp_fam value must equal compfamiliar's result. If no row is
            ' current, the access throws and the Catch shows the same message.
            If DataGrid_ben.CurrentRow.Cells("comp_fam").Value <> compfamiliar() Then
                MsgBox("Inconsistencia en la composición familiar, modificar beneficiarios ", , "")
                Exit Sub
            End If

            If excedente.Text = "" Then
                MsgBox("Ingresar valor del excedente 0, 50 ó 100 ", , "")
                Exit Sub
            End If

            ' Only 0, 50 and 100 pass. For example, "75" shows the message and exits. Non-numeric
            ' text makes CDbl throw, which lands in the Catch.
            If CDbl(excedente.Text) <> 0 Then
                If CDbl(excedente.Text) = 50 Or CDbl(excedente.Text) = 100 Then

                Else
                    MsgBox("El excedente solo puede ser el 50 ó 100 porciento de los recursos ", , "")
                    Exit Sub
                End If
            Else
                If CDbl(excedente.Text) = 0 Then

                Else
                    MsgBox("Valor del excedente invalido ", , "")
                End If
            End If

        Catch
            MsgBox("Inconsistencia en la composición familiar, modificar beneficiarios ", , "")
            Exit Sub

        End Try


        If error_fnac_() = 1 Then
            Exit Sub
        End If

        If error_datos_num() = 1 Then
            Exit Sub
        End If

        If error_compfam() = 1 Then
            Exit Sub
        End If

        If error_edades_() = 1 Then
            Exit Sub
        End If

        If error_edades_hi_as() = 1 Then
            Exit Sub
        End If

        If error_factores() = 1 Then
            Exit Sub
        End If

        ' This form is disabled before opcion_resultados is shown, as with the beneficiary forms.
        Me.Enabled = False
        Me.Select()
        My.Forms.opcion_resultados.Show()

    End Sub

    Private Sub Salir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Salir.Click
        ' Closes this form and sets inicio's Enabled to True, so inicio accepts input even if it
        ' had been disabled.
        Me.Close()
        My.Forms.inicio.Select()
        My.Forms.inicio.Enabled = True
        My.Forms.inicio.Show()
    End Sub

    Private Sub sar92_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sar92.Leave

        If ActiveControl Is Salir Then Exit Sub
        Try
            sar92.Text = Format(CDec(sar92.Text), "###,###,###,##0.00")
        Catch
            MsgBox("Ingresar caracteres numéricos para SAR 92")
            sar92.Select()
        End Try
    End Sub

    Private Sub RV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RV.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so each test here runs on either change.
        If Vejez.Checked = True Then
            Invalido.Enabled = True
            Incapacitado.Enabled = True
        End If

        ' Choosing RV empties and greys out tasa_rp, so no retiro programado rate stays behind.
        If RV.Checked = True Then
            tasa_rp.Enabled = False
            tasa_rp.Text = ""
            tasa_rp.BackColor = Drawing.Color.LightGray
        End If
    End Sub

    Private Sub Cesantía_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cesantía.CheckedChanged
        ' Cesantía forces Activo, removes the Invalido and Incapacitado choices, and leaves RP
        ' available.
        If Cesantía.Checked = True Then
            Invalido.Enabled = False
            Incapacitado.Enabled = False
            Activo.Checked = True
            RP.Enabled = True
        End If

    End Sub

    Private Sub Invalido_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Invalido.CheckedChanged

    End Sub

    Private Sub Retiro_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Retiro.CheckedChanged
        ' Retiro also disables RP and checks RV. If that changes RV's state, RV_CheckedChanged
        ' runs and clears and disables tasa_rp.
        If Retiro.Checked = True Then
            Invalido.Enabled = False
            Incapacitado.Enabled = False
            Activo.Checked = True
            RP.Enabled = False
            RV.Checked = True
        End If
    End Sub

    Private Sub Vejez_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vejez.CheckedChanged
        If Vejez.Checked = True Then
            Invalido.Enabled = True
            Incapacitado.Enabled = True
            Activo.Enabled = True
            RP.Enabled = True
        End If
    End Sub


    Private Sub RP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RP.CheckedChanged
        ' Only checking RP re-enables tasa_rp; disabling it again happens in RV_CheckedChanged.
        If RP.Checked = True Then
            Activo.Enabled = True
            Activo.Checked = True
            Invalido.Enabled = False
            Incapacitado.Enabled = False
            tasa_rp.Enabled = True
            tasa_rp.BackColor = Drawing.Color.White
        End If

    End Sub

    Private Sub tasasub_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tasasub.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            ' The box's size depends on tsa_sub_dec. Unchecked, it is shrunk to width 33 and four
            ' characters and rounded to two decimals ("5" becomes "5.00"). Checked, six decimals
            ' are kept ("5.25" becomes "5.250000").
            If tsa_sub_dec.Checked = False Then
                tasasub.Width = 33
                tasasub.MaxLength = 4
                tasasub.Text = Format(CDec(tasasub.Text), "##0.00")
            ElseIf tsa_sub_dec.Checked = True Then
                tasasub.Text = Format(CDec(tasasub.Text), "##0.000000")
            End If
        Catch
            MsgBox("Ingresar caracteres numéricos para la tasa de subasta")
            tasasub.Select()

        End Try
    End Sub

    Private Sub tasa_rp_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tasa_rp.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            tasa_rp.Text = Format(CDec(tasa_rp.Text), "##0.00")
        Catch
            MsgBox("Ingresar caracteres numéricos para la tasa de retiro programado")
            tasa_rp.Select()

        End Try
    End Sub

    Private Sub añoscotizados_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles añoscotizados.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            ' The "##" pattern rounds to a whole number, so "12.6" becomes "13".
            añoscotizados.Text = Format(CDec(añoscotizados.Text), "##")
        Catch
            MsgBox("Ingresar caracteres numéricos para los años cotizados")
            añoscotizados.Select()

        End Try

    End Sub

    Private Sub fid_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fid.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            ' Assigning the result of CDate converts the date back into text. Text that CDate
            ' cannot parse throws, which shows "Fecha inválida" and refocuses the box. The same
            ' pattern is used for every date box below.
            fid.Text = CDate(fid.Text)
            fid.Text = Format(fid.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            fid.Select()
        End Try
    End Sub

    Private Sub fnactitular_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fnactitular.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            fnactitular.Text = CDate(fnactitular.Text)
            fnactitular.Text = Format(fnactitular.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            fnactitular.Select()
        End Try
    End Sub

    Private Sub foferta_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles foferta.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            foferta.Text = CDate(foferta.Text)
            foferta.Text = Format(foferta.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            foferta.Select()
        End Try
    End Sub

    Private Sub inipag_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles inipag.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            inipag.Text = CDate(inipag.Text)
            inipag.Text = Format(inipag.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            inipag.Select()
        End Try
    End Sub

    Private Sub Proceso_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proceso.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            Proceso.Text = CDate(Proceso.Text)
            Proceso.Text = Format(Proceso.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            Proceso.Select()
        End Try
    End Sub

    Private Sub sol_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sol.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            sol.Text = CDate(sol.Text)
            sol.Text = Format(sol.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            sol.Select()
        End Try
    End Sub

    Private Sub tsa_sub_dec_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsa_sub_dec.CheckedChanged

        ' These sizes are set on every change of tsa_sub_dec, whether it is checked or unchecked.
        ' The narrow size is restored only in tasasub_Leave while the box is unchecked.
        tasasub.MaxLength = 9
        tasasub.Width = 69
    End Sub

    Private Sub fofert_rva_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fofert_rva.CheckedChanged
        ' Checking fofert_rva enables F_val and moves focus into it, so f_val_Leave validates it
        ' when the user moves on. Unchecking disables F_val and clears it.
        If fofert_rva.Checked = True Then
            F_val.Enabled = True
            F_val.Select()
        ElseIf fofert_rva.Checked = False Then
            F_val.Enabled = False
            F_val.Clear()
        End If
    End Sub

    Private Sub f_val_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F_val.Leave
        If ActiveControl Is Salir Then Exit Sub
        Try
            F_val.Text = CDate(F_val.Text)
            F_val.Text = Format(F_val.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            F_val.Select()

        End Try
    End Sub
End Class
