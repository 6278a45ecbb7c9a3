''' <summary>
''' Hides itself and returns either to Datosgen after carga_txt.c_ben or to ascendiente1 after
''' clearing fnac_as2; both date boxes are reparsed into short date form on leaving.
''' </summary>
Friend Class ascendiente2
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Datosgen.Select()
        Me.Hide()
        carga_txt.c_ben()

        Datosgen.Select()
        Datosgen.Enabled = True
        Datosgen.Show()
	End Sub

	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        fnac_as2.Clear()
        Me.Hide()
        ascendiente1.Show()
	End Sub

	
	Private Sub fnac_as2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fnac_as2.Leave
		
		' Focus moving to Cancelar skips the check, so the form can be left without a date.
		If ActiveControl Is Command2 Then Exit Sub
		Try
			' Text CDate cannot parse jumps to Catch, leaving the box unchanged.
			fnac_as2.Text = CDate(fnac_as2.Text)
			fnac_as2.Text = Format(fnac_as2.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			fnac_as2.Select()
		End Try
	End Sub
	
	
	Private Sub fid_as2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fid_as2.Leave
		
		' Unlike fnac_as2, there is no Command2 exemption here, so this box is checked even when
		' leaving toward Cancelar.
		Try
			fid_as2.Text = CDate(fid_as2.Text)
			fid_as2.Text = Format(fid_as2.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			fid_as2.Select()
		End Try
	End Sub
End Class
