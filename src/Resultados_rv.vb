''' <summary>
''' Form that can print an image of itself through PrintForm1 and hand control back to
''' opcion_resultados; on return it is hidden rather than closed, so the form instance and its
''' displayed values remain.
''' </summary>
Friend Class Resultados_rv
    Private Sub Command1_Click()

    End Sub


    Private Sub ci_excedente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ci_excedente.Click

    End Sub

    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URV.Click

    End Sub

    Private Sub prp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prp.Click

    End Sub

    Private Sub vp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vp.Click

    End Sub

    Private Sub renta_mc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles renta_mc.Click

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Zero margins are applied to the default page settings before Print is called, and they
        ' stay set on PrintForm1 for any later print.
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        PrintForm1.Print()
    End Sub

    Private Sub pexe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pexe.Click

    End Sub

    Private Sub fidr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fidr.Click

    End Sub

    Private Sub titulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titulo.Click

    End Sub

    Private Sub Label45_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fsol.Click

    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

    End Sub

    Private Sub regresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regresar.Click
        ' Datosgen is selected first, then this form is hidden, then opcion_resultados is enabled
        ' before being selected and shown, so it accepts input when it reappears.
        Datosgen.Select()
        Me.Hide()
        opcion_resultados.Select()
        opcion_resultados.Enabled = True
        opcion_resultados.Show()
    End Sub
End Class
