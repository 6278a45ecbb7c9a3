''' <summary>
''' Windows form with two wired handlers: one hides this form and brings opcion_resultados back, and
''' the other prints the form through PrintForm1 with zero page margins.
''' </summary>
Friend Class Resumen_rp
    Inherits System.Windows.Forms.Form
    '-----------LLAMADAS DE FORMA---------------------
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

    ''' <summary>
    ''' Datosgen is selected before this form hides. opcion_resultados is then enabled before Show
    ''' so that it can take input as soon as it appears.
    ''' </summary>
    Private Sub regresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regresar.Click
        Datosgen.Select()
        Me.Hide()
        opcion_resultados.Select()
        opcion_resultados.Enabled = True
        opcion_resultados.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Margins takes left, right, top and bottom in hundredths of an inch. Setting all four to
        ' zero before Print lets the printed image start at the page edge.
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        PrintForm1.Print()
    End Sub
End Class
