' Returns from this summary form to the results form and prints the form's contents; the two
' handlers with bodies are tied to the back and print buttons.
Partial Friend Class Resumen_rv

    Private Sub Command1_Click()

    End Sub

    Private Sub ci_excedente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub prp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub vp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub renta_mc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub sarr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub titulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f_cal.Click

    End Sub

    Private Sub regresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regresar.Click
        ' Datosgen is selected while this form is still visible, before it hides.
        Datosgen.Select()
        Me.Hide()
        opcion_resultados.Select()
        ' Enabling the results form is needed because showing a disabled form would leave its
        ' controls unable to take input.
        opcion_resultados.Enabled = True
        opcion_resultados.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Zero margins are applied to the default page settings before each print, so the form's
        ' image starts at the page's top-left edge.
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PrintForm1.Print()

    End Sub
End Class
