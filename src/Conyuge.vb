''' <summary>
''' Spouse-data form in a multi-form flow: accepting either goes on to Hijo1, when Datosgen's
''' spouse-and-children option is checked, or calls c_ben and returns to Datosgen, while cancelling
''' clears the birth date and returns. Both date boxes are checked on Leave, rewritten from the
''' parsed value, and refocused on failure.
''' </summary>
Friend Class Conyuge
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BOTON_CON.Click
		
        If Datosgen.Pensionado_con_conyuge_e_hijos.Checked = True Then
            'hijo
            Datosgen.Select()
            Me.Hide()
            Hijo1.Show()
        Else
            Me.Hide()
            ' c_ben runs only on the no-children path, after this form is hidden and before
            ' Datosgen is shown again.
            c_ben()
            Datosgen.Select()
            Datosgen.Enabled = True
            Datosgen.Show()
        End If


	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		' Only fnac_con is cleared, so fid_con keeps its text.
		fnac_con.Clear()
        Me.Hide()
        Datosgen.Select()
        Datosgen.Enabled = True
        Datosgen.Show()
	End Sub
	
	Private Sub fnac_con_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fnac_con.Leave
		
		Dim dob As Date
		
		' Focus moving to Cancelar skips the check, so the form can be left without a date.
		If ActiveControl Is Command2 Then Exit Sub
		Try 
			' CDate throws on unparseable text, which lands in the Catch.
			dob = CDate(fnac_con.Text)
			fnac_con.Text = CStr(dob)
			fnac_con.Text = Format(fnac_con.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			fnac_con.Select()
		End Try
		
	End Sub
	
	Private Sub fid_con_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fid_con.Leave
		
		Dim dob As Date
		
		' Unlike fnac_con, there is no Cancelar check here, so an invalid date still shows the
		' message when focus moves to Command2.
		Try 
			dob = CDate(fid_con.Text)
			fid_con.Text = CStr(dob)
			fid_con.Text = Format(fid_con.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			fid_con.Select()
		End Try
		
	End Sub
	
	Private Sub Conyuge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub
End Class
