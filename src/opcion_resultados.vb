' Loads the calculation data, then opens a detailed, summary or insufficient-resources form,
' chosen by the renta_mc value, two radio buttons and Datosgen's RV option, and disables itself
' meanwhile; the return button closes it and reactivates Datosgen.
Option Strict Off
Option Explicit On
Partial Friend Class opcion_resultados
	Inherits System.Windows.Forms.Form
	
    Private Sub resultados_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles resultados.Click
        cargardatos()


        '************** Cambios para repartir prestaciones de salarios sin pensión 28 nov 2003
        If CDec(Resultados_rv.renta_mc.Text) <> 0 Then
            ' If neither desglose_tec nor resumen_cal is checked, no form opens and this form
            ' stays enabled.
            If desglose_tec.Checked = True Then
                Resultados_rv.Show()

                Me.Enabled = False
            ElseIf resumen_cal.Checked = True Then

                If Datosgen.RV.Checked = True Then
                    Resumen_rv.Show()
                    Me.Enabled = False
                Else
                    Resumen_rp.Show()
                    Me.Enabled = False
                End If
                carga_resumen()
            End If

        Else
            If Datosgen.RV.Checked = True Then
                Me.Enabled = False
                Rec_insuficientes_rv.Show()
            Else
                Me.Enabled = False
                Rec_insuficientes_rp.Show()
            End If
            rec_insuf()
        End If

        '********************************************************

    End Sub

	Private Sub regresar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles regresar.Click
		Me.Close()
		Datosgen.Select()
        Datosgen.Enabled = True
        Datosgen.Show()
	End Sub
End Class
