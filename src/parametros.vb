''' <summary>
''' Shows the UDI and INPC tables read from the data files.
''' </summary>
Friend Class parametros
    Inherits System.Windows.Forms.Form

    Private Sub parametros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carga_txt.c_udi()
        carga_txt.c_inpc()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Close()
    End Sub
End Class
