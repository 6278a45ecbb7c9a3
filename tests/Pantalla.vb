''' <summary>
''' Drives the program's own screens from the tests: its default form instances, the Leave event of
''' a box, and the message boxes that a handler opens.
''' </summary>
Module Pantalla
    Friend ReadOnly Property Forms As JALTAVO.My.MyProject.MyForms
        Get
            Return JALTAVO.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Disposes every default form instance, so each test starts from fresh screens.
    ''' </summary>
    Friend Sub Reiniciar()
        For Each forma In Forms.GetType().GetProperties()
            forma.SetValue(Forms, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Leaves a box with the given text, through the form's own Leave handler.
    ''' </summary>
    Friend Sub Salir_de(ByVal caja As TextBox, ByVal texto As String)
        caja.Text = texto
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(caja, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action, closing each message box it opens, and returns their texts in order.
    ''' </summary>
    Friend Function Mensajes(ByVal accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Using reloj As New Timer With {.Interval = 50}
            AddHandler reloj.Tick,
                Sub()
                    For Each abierta As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If abierta.GetType().Name.Contains("MessageBoxForm") AndAlso abierta.Visible Then
                            textos.Add(CStr(abierta.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(abierta)))
                            abierta.DialogResult = DialogResult.OK
                        End If
                    Next
                End Sub
            reloj.Start()
            accion()
        End Using
        Return textos
    End Function
End Module
