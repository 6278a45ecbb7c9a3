''' <summary>
''' The fifth and last child: there is no next child.
''' </summary>
Friend Class Hijo5
    Inherits System.Windows.Forms.Form

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Hide()
        carga_txt.c_ben()
        Datosgen.Select()
        Datosgen.Enabled = True
        Datosgen.Show()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' Only the birth date is cleared before going back.
        fnac_hi5.Clear()
        Me.Hide()
        hijo4.Show()
    End Sub

    Private Sub fnac_hi5_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fnac_hi5.Leave
        ' Focus moving to Cancelar skips the check, so the form can be left without a date.
        If ActiveControl Is Command2 Then Exit Sub
        Try
            fnac_hi5.Text = CStr(CDate(fnac_hi5.Text))
            fnac_hi5.Text = Format(fnac_hi5.Text, "short date")
        Catch
            MsgBox("Fecha inválida")
            fnac_hi5.Select()
        End Try
    End Sub
End Class
