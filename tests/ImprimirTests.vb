Public Class ImprimirTests
    Public Sub New()
        Reiniciar()
    End Sub

    <Fact>
    Public Sub Imprimir_el_desglose_tecnico()
        Capturar("3000000")
        Assert.Empty(Calcular())
        Application.DoEvents()
        Dim archivo = IO.Path.GetFullPath("desglose.ps")
        IO.File.Delete(archivo)
        Forms.Resultados_rv.PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToFile
        Forms.Resultados_rv.PrintForm1.PrintFileName = archivo
        Forms.Resultados_rv.Button1.PerformClick()
        Dim texto = IO.File.ReadAllText(archivo)
        Assert.Contains("%%Page: 1", texto)
    End Sub
End Class
