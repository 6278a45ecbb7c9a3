''' <summary>
''' Gives a results form two wired actions: the return button hides it and brings back
''' opcion_resultados, and Button1 prints the form with zero margins. The remaining click handlers
''' have empty bodies.
''' </summary>
Friend Class Rec_insuficientes_rp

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

    ''' <summary>
    ''' Datosgen is selected before this form hides, and opcion_resultados is enabled before it is
    ''' shown, so it can take input even if it was disabled earlier.
    ''' </summary>
    Private Sub regresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regresar.Click
        Datosgen.Select()
        Me.Hide()

        opcion_resultados.Select()
        opcion_resultados.Enabled = True
        opcion_resultados.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The zero margins go on the default page settings before Print is called, so this print
        ' job uses the whole page.
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
        PrintForm1.Print()
    End Sub
End Class
