''' <summary>
''' Drives one step in a chain of forms: its buttons hide it and show Datosgen, hijo3 or Hijo5. Two
''' text boxes are checked as dates whenever focus leaves them, with a valid entry rewritten as a
''' short date and an invalid one answered by a message.
''' </summary>
Friend Class hijo4
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Hide()
		My.Forms.Datosgen.Select()
		My.Forms.Datosgen.Enabled = True
		
		
		My.Forms.Datosgen.Show()
		carga_txt.c_ben()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

		' The date is cleared only when going back, so this form shows no date the next time it is
		' opened.
		fnac_hi4.Clear()
		Me.Hide()
		
		My.Forms.hijo3.Show()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		My.Forms.Datosgen.Select()
		Me.Hide()
		
		My.Forms.Hijo5.Show()
	End Sub
	
	Private Sub fnac_hi4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fnac_hi4.Leave
		' Focus moving to Cancelar skips the check, so the form can be left without a date.
		If ActiveControl Is Command2 Then Exit Sub
		Try
			fnac_hi4.Text = CStr(CDate(fnac_hi4.Text))
			fnac_hi4.Text = Format(fnac_hi4.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			' Focus returns to the box, so leaving it again reruns this check until a valid date
			' is entered.
			fnac_hi4.Select()
		End Try
	End Sub
	
	Private Sub fid_hi4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fid_hi4.Leave
		' Unlike fnac_hi4, no button skips this check, so every exit from this box is validated.
		Try
			fid_hi4.Text = CStr(CDate(fid_hi4.Text))
			fid_hi4.Text = Format(fid_hi4.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			fid_hi4.Select()
		End Try
	End Sub
	
	Private Sub Masculino_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Masculino.CheckedChanged

	End Sub
End Class
