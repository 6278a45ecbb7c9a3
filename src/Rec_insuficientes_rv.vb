''' <summary>
''' Windows form whose working handlers do two things: the regresar button hides this form and
''' brings the opcion_resultados form forward again, and Button1 prints the form's contents through
''' the PrintForm1 component with zero margins.
''' </summary>
Friend Class Rec_insuficientes_rv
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

    Private Sub f_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f_cal.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Rec_insuficientes_rv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub regresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regresar.Click

        Datosgen.Select()
        ' Hiding rather than closing keeps this form and the values on it loaded, so it can be
        ' shown again later without being rebuilt.
        Me.Hide()
        opcion_resultados.Select()
        ' Enabling before Show makes opcion_resultados accept input again in case it had been
        ' disabled.
        opcion_resultados.Enabled = True
        opcion_resultados.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All four margins (left, right, top, bottom) are set to zero on every click before
        ' printing, so the default page margins do not shift the form image inward.
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
        Me.PrintForm1.Print()

    End Sub
End Class
