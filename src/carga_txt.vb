''' <summary>
''' Loads two space-separated tables from fixed files under C:\SCMC into grids on the parametros
''' form. It also rebuilds the beneficiary grid on Datosgen from the dependant forms, chosen by
''' primas.compfamiliar(). c_inpc and c_udi parse the same way: the first line's tokens name
''' DataTable columns, and each token on later lines becomes its own grid row, cut apart by
''' character position. The DataTable only holds cells and never receives rows. Each loader clears
''' its grid first and reports any exception as a missing file. c_ben copies whatever the dependant
''' forms' controls hold when it is called.
''' </summary>
Module carga_txt
    ''' <summary>
    ''' Fills parametros.DataGridView2 with two cells per token: the first four characters, then
    ''' everything from the sixth on, skipping the fifth character as a separator.
    ''' </summary>
    Sub c_inpc()

        Dim tab As New DataTable("MyTable")
        Dim row As DataRow
        parametros.DataGridView2.Rows.Clear()
        Dim x As Integer
        Dim y As Integer
        Dim campos() As String

        Try


            Using myp As New Microsoft.VisualBasic.FileIO.TextFieldParser("C:\SCMC\INPC.txt")
                ' The header is split on single spaces without dropping empty entries, so doubled
                ' spaces add columns. The header's column count caps how many tokens a later line
                ' may hold, because writing row(x) past it throws and lands in the catch.
                campos = myp.ReadLine.Split(New Char() {" "c})
                For x = 0 To campos.Length - 1
                    tab.Columns.Add(New DataColumn(campos(x)))
                Next

                While Not myp.EndOfData
                    ' Data lines drop empty entries, so any run of spaces separates tokens.
                    campos = myp.ReadLine.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    row = tab.NewRow
                    For x = 0 To campos.Length - 1

                        row(x) = campos(x)


                        y = Len(row(x))

                        ' Mid clamps a length that runs past the end, so y - 4 just takes the
                        ' rest. For example, "2020,105.9" (length 10) gives "2020" and
                        ' Mid(...,6,6) = "105.9". A token shorter than four characters makes the
                        ' length negative, which raises and is reported as a missing file.
                        parametros.DataGridView2.Rows.Add(Mid(row(x), 1, 4), Mid(row(x), 6, y - 4))


                    Next

                End While
                myp.Close()
            End Using
        Catch ex As Exception
            ' Any failure shows this message, including bad content in a file that exists, and
            ' rows added before the failure stay in the grid.
            MsgBox("Falta agregar archivo INPC.txt en C:\SCMC")
        End Try


    End Sub
    ''' <summary>
    ''' Fills parametros.DataGridView1 with three cells per token: four characters, a one- or
    ''' two-character middle part, and the remainder after the comma that follows it.
    ''' </summary>
    Sub c_udi()
        Dim tam_c As Integer
        Dim tab As New DataTable("MyTable")
        Dim row As DataRow
        parametros.DataGridView1.Rows.Clear()
        Dim x As Integer
        Dim campos() As String

        Try


            Using myp As New Microsoft.VisualBasic.FileIO.TextFieldParser("C:\SCMC\UDI.txt")
                campos = myp.ReadLine.Split(New Char() {" "c})
                For x = 0 To campos.Length - 1
                    tab.Columns.Add(New DataColumn(campos(x)))
                Next

                While Not myp.EndOfData
                    campos = myp.ReadLine.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    row = tab.NewRow
                    For x = 0 To campos.Length - 1

                        row(x) = campos(x)


                        ' The sixth character sets the middle width. A comma there means the
                        ' middle is position 5 alone; otherwise it spans positions 5 and 6, with
                        ' the comma expected at 7.
                        If Mid(row(x), 6, 1) = "," Then
                            tam_c = 1
                        Else
                            tam_c = 2
                        End If

                        ' For "20201,6.12" (length 10), tam_c is 1, giving "2020", "1" and
                        ' Mid(from 7, length 7) = "6.12". For "202012,6.12", tam_c is 2, giving
                        ' "2020", "12" and "6.12" from position 8. The third length overshoots and
                        ' Mid clamps it.
                        parametros.DataGridView1.Rows.Add(Mid(row(x), 1, 4), Mid(row(x), 5, tam_c), Mid(row(x), 5 + tam_c + 1, Len(row(x)) - 5 + tam_c + 1))


                    Next

                End While
                myp.Close()
            End Using
        Catch ex As Exception
            ' Reports failures the same way c_inpc does.
            MsgBox("Falta agregar archivo UDI.txt en C:\SCMC")
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds Datosgen.DataGrid_ben from the spouse, child and ascendant forms. The arrays are
    ''' used from index 1, so x matches the row number and index 0 stays unused.
    ''' </summary>
    Sub c_ben()
        Dim x As Integer
        Dim nombre(6) As String
        Dim fnacimiento(6) As String
        Dim sexo(6) As String
        Dim fid(6) As String
        Dim fin_de_semestre(6) As String
        ' Only case 1 (spouse plus children) adds one row beyond primas.numbeneficiarios().
        Dim eadd_ben As Integer
        If primas.compfamiliar() = 1 Then
            eadd_ben = 1
        Else
            eadd_ben = 0
        End If
        Datosgen.DataGrid_ben.Rows.Clear()
        ' compfamiliar() is called again for each branch, so it must return the same value each
        ' time. In case 1 the spouse sits at index 1 and Hijo1 to Hijo5 at indexes 2 to 6.
        If primas.compfamiliar() = 1 Then
            nombre(1) = "Conyuge"
            nombre(2) = "Hijo"
            nombre(3) = "Hijo"
            nombre(4) = "Hijo"
            nombre(5) = "Hijo"
            nombre(6) = "Hijo"

            fnacimiento(1) = Conyuge.fnac_con.Text
            fnacimiento(2) = Hijo1.fnac_hi1.Text
            fnacimiento(3) = Hijo2.fnac_hi2.Text
            fnacimiento(4) = hijo3.fnac_hi3.Text
            fnacimiento(5) = hijo4.fnac_hi4.Text
            fnacimiento(6) = Hijo5.fnac_hi5.Text

            If Conyuge.Femenino.Checked = True Then
                sexo(1) = "Femenino"
            Else
                sexo(1) = "Masculino"
            End If
            If Hijo1.Femenino.Checked = True Then
                sexo(2) = "Femenino"
            Else
                sexo(2) = "Masculino"
            End If
            If Hijo2.Femenino.Checked = True Then
                sexo(3) = "Femenino"
            Else
                sexo(3) = "Masculino"
            End If
            If hijo3.Femenino.Checked = True Then
                sexo(4) = "Femenino"
            Else
                sexo(4) = "Masculino"
            End If
            If hijo4.Femenino.Checked = True Then
                sexo(5) = "Femenino"
            Else
                sexo(5) = "Masculino"
            End If
            If Hijo5.Femenino.Checked = True Then
                sexo(6) = "Femenino"
            Else
                sexo(6) = "Masculino"
            End If

            fid(1) = Conyuge.fid_con.Text
            fid(2) = Hijo1.fid_hi1.Text
            fid(3) = Hijo2.fid_hi2.Text
            fid(4) = hijo3.fid_hi3.Text
            fid(5) = hijo4.fid_hi4.Text
            fid(6) = Hijo5.fid_hi5.Text

            ' The spouse always gets "No"; only the children read their Si checkbox.
            fin_de_semestre(1) = "No"
            If Hijo1.Si.Checked = True Then
                fin_de_semestre(2) = "Si"
            Else
                fin_de_semestre(2) = "No"
            End If
            If Hijo2.Si.Checked = True Then
                fin_de_semestre(3) = "Si"
            Else
                fin_de_semestre(3) = "No"
            End If
            If hijo3.Si.Checked = True Then
                fin_de_semestre(4) = "Si"
            Else
                fin_de_semestre(4) = "No"
            End If
            If hijo4.Si.Checked = True Then
                fin_de_semestre(5) = "Si"
            Else
                fin_de_semestre(5) = "No"
            End If
            If Hijo5.Si.Checked = True Then
                fin_de_semestre(6) = "Si"
            Else
                fin_de_semestre(6) = "No"
            End If
        ElseIf primas.compfamiliar() = 2 Then
            nombre(1) = "Conyuge"
            fnacimiento(1) = Conyuge.fnac_con.Text
            If Conyuge.Femenino.Checked = True Then
                sexo(1) = "Femenino"
            Else
                sexo(1) = "Masculino"
            End If

            fid(1) = Conyuge.fid_con.Text
            fin_de_semestre(1) = "No"

        ElseIf primas.compfamiliar() = 3 Then
            nombre(1) = "Hijo"
            nombre(2) = "Hijo"
            nombre(3) = "Hijo"
            nombre(4) = "Hijo"
            nombre(5) = "Hijo"

            fnacimiento(1) = Hijo1.fnac_hi1.Text
            fnacimiento(2) = Hijo2.fnac_hi2.Text
            fnacimiento(3) = hijo3.fnac_hi3.Text
            fnacimiento(4) = hijo4.fnac_hi4.Text
            fnacimiento(5) = Hijo5.fnac_hi5.Text

            If Hijo1.Femenino.Checked = True Then
                sexo(1) = "Femenino"
            Else
                sexo(1) = "Masculino"
            End If
            If Hijo2.Femenino.Checked = True Then
                sexo(2) = "Femenino"
            Else
                sexo(2) = "Masculino"
            End If
            If hijo3.Femenino.Checked = True Then
                sexo(3) = "Femenino"
            Else
                sexo(3) = "Masculino"
            End If
            If hijo4.Femenino.Checked = True Then
                sexo(4) = "Femenino"
            Else
                sexo(4) = "Masculino"
            End If
            If Hijo5.Femenino.Checked = True Then
                sexo(5) = "Femenino"
            Else
                sexo(5) = "Masculino"
            End If

            fid(1) = Hijo1.fid_hi1.Text
            fid(2) = Hijo2.fid_hi2.Text
            fid(3) = hijo3.fid_hi3.Text
            fid(4) = hijo4.fid_hi4.Text
            fid(5) = Hijo5.fid_hi5.Text

            If Hijo1.Si.Checked = True Then
                fin_de_semestre(1) = "Si"
            Else
                fin_de_semestre(1) = "No"
            End If
            If Hijo2.Si.Checked = True Then
                fin_de_semestre(2) = "Si"
            Else
                fin_de_semestre(2) = "No"
            End If
            If hijo3.Si.Checked = True Then
                fin_de_semestre(3) = "Si"
            Else
                fin_de_semestre(3) = "No"
            End If
            If hijo4.Si.Checked = True Then
                fin_de_semestre(4) = "Si"
            Else
                fin_de_semestre(4) = "No"
            End If
            If Hijo5.Si.Checked = True Then
                fin_de_semestre(5) = "Si"
            Else
                fin_de_semestre(5) = "No"
            End If

        ElseIf primas.compfamiliar() = 4 Then
            nombre(1) = "Ascendiente"
            nombre(2) = "Ascendiente"

            fnacimiento(1) = ascendiente1.fnac_as1.Text
            fnacimiento(2) = ascendiente2.fnac_as2.Text
            If ascendiente1.Femenino.Checked = True Then
                sexo(1) = "Femenino"
            Else
                sexo(1) = "Masculino"
            End If
            If ascendiente2.Femenino.Checked = True Then
                sexo(2) = "Femenino"
            Else
                sexo(2) = "Masculino"
            End If

            fid(1) = ascendiente1.fid_as1.Text
            fid(2) = ascendiente2.fid_as2.Text

            fin_de_semestre(1) = "No"
            fin_de_semestre(2) = "No"

        Else
            ' Any other value blanks the text arrays, but nombre stays Nothing, so the name cell
            ' comes out empty.
            For x = 1 To 6
                fnacimiento(x) = ""
                sexo(x) = ""
                fid(x) = ""
                fin_de_semestre(x) = ""


            Next
        End If
        ' A bound above 6 indexes past the arrays and throws, with no catch here. Indexes the
        ' branch never filled add rows of Nothing. For example, case 1 with numbeneficiarios() = 2
        ' loops x = 1 to 3, giving rows for Conyuge, Hijo1 and Hijo2.
        For x = 1 To primas.numbeneficiarios() + eadd_ben
            ' The last cell repeats the compfamiliar() code on every row.
            Datosgen.DataGrid_ben.Rows.Add(nombre(x), fnacimiento(x), sexo(x), fid(x), fin_de_semestre(x), primas.compfamiliar)
        Next

    End Sub
End Module
