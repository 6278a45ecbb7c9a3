''' <summary>
''' The start screen. It stays disabled while the data capture screen is open; Datosgen's Salir
''' enables and shows it again.
''' </summary>
Friend Class inicio
    Inherits System.Windows.Forms.Form

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Enabled = False
        Datosgen.Show()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        parametros.Show()
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        End
    End Sub
End Class
