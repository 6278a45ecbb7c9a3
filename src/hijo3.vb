' Acts as one step in a chain of forms: its buttons hide it and show Datosgen, Hijo2 or hijo4, and
' its two date boxes are checked and rewritten as short dates when focus leaves them.
Option Strict Off
Option Explicit On
Friend Class hijo3
	Inherits System.Windows.Forms.Form
    
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Hide()
        carga_txt.c_ben()
        Datosgen.Select()
        Datosgen.Enabled = True
		Datosgen.Show()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' The box is cleared so it is empty if this form is shown again.
        fnac_hi3.Clear()
		Me.Hide()
		Hijo2.Show()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Datosgen.Select()
        Me.Hide()
        hijo4.Show()
	End Sub
	
	Private Sub fnac_hi3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fnac_hi3.Leave
		' Focus moving to Cancelar skips the check, so the form can be left without a date.
		If ActiveControl Is Command2 Then Exit Sub
		Try 
			' CDate throws on text it cannot parse, including empty text, which sends control to
			' the Catch.
			fnac_hi3.Text = CStr(CDate(fnac_hi3.Text))
			fnac_hi3.Text = Format(fnac_hi3.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			' Focus returns to the box so the user can correct the date.
			fnac_hi3.Select()
		End Try
	End Sub
	
	''' <summary>
	''' This box has no Cancelar exemption, so leaving it empty always shows the message.
	''' </summary>
	Private Sub fid_hi3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fid_hi3.Leave
		Try 
			fid_hi3.Text = CStr(CDate(fid_hi3.Text))
			fid_hi3.Text = Format(fid_hi3.Text, "short date")
		Catch
			MsgBox("Fecha inválida")
			fid_hi3.Select()
		End Try
	End Sub
End Class
