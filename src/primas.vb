''' <summary>
''' Computes premium amounts for a pension holder and their family group from live form state:
''' dates, sex, family type and basis options are read from Datosgen and the per-member forms
''' (Conyuge, Hijo1..Hijo5, ascendiente1..2) on every call, and nothing is cached. The age, table
''' and eshijo helpers feed kpy_ne and krx, which build survival probabilities from the unshown
''' qx_m, qx_D, qx_hgf and qrx. Convolucion combines several members' survival probabilities into
''' the probability that exactly j of them survive. The annuity and insurance sums (äy_ne, äx_hijos,
''' Ax_sgf, Ax_hijos, pbsih) are discounted with tasac() and combined into the rounded premiums
''' pbrcv, pbss and pbsih, which the PN_ functions scale by fi and facbi of the Proceso date.
''' añomejora can rewrite two Datosgen text boxes each time it runs when fofert_rva is checked, so
''' every calculation that calls it also touches the form.
''' </summary>
Module primas
    ''' <summary>
    ''' Maps the family-type radio buttons to a code from 1 to 5, testing them in order so the first
    ''' checked one wins; if none is checked no branch assigns and the Integer default 0 is
    ''' returned, which every caller treats as matching no family type.
    ''' </summary>
    Function compfamiliar() As Integer
        If Datosgen.Pensionado_con_conyuge_e_hijos.Checked = True Then
            compfamiliar = 1
        ElseIf Datosgen.Pensionado_con_conyuge.Checked = True Then
            compfamiliar = 2
        ElseIf Datosgen.Pensionado_con_hijos.Checked = True Then
            compfamiliar = 3
        ElseIf Datosgen.Pensionado_con_ascendientes.Checked = True Then
            compfamiliar = 4
        ElseIf Datosgen.Pensionado_solo.Checked = True Then
            compfamiliar = 5
        End If
    End Function

    ''' <summary>
    ''' Counts the members after the holder whose ages are at most 110, using the 111 sentinel that
    ''' the edad_ functions return for an empty birth date. Slots are counted only from the first
    ''' onward without gaps, so with children 1 and 3 filled but 2 empty the result is 1. Any path
    ''' that assigns nothing, such as type 4 with the first ascendant empty, returns 0.
    ''' </summary>
    Function numbeneficiarios() As Integer
        If compfamiliar() = 5 Then
            numbeneficiarios = 0
        ElseIf compfamiliar() = 4 Then
            ' For type 4 the second ascendant only counts when the first is present; a lone second
            ' ascendant gives 0.
            If edad_as1() <= 110 And edad_as2() <= 110 Then
                numbeneficiarios = 2
            ElseIf edad_as1() <= 110 Then
                numbeneficiarios = 1
            End If
        ElseIf compfamiliar() = 3 Then
            ' Tests the longest run of children first so the first true branch gives the count of
            ' leading filled slots, from 5 down to 1.
            If edad_hi1() <= 110 And edad_hi2() <= 110 And edad_hi3() <= 110 And edad_hi4() <= 110 And edad_hi5() <= 110 Then
                numbeneficiarios = 5
            ElseIf edad_hi1() <= 110 And edad_hi2() <= 110 And edad_hi3() <= 110 And edad_hi4() <= 110 Then
                numbeneficiarios = 4
            ElseIf edad_hi1() <= 110 And edad_hi2() <= 110 And edad_hi3() <= 110 Then
                numbeneficiarios = 3
            ElseIf edad_hi1() <= 110 And edad_hi2() <= 110 Then
                numbeneficiarios = 2
            ElseIf edad_hi1() <= 110 Then
                numbeneficiarios = 1
            End If
        ElseIf compfamiliar() = 2 Then
            If edad_con() <= 110 Then
                numbeneficiarios = 1
            End If
        ElseIf compfamiliar() = 1 Then
            ' For type 1 the spouse must be present, but only the children are counted: spouse
            ' plus two children gives 2. Ax_hijos adds one back for the spouse, while kphijos and
            ' Convolucion use this count as the number of children.
            If edad_con() <= 110 And edad_hi1() <= 110 And edad_hi2() <= 110 And edad_hi3() <= 110 And edad_hi4() <= 110 And edad_hi5() <= 110 Then
                numbeneficiarios = 5
            ElseIf edad_con() <= 110 And edad_hi1() <= 110 And edad_hi2() <= 110 And edad_hi3() <= 110 And edad_hi4() <= 110 Then
                numbeneficiarios = 4
            ElseIf edad_con() <= 110 And edad_hi1() <= 110 And edad_hi2() <= 110 And edad_hi3() <= 110 Then
                numbeneficiarios = 3
            ElseIf edad_con() <= 110 And edad_hi1() <= 110 And edad_hi2() <= 110 Then
                numbeneficiarios = 2
            ElseIf edad_con() <= 110 And edad_hi1() <= 110 Then
                numbeneficiarios = 1
            End If
        End If
    End Function
    ''' <summary>
    ''' Whole years completed from fecha_nac to fecha_val. Example: born 15 Mar 1980, valued 10 Mar
    ''' 2020, same month with birth day later, so 2020 - 1980 - 1 = 39; on 15 Mar 2020 it would be
    ''' 40. Both parameters are ByRef but are only read.
    ''' </summary>
    Function edad(ByRef fecha_val As Date, ByRef fecha_nac As Date) As Integer
        If Month(fecha_nac) < Month(fecha_val) Then
            edad = Year(fecha_val) - Year(fecha_nac)
        ElseIf Month(fecha_nac) = Month(fecha_val) And Day(fecha_nac) <= Day(fecha_val) Then
            edad = Year(fecha_val) - Year(fecha_nac)
        ElseIf Month(fecha_nac) = Month(fecha_val) And Day(fecha_nac) > Day(fecha_val) Then
            edad = Year(fecha_val) - Year(fecha_nac) - 1
        Else
            ' Reached when the birth month is later in the year than the valuation month, so the
            ' birthday has not yet come.
            edad = Year(fecha_val) - Year(fecha_nac) - 1
        End If
    End Function
    
    ''' <summary>
    ''' Gives the year passed as año_mejora to the survival functions. Assigning
    ''' Datosgen.foferta.Text to a Date uses Visual Basic's culture-dependent string conversion and
    ''' throws InvalidCastException on text that does not parse as a date.
    ''' </summary>
    Function añomejora() As Integer
        Dim vig_f As Date
        Dim fproceso As Date
        Dim val_fp As Date

       
        vig_f = Datosgen.foferta.Text

        If Datosgen.fofert_rva.Checked = False Then
            ' Offer dates from February 2010 onward use their own year; earlier ones are clamped
            ' to 2009, so 15 Jan 2010 gives 2009 while 1 Feb 2010 gives 2010.
            If Year(vig_f) >= 2011 Or (Year(vig_f) = 2010 And Month(vig_f) >= 2) Then
                añomejora = Year(vig_f)
            Else : añomejora = 2009
            End If
        ElseIf Datosgen.fofert_rva.Checked = True Then
            Dim val_ng As Integer
            'Copiar la fecha de valuación y la fecha de proceso.
            val_ng = Year(vig_f)
            val_fp = Datosgen.F_val.Text
            fproceso = Datosgen.Proceso.Text
            Dim edad_val As Integer
            ' The argument order makes Proceso the start date and F_val the end date, so the
            ' result is the number of whole years from Proceso to F_val.
            edad_val = edad(val_fp, fproceso)
            ' Writes the parsed dates back into the text boxes, which replaces their text with the
            ' Date's string form; this runs on every call made while fofert_rva is checked.
            Datosgen.Proceso.Text = fproceso
            Datosgen.F_val.Text = val_fp
            ' Example: offer year 2015, Proceso 1 Jun 2018 and F_val 31 May 2020 give 1 whole
            ' year, so the result is 2016.
            añomejora = val_ng + edad_val
        End If
    End Function
 
    ''' <summary>
    ''' Holder's age at the Proceso date, calculated again from the text boxes on each call.
    ''' </summary>
    Function edadt() As Integer
        Dim proc As Date
        Dim fnac As Date
        proc = Datosgen.Proceso.Text
        fnac = Datosgen.fnactitular.Text
        edadt = edad(proc, fnac)
    End Function
    ''' <summary>
    ''' An empty birth date gives 111, one above the 110 ceiling that numbeneficiarios, kpy_ne and
    ''' the annuity loops test, so an absent member counts as neither present nor alive.
    ''' </summary>
    Function edad_con() As Integer
        If Conyuge.fnac_con.Text = "" Then
            edad_con = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = Conyuge.fnac_con.Text
            edad_con = edad(proc, fnac)
        End If
    End Function

    ''' <summary>
    ''' Same sentinel pattern as edad_con, applied to the first child's form; the other child and
    ''' ascendant functions repeat it for their own forms.
    ''' </summary>
    Function edad_hi1() As Integer
        If Hijo1.fnac_hi1.Text = "" Then
            edad_hi1 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = Hijo1.fnac_hi1.Text
            edad_hi1 = edad(proc, fnac)
        End If
    End Function
    Function edad_hi2() As Integer
        If Hijo2.fnac_hi2.Text = "" Then
            edad_hi2 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = Hijo2.fnac_hi2.Text
            edad_hi2 = edad(proc, fnac)
        End If
    End Function
    
    Function edad_hi3() As Integer
        If hijo3.fnac_hi3.Text = "" Then
            edad_hi3 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = hijo3.fnac_hi3.Text
            edad_hi3 = edad(proc, fnac)
        End If
    End Function
    Function edad_hi4() As Integer
        If hijo4.fnac_hi4.Text = "" Then
            edad_hi4 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = hijo4.fnac_hi4.Text
            edad_hi4 = edad(proc, fnac)
        End If
    End Function
    Function edad_hi5() As Integer
        If Hijo5.fnac_hi5.Text = "" Then
            edad_hi5 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = Hijo5.fnac_hi5.Text
            edad_hi5 = edad(proc, fnac)
        End If
    End Function
    Function edad_as1() As Integer
        If ascendiente1.fnac_as1.Text = "" Then
            edad_as1 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = ascendiente1.fnac_as1.Text
            edad_as1 = edad(proc, fnac)
        End If
    End Function
    Function edad_as2() As Integer
        If ascendiente2.fnac_as2.Text = "" Then
            edad_as2 = 111
        Else
            Dim proc, fnac As Date
            proc = Datosgen.Proceso.Text
            fnac = ascendiente2.fnac_as2.Text
            edad_as2 = edad(proc, fnac)
        End If
    End Function
    ''' <summary>
    ''' The rate box holds a percentage, so "4.5" becomes 0.045. The text is converted implicitly,
    ''' so a non-numeric value throws.
    ''' </summary>
    Function tasac() As Double
        tasac = Datosgen.tasasub.Text / 100
    End Function

    ''' <summary>
    ''' Picks the holder's table name from the RV, state, sex and capital/estatutarias options. Each
    ''' If chain ends in an Else, so a name is returned even when the matching radio buttons are
    ''' unchecked.
    ''' </summary>
    Function tablat() As String
        If Datosgen.RV.Checked = True Then
            If Datosgen.Activo.Checked = True Then
                If Datosgen.Masculino.Checked = True And Datosgen.capital.Checked = True Then
                    tablat = "EMSSAH-CMG-09"
                ElseIf Datosgen.Masculino.Checked = True And Datosgen.estatutarias.Checked = True Then
                    tablat = "EMSSAH-09"
                ElseIf Datosgen.Femenino.Checked = True And Datosgen.capital.Checked = True Then
                    tablat = "EMSSAM-CMG-09"
                Else
                    tablat = "EMSSAM-09"
                End If
            ElseIf Datosgen.Invalido.Checked = True Then
                If Datosgen.capital.Checked = True Then
                    tablat = "EMSSInv-MIRORIO-CMG-2012"
                Else
                    tablat = "EMSSInv-MIRORIO-2012"
                End If
            ElseIf Datosgen.Incapacitado.Checked = True And Datosgen.capital.Checked = True Then
                tablat = "EMSSInc-MIRORIO-CMG-2012"
            Else
                tablat = "EMSSInc-MIRORIO-2012"
            End If
        Else
            If Datosgen.capital.Checked = True And Datosgen.Masculino.Checked = True Then
                tablat = "EMSSRPSSH-CMG-09"
            ElseIf Datosgen.capital.Checked = True And Datosgen.Femenino.Checked = True Then
                tablat = "EMSSRPSSM-CMG-09"
            ElseIf Datosgen.estatutarias.Checked = True And Datosgen.Masculino.Checked = True Then
                tablat = "EMSSRPSSH-09"
            Else
                tablat = "EMSSRPSSM-09"
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns an empty string when no sex or no basis is checked. kpy_ne matches that name to none
    ''' of its four fixed names, so for eshijo 2 it reaches the qrx branch.
    ''' </summary>
    Function tabla_con() As String
        If Conyuge.Masculino.Checked = True And Datosgen.capital.Checked = True Then
            tabla_con = "EMSSAH-CMG-09"
        ElseIf Conyuge.Masculino.Checked = True And Datosgen.estatutarias.Checked = True Then
            tabla_con = "EMSSAH-09"
        ElseIf Conyuge.Femenino.Checked = True And Datosgen.capital.Checked = True Then
            tabla_con = "EMSSAM-CMG-09"
        ElseIf Conyuge.Femenino.Checked = True And Datosgen.estatutarias.Checked = True Then
            tabla_con = "EMSSAM-09"
        Else : tabla_con = ""
        End If
    End Function
    ''' <summary>
    ''' Child tables depend on the no/Si options: no picks a sex-specific table, Si picks one of the
    ''' two MIRORIO-2012 names regardless of sex, and an empty string is returned if neither option
    ''' (or no basis) is checked. tabla_hi2 to tabla_hi5 repeat this for their own forms.
    ''' </summary>
    Function tabla_hi1() As String
        If Hijo1.Masculino.Checked = True And Datosgen.capital.Checked = True And Hijo1.no.Checked = True Then
            tabla_hi1 = "EMSSAH-CMG-09"
        ElseIf Hijo1.Masculino.Checked = True And Datosgen.estatutarias.Checked = True And Hijo1.no.Checked = True Then
            tabla_hi1 = "EMSSAH-09"
        ElseIf Hijo1.Femenino.Checked = True And Datosgen.capital.Checked = True And Hijo1.no.Checked = True Then
            tabla_hi1 = "EMSSAM-CMG-09"
        ElseIf Hijo1.Femenino.Checked = True And Datosgen.estatutarias.Checked = True And Hijo1.no.Checked = True Then
            tabla_hi1 = "EMSSAM-09"
        ElseIf Datosgen.capital.Checked = True And Hijo1.Si.Checked = True Then
            tabla_hi1 = "EMSSInv-MIRORIO-CMG-2012"
        ElseIf Datosgen.estatutarias.Checked = True And Hijo1.Si.Checked = True Then
            tabla_hi1 = "EMSSInv-MIRORIO-2012"
        Else : tabla_hi1 = ""
        End If
    End Function
    Function tabla_hi2() As String
        If Hijo2.Masculino.Checked = True And Datosgen.capital.Checked = True And Hijo2.no.Checked = True Then
            tabla_hi2 = "EMSSAH-CMG-09"
        ElseIf Hijo2.Masculino.Checked = True And Datosgen.estatutarias.Checked = True And Hijo2.no.Checked = True Then
            tabla_hi2 = "EMSSAH-09"
        ElseIf Hijo2.Femenino.Checked = True And Datosgen.capital.Checked = True And Hijo2.no.Checked = True Then
            tabla_hi2 = "EMSSAM-CMG-09"
        ElseIf Hijo2.Femenino.Checked = True And Datosgen.estatutarias.Checked = True And Hijo2.no.Checked = True Then
            tabla_hi2 = "EMSSAM-09"
        ElseIf Datosgen.capital.Checked = True And Hijo2.Si.Checked = True Then
            tabla_hi2 = "EMSSInv-MIRORIO-CMG-2012"
        ElseIf Datosgen.estatutarias.Checked = True And Hijo2.Si.Checked = True Then
            tabla_hi2 = "EMSSInv-MIRORIO-2012"
        Else : tabla_hi2 = ""
        End If
    End Function
    Function tabla_hi3() As String
        If hijo3.Masculino.Checked = True And Datosgen.capital.Checked = True And hijo3.no.Checked = True Then
            tabla_hi3 = "EMSSAH-CMG-09"
        ElseIf hijo3.Masculino.Checked = True And Datosgen.estatutarias.Checked = True And hijo3.no.Checked = True Then
            tabla_hi3 = "EMSSAH-09"
        ElseIf hijo3.Femenino.Checked = True And Datosgen.capital.Checked = True And hijo3.no.Checked = True Then
            tabla_hi3 = "EMSSAM-CMG-09"
        ElseIf hijo3.Femenino.Checked = True And Datosgen.estatutarias.Checked = True And hijo3.no.Checked = True Then
            tabla_hi3 = "EMSSAM-09"
        ElseIf Datosgen.capital.Checked = True And hijo3.Si.Checked = True Then
            tabla_hi3 = "EMSSInv-MIRORIO-CMG-2012"
        ElseIf Datosgen.estatutarias.Checked = True And hijo3.Si.Checked = True Then
            tabla_hi3 = "EMSSInv-MIRORIO-2012"
        Else : tabla_hi3 = ""
        End If
    End Function
    Function tabla_hi4() As String
        If hijo4.Masculino.Checked = True And Datosgen.capital.Checked = True And hijo4.no.Checked = True Then
            tabla_hi4 = "EMSSAH-CMG-09"
        ElseIf hijo4.Masculino.Checked = True And Datosgen.estatutarias.Checked = True And hijo4.no.Checked = True Then
            tabla_hi4 = "EMSSAH-09"
        ElseIf hijo4.Femenino.Checked = True And Datosgen.capital.Checked = True And hijo4.no.Checked = True Then
            tabla_hi4 = "EMSSAM-CMG-09"
        ElseIf hijo4.Femenino.Checked = True And Datosgen.estatutarias.Checked = True And hijo4.no.Checked = True Then
            tabla_hi4 = "EMSSAM-09"
        ElseIf Datosgen.capital.Checked = True And hijo4.Si.Checked = True Then
            tabla_hi4 = "EMSSInv-MIRORIO-CMG-2012"
        ElseIf Datosgen.estatutarias.Checked = True And hijo4.Si.Checked = True Then
            tabla_hi4 = "EMSSInv-MIRORIO-2012"
        Else : tabla_hi4 = ""
        End If
    End Function
    Function tabla_hi5() As String
        If Hijo5.Masculino.Checked = True And Datosgen.capital.Checked = True And Hijo5.no.Checked = True Then
            tabla_hi5 = "EMSSAH-CMG-09"
        ElseIf Hijo5.Masculino.Checked = True And Datosgen.estatutarias.Checked = True And Hijo5.no.Checked = True Then
            tabla_hi5 = "EMSSAH-09"
        ElseIf Hijo5.Femenino.Checked = True And Datosgen.capital.Checked = True And Hijo5.no.Checked = True Then
            tabla_hi5 = "EMSSAM-CMG-09"
        ElseIf Hijo5.Femenino.Checked = True And Datosgen.estatutarias.Checked = True And Hijo5.no.Checked = True Then
            tabla_hi5 = "EMSSAM-09"
        ElseIf Datosgen.capital.Checked = True And Hijo5.Si.Checked = True Then
            tabla_hi5 = "EMSSInv-MIRORIO-CMG-2012"
        ElseIf Datosgen.estatutarias.Checked = True And Hijo5.Si.Checked = True Then
            tabla_hi5 = "EMSSInv-MIRORIO-2012"
        Else : tabla_hi5 = ""
        End If
    End Function
    ''' <summary>
    ''' Unlike tabla_as2, the first ascendant falls back to the holder's table from tablat() when
    ''' its sex or the basis is unset.
    ''' </summary>
    Function tabla_as1() As String
        If ascendiente1.Masculino.Checked = True And Datosgen.capital.Checked = True Then
            tabla_as1 = "EMSSAH-CMG-09"
        ElseIf ascendiente1.Masculino.Checked = True And Datosgen.estatutarias.Checked = True Then
            tabla_as1 = "EMSSAH-09"
        ElseIf ascendiente1.Femenino.Checked = True And Datosgen.capital.Checked = True Then
            tabla_as1 = "EMSSAM-CMG-09"
        ElseIf ascendiente1.Femenino.Checked = True And Datosgen.estatutarias.Checked = True Then
            tabla_as1 = "EMSSAM-09"
        Else : tabla_as1 = tablat()
        End If
    End Function

    Function tabla_as2() As String
        If ascendiente2.Masculino.Checked = True And Datosgen.capital.Checked = True Then
            tabla_as2 = "EMSSAH-CMG-09"
        ElseIf ascendiente2.Masculino.Checked = True And Datosgen.estatutarias.Checked = True Then
            tabla_as2 = "EMSSAH-09"
        ElseIf ascendiente2.Femenino.Checked = True And Datosgen.capital.Checked = True Then
            tabla_as2 = "EMSSAM-CMG-09"
        ElseIf ascendiente2.Femenino.Checked = True And Datosgen.estatutarias.Checked = True Then
            tabla_as2 = "EMSSAM-09"
        Else : tabla_as2 = ""
        End If
    End Function
    ''' <summary>
    ''' The eshijo codes steer kpy_ne and Ax_hijos: 2 is used for the holder, spouse and ascendants,
    ''' while children get 1 or 0 from eshijo_hi1 to eshijo_hi5.
    ''' </summary>
    Function eshijot() As Integer
        eshijot = 2
    End Function

    Function eshijo_con() As Integer
        eshijo_con = 2
    End Function
    Function eshijo_as1() As Integer
        eshijo_as1 = 2
    End Function
    Function eshijo_as2() As Integer
        eshijo_as2 = 2
    End Function
    ''' <summary>
    ''' 1 when the no option is checked and 0 otherwise, including when neither option is checked;
    ''' code 1 sends kpy_ne down the branch with the age-25 cut-off.
    ''' </summary>
    Function eshijo_hi1() As Integer
        If Hijo1.no.Checked = True Then
            eshijo_hi1 = 1
        Else
            eshijo_hi1 = 0
        End If
    End Function
    Function eshijo_hi2() As Integer
        If Hijo2.no.Checked = True Then
            eshijo_hi2 = 1
        Else
            eshijo_hi2 = 0
        End If
    End Function
    Function eshijo_hi3() As Integer
        If hijo3.no.Checked = True Then
            eshijo_hi3 = 1
        Else
            eshijo_hi3 = 0
        End If
    End Function
    Function eshijo_hi4() As Integer
        If hijo4.no.Checked = True Then
            eshijo_hi4 = 1
        Else
            eshijo_hi4 = 0
        End If
    End Function
    Function eshijo_hi5() As Integer
        If Hijo5.no.Checked = True Then
            eshijo_hi5 = 1
        Else
            eshijo_hi5 = 0
        End If
    End Function
    ''' <summary>
    ''' Probability of surviving the k years that end at age edad, so callers pass the starting age
    ''' plus k. Example: edad 42 and k 2 multiply (1 - q) at ages 40 and 41, passing the year
    ''' offsets 0 and 1 as the last argument of the q function. k 0 gives 1. An eshijo value outside
    ''' 0, 1 and 2 matches no branch and returns 0.
    ''' </summary>
    Function kpy_ne(ByRef año_mejora As Integer, ByRef edad As Integer, ByRef tabla_mortalidad As String, ByRef k As Integer, ByRef eshijo As Integer, ByRef esqxhgf As Integer) As Double
        Dim kpy, kpya As Double
        Dim i As Integer
        ' And binds tighter than Or in Visual Basic, so this reads as eshijo 2 with any one of the
        ' four listed table names.
        If eshijo = 2 And tabla_mortalidad = "EMSSAH-09" Or eshijo = 2 And tabla_mortalidad = "EMSSAM-09" Or eshijo = 2 And tabla_mortalidad = "EMSSAH-CMG-09" Or eshijo = 2 And tabla_mortalidad = "EMSSAM-CMG-09" Then
            If edad <= 110 Then
                If k = 0 Then
                    kpy_ne = 1
                Else
                    kpya = 1
                    For i = 0 To k - 1
                        ' kpya carries the running product from year to year, so each step
                        ' multiplies in one more year's survival.
                        kpy = kpya * (1 - qx_m(año_mejora, edad - k + i, tabla_mortalidad, i))
                        kpya = kpy
                    Next i
                    kpy_ne = kpy
                End If
            Else
                kpy_ne = 0
            End If
        ElseIf eshijo = 1 Then
            ' The child branch requires an end age below 25, so survival to 25 or beyond is 0.
            ' esqxhgf picks qx_hgf when non-zero and qx_D when 0.
            If edad < 25 Then
                If k = 0 Then
                    kpy_ne = 1
                Else
                    kpya = 1
                    For i = 0 To k - 1
                        If esqxhgf = 0 Then
                            kpy = kpya * (1 - qx_D(año_mejora, edad - k + i, tabla_mortalidad, i))
                        Else : kpy = kpya * (1 - qx_hgf(año_mejora, edad - k + i, tabla_mortalidad, i))
                        End If

                        kpya = kpy
                    Next i
                    kpy_ne = kpy
                End If
            Else
                kpy_ne = 0
            End If
        ElseIf eshijo = 0 And tabla_mortalidad <> "EMSSAH-09" Or eshijo = 0 And tabla_mortalidad <> "EMSSAM-09" Or eshijo = 0 And tabla_mortalidad <> "EMSSAH-CMG-09" Or eshijo = 0 And tabla_mortalidad <> "EMSSAM-CMG-09" Then
            If edad <= 110 Then
                If k = 0 Then
                    kpy_ne = 1
                Else
                    kpya = 1
                    For i = 0 To k - 1
                        kpy = kpya * (1 - qrx(edad - k + i, tabla_mortalidad))
                        kpya = kpy
                    Next i
                    kpy_ne = kpy
                End If
            Else
                kpy_ne = 0
            End If
        ElseIf eshijo = 2 And tabla_mortalidad <> "EMSSAH-09" Or eshijo = 2 And tabla_mortalidad <> "EMSSAM-09" Or eshijo = 2 And tabla_mortalidad <> "EMSSAH-CMG-09" Or eshijo = 2 And tabla_mortalidad <> "EMSSAM-CMG-09" Then
            If edad <= 110 Then
                If k = 0 Then
                    kpy_ne = 1
                Else
                    kpya = 1
                    For i = 0 To k - 1
                        kpy = kpya * (1 - qrx(edad - k + i, tabla_mortalidad))
                        kpya = kpy
                    Next i
                    kpy_ne = kpy
                End If
            Else
                kpy_ne = 0
            End If
        End If

    End Function
    ''' <summary>
    ''' Unlike kpy_ne, this counts forward from edad: k years from age edad multiply (1 - qrx) at
    ''' ages edad to edad+k-1 using the fixed table EISS-97. Only the starting age is checked
    ''' against 110.
    ''' </summary>
    Function krx(ByRef edad As Integer, ByRef k As Integer) As Double
        Dim krxa, kry As Double
        Dim i As Integer
        If edad <= 110 Then
            If k = 0 Then
                krx = 1
            Else
                krxa = 1
                For i = 0 To k - 1
                    kry = krxa * (1 - qrx(edad + i, "EISS-97"))
                    krxa = kry
                Next i
                krx = krxa
            End If
        Else
            krx = 0
        End If
    End Function
    ''' <summary>
    ''' Discounted sum with payments at the start of each year: each year i from 0 up to 110 - edad
    ''' adds the chance of surviving i years times (1 + Tasa)^-i. Example: edad 108 gives three
    ''' terms, for i 0, 1 and 2. Ages above 110 give 0.
    ''' </summary>
    Function äy_ne(ByRef año_mejora As Integer, ByRef edad As Integer, ByRef tabla_mortalidad As String, ByRef Tasa As Double, ByRef eshijo As Integer) As Double
        If edad <= 110 Then
            Dim res As Double
            res = 0
            Dim i As Integer
            For i = 0 To 110 - edad
                ' edad + i is passed because kpy_ne takes the end age, and esqxhgf is fixed at 0,
                ' so for children this uses qx_D.
                res = res + kpy_ne(año_mejora, edad + i, tabla_mortalidad, i, eshijo, 0) * (1 + Tasa) ^ (-i)
            Next i
            äy_ne = res
        Else
            äy_ne = 0
        End If
    End Function
    ''' <summary>
    ''' Probability that exactly k of the first N members survive, given each one's survival
    ''' probability and treating them as independent. Example: N 2 with 0.9 and 0.8 gives 0.02 for
    ''' none, 0.26 for one and 0.72 for both, which sum to 1. Each array holds indices 0 to 5, so N
    ''' can be at most 5; a k above N gives 0.
    ''' </summary>
    Function Convolucion(ByRef N As Integer, ByRef k As Integer, ByRef pk1 As Double, ByRef pk2 As Double, ByRef pk3 As Double, ByRef pk4 As Double, ByRef pk5 As Double) As Double
        Dim pk(5) As Double
        Dim pkrhojr(5) As Double
        Dim pkrhojs(5) As Double
        Dim pkproyectada(5) As Double
        Dim rhojr(5, 3) As Double
        Dim j As Integer
        Dim r As Integer
        pkproyectada(1) = pk1
        pkproyectada(2) = pk2
        pkproyectada(3) = pk3
        pkproyectada(4) = pk4
        pkproyectada(5) = pk5
        ' Row r holds member r's chance of dying (column 0) and surviving (column 1); column 2
        ' stays 0, so any s of 2 or more adds nothing in the fold below.
        For r = 1 To N
            rhojr(r, 1) = pkproyectada(r)
            rhojr(r, 0) = 1 - rhojr(r, 1)
            rhojr(r, 2) = 0
        Next r
        ' With N 0 the row fill above never runs, row 1 stays zero, and every k gives 0.
        pk(0) = rhojr(1, 0)
        pk(1) = rhojr(1, 1)
        For r = 2 To 5
            pk(r) = 0
        Next r
        If N > 1 Then
            For r = 2 To N
                For j = 0 To r

                    ' s is not declared in this function. For each count j, this adds the ways
                    ' member r can bring the total to j: member r dead with j survivors among the
                    ' earlier members, or alive with j - 1.
                    For s = 0 To j
                        If s < 2 Then
                            pkrhojr(j) = pkrhojr(j) + rhojr(r, s) * pk(j - s)
                        Else
                            pkrhojr(j) = pkrhojr(j) + rhojr(r, 2) * pk(j - s)
                        End If
                    Next s
                Next j
                ' Copies the new distribution into pk and clears the accumulator, because the +=
                ' above needs it to start at zero for the next member.
                For j = 0 To N
                    pk(j) = pkrhojr(j)
                    pkrhojr(j) = 0
                Next j
            Next r
        End If
        Convolucion = pk(k)
    End Function
  
    ''' <summary>
    ''' Term for year k of the survivors' annuity: the chance that the holder has died by year k and
    ''' exactly j beneficiaries are alive, weighted by b1 and b2. Types 5 and 0 match no branch and
    ''' give 0. proctotal comes from numbeneficiarios, so only the leading filled slots enter
    ''' Convolucion.
    ''' </summary>
    Function kphijos(ByRef k As Integer, ByRef j As Integer) As Double
        Dim tprobsobreviv(5) As Double
        Dim proctotal As Integer
        proctotal = numbeneficiarios()
        If compfamiliar() = 1 Then
            tprobsobreviv(1) = kpy_ne(añomejora, edad_hi1() + k, tabla_hi1(), k, eshijo_hi1(), 0)
            tprobsobreviv(2) = kpy_ne(añomejora, edad_hi2() + k, tabla_hi2(), k, eshijo_hi2(), 0)
            tprobsobreviv(3) = kpy_ne(añomejora, edad_hi3() + k, tabla_hi3(), k, eshijo_hi3(), 0)
            tprobsobreviv(4) = kpy_ne(añomejora, edad_hi4() + k, tabla_hi4(), k, eshijo_hi4(), 0)
            tprobsobreviv(5) = kpy_ne(añomejora, edad_hi5() + k, tabla_hi5(), k, eshijo_hi5(), 0)
            ' With the spouse alive b1 counts every j, including j 0; with the spouse dead b2
            ' makes j 0 count nothing. Both are multiplied by the chance that the holder died
            ' within k years.
            kphijos = (Convolucion(proctotal, j, tprobsobreviv(1), tprobsobreviv(2), tprobsobreviv(3), tprobsobreviv(4), tprobsobreviv(5)) * b1(j) * kpy_ne(añomejora, edad_con() + k, tabla_con(), k, eshijo_con(), 0) + (Convolucion(proctotal, j, tprobsobreviv(1), tprobsobreviv(2), tprobsobreviv(3), tprobsobreviv(4), tprobsobreviv(5))) * b2(j) * (1 - kpy_ne(añomejora, edad_con() + k, tabla_con(), k, eshijo_con(), 0))) * (1 - kpy_ne(añomejora, edadt() + k, tablat(), k, eshijot(), 0))
        ElseIf compfamiliar() = 2 Then
            ' Type 2 ignores j, which is why äx_hijos runs only j 0 for this type.
            kphijos = (kpy_ne(añomejora, edad_con() + k, tabla_con(), k, eshijo_con(), 0) * (1 - kpy_ne(añomejora, edadt() + k, tablat(), k, eshijot(), 0)))
        ElseIf compfamiliar() = 3 Then
            tprobsobreviv(1) = kpy_ne(añomejora, edad_hi1() + k, tabla_hi1(), k, eshijo_hi1(), 0)
            tprobsobreviv(2) = kpy_ne(añomejora, edad_hi2() + k, tabla_hi2(), k, eshijo_hi2(), 0)
            tprobsobreviv(3) = kpy_ne(añomejora, edad_hi3() + k, tabla_hi3(), k, eshijo_hi3(), 0)
            tprobsobreviv(4) = kpy_ne(añomejora, edad_hi4() + k, tabla_hi4(), k, eshijo_hi4(), 0)
            tprobsobreviv(5) = kpy_ne(añomejora, edad_hi5() + k, tabla_hi5(), k, eshijo_hi5(), 0)

            kphijos = Convolucion(proctotal, j, tprobsobreviv(1), tprobsobreviv(2), tprobsobreviv(3), tprobsobreviv(4), tprobsobreviv(5)) * b2(j) * (1 - kpy_ne(añomejora, edadt() + k, tablat(), k, eshijot(), 0))
        ElseIf compfamiliar() = 4 Then
            ' Ascendants reuse slots 1 and 2; slots 3 to 5 stay 0 but Convolucion reads only up to
            ' proctotal, which is at most 2 here.
            tprobsobreviv(1) = kpy_ne(añomejora, edad_as1() + k, tabla_as1(), k, eshijo_as1(), 0)
            tprobsobreviv(2) = kpy_ne(añomejora, edad_as2() + k, tabla_as2(), k, eshijo_as2(), 0)
            kphijos = Convolucion(proctotal, j, tprobsobreviv(1), tprobsobreviv(2), tprobsobreviv(3), tprobsobreviv(4), tprobsobreviv(5)) * b2(j) * (1 - kpy_ne(añomejora, edadt() + k, tablat(), k, eshijot(), 0))
        End If
    End Function
    ''' <summary>
    ''' Sums kphijos over years 0 to 110 and over every count of survivors, discounted at tasac().
    ''' The count is lowered by one for type 2 because kphijos does not depend on j there, so each
    ''' extra j would add the same year's term again.
    ''' </summary>
    Function äx_hijos() As Double
        Dim varaux As Double
        Dim näsicorregido, k, j As Integer
        If compfamiliar() = 2 Then
            näsicorregido = numbeneficiarios() - 1
        Else
            näsicorregido = numbeneficiarios()
        End If
        If edadt() <= 110 Then
            varaux = 0
            For k = 0 To 110
                For j = 0 To näsicorregido
                    ' Each kphijos call reads the forms again and runs Convolucion several times,
                    ' so this double loop does 111 × (count + 1) full recalculations.
                    varaux = varaux + kphijos(k, j) * (1 + tasac()) ^ (-k)
                Next j
            Next k
            äx_hijos = varaux
        Else
            äx_hijos = 0
        End If
    End Function
    ''' <summary>
    ''' Each year i adds the chance of surviving i years, times the chance of dying at age edad + i
    ''' from qx_m, discounted i + 1 years. The guard tests the holder's age from edadt() rather than
    ''' the edad argument, so an edad argument above 110 still runs the loop, over an empty range.
    ''' </summary>
    Function Ax_sgf(ByRef año_mejora As Integer, ByRef edad As Integer, ByRef tabla_mortalidad As String, ByRef Tasa As Double, ByRef eshijo As Integer) As Double
        If edadt() <= 110 Then
            Ax_sgf = 0
            Dim i As Integer
            For i = 0 To 110 - edad
                Ax_sgf = Ax_sgf + kpy_ne(año_mejora, edad + i, tabla_mortalidad, i, eshijo, 0) * (1 + Tasa) ^ (-(i + 1)) * qx_m(año_mejora, edad + i, tabla_mortalidad, i)
            Next i
        Else
            Ax_sgf = 0
        End If
    End Function
    ''' <summary>
    ''' Insurance value over the family members: for member k and year j it adds the chance that the
    ''' holder died within j years, times the chance that member k survives j years, times k's death
    ''' probability at that age, discounted j + 1 years. Index 0 holds the holder and 1 upward the
    ''' other members.
    ''' </summary>
    Function Ax_hijos() As Double
        Dim Ax2 As Double
        Dim Ax(7) As Double
        Dim j As Integer
        Dim k As Integer
        Dim tabla(7) As String
        Dim eshijoaux(7) As Integer
        Dim qxcorregido(7) As Integer
        Ax(0) = 0
        Ax(1) = 0
        Ax(2) = 0
        Ax(3) = 0
        Ax(4) = 0
        Ax(5) = 0
        Ax(6) = 0
        Ax_hijos = 0
        ' Ages are kept in an Integer array named qxcorregido, and the 111 sentinel carries
        ' through so absent members give 0 below.
        qxcorregido(0) = edadt()
        tabla(0) = tablat()
        eshijoaux(0) = eshijot()
        Dim comp, nens As Integer
        comp = compfamiliar()

        ' Type 1 adds the spouse to the children counted by numbeneficiarios, so spouse plus two
        ' children gives 3 and the loop visits slots 1 to 3.
        If comp = 1 Then
            nens = numbeneficiarios() + 1
        Else
            nens = numbeneficiarios()
        End If
        If comp = 1 Then
            qxcorregido(1) = edad_con()
            qxcorregido(2) = edad_hi1()
            qxcorregido(3) = edad_hi2()
            qxcorregido(4) = edad_hi3()
            qxcorregido(5) = edad_hi4()
            qxcorregido(6) = edad_hi5()
            tabla(1) = tabla_con()
            tabla(2) = tabla_hi1()
            tabla(3) = tabla_hi2()
            tabla(4) = tabla_hi3()
            tabla(5) = tabla_hi4()
            tabla(6) = tabla_hi5()
            eshijoaux(1) = eshijo_con()
            eshijoaux(2) = eshijo_hi1()
            eshijoaux(3) = eshijo_hi2()
            eshijoaux(4) = eshijo_hi3()
            eshijoaux(5) = eshijo_hi4()
            eshijoaux(6) = eshijo_hi5()

        ElseIf comp = 2 Then
            qxcorregido(1) = edad_con()

            tabla(1) = tabla_con()

            eshijoaux(1) = eshijo_con()
        ElseIf comp = 3 Then
            qxcorregido(1) = edad_hi1()
            qxcorregido(2) = edad_hi2()
            qxcorregido(3) = edad_hi3()
            qxcorregido(4) = edad_hi4()
            qxcorregido(5) = edad_hi5()

            tabla(1) = tabla_hi1()
            tabla(2) = tabla_hi2()
            tabla(3) = tabla_hi3()
            tabla(4) = tabla_hi4()
            tabla(5) = tabla_hi5()

            eshijoaux(1) = eshijo_hi1()
            eshijoaux(2) = eshijo_hi2()
            eshijoaux(3) = eshijo_hi3()
            eshijoaux(4) = eshijo_hi4()
            eshijoaux(5) = eshijo_hi5()

        ElseIf comp = 4 Then
            qxcorregido(1) = edad_as1()
            qxcorregido(2) = edad_as2()


            tabla(1) = tabla_as1()
            tabla(2) = tabla_as2()


            eshijoaux(1) = eshijo_as1()
            eshijoaux(2) = eshijo_as2()
        End If

        If qxcorregido(0) <= 110 Then

            For k = 1 To nens
                For j = 0 To 110

                    ' The death-probability branches follow kpy_ne's: eshijo 2 with one of the
                    ' four listed names uses qx_m, children with code 1 use qx_hgf up to age 25,
                    ' and every other case uses qrx.
                    If eshijoaux(k) = 2 And tabla(k) = "EMSSAH-09" Or eshijoaux(k) = 2 And tabla(k) = "EMSSAM-09" Or eshijoaux(k) = 2 And tabla(k) = "EMSSAH-CMG-09" Or eshijoaux(k) = 2 And tabla(k) = "EMSSAM-CMG-09" Then
                        If qxcorregido(k) + j <= 110 Then


                            Ax2 = qx_m(añomejora(), qxcorregido(k) + j, tabla(k), j)

                        Else
                            Ax2 = 0
                        End If

                    ElseIf eshijoaux(k) = 1 Then
                        ' Up to and including 25 here, whereas kpy_ne's child branch requires an
                        ' age below 25, so at age 25 the survival factor below is already 0.
                        If qxcorregido(k) + j <= 25 Then


                            Ax2 = qx_hgf(añomejora(), qxcorregido(k) + j, tabla(k), j)

                        Else
                            Ax2 = 0
                        End If

                    ElseIf eshijoaux(k) = 0 And tabla(k) <> "EMSSAH-09" Or eshijoaux(k) = 0 And tabla(k) <> "EMSSAM-09" Or eshijoaux(k) = 0 And tabla(k) <> "EMSSAH-CMG-09" Or eshijoaux(k) = 0 And tabla(k) <> "EMSSAM-CMG-09" Then
                        If qxcorregido(k) + j <= 110 Then


                            Ax2 = qrx(qxcorregido(k) + j, tabla(k))

                        Else

                            Ax2 = 0
                        End If
                    ElseIf eshijoaux(k) = 2 And tabla(k) <> "EMSSAH-09" Or eshijoaux(k) = 2 And tabla(k) <> "EMSSAM-09" Or eshijoaux(k) = 2 And tabla(k) <> "EMSSAH-CMG-09" Or eshijoaux(k) = 2 And tabla(k) <> "EMSSAM-CMG-09" Then

                        If qxcorregido(k) + j <= 110 Then


                            Ax2 = qrx(qxcorregido(k) + j, tabla(k))

                        Else

                            Ax2 = 0
                        End If
                    End If

                    ' Reads as (k >= 2 And comp = 1) Or comp = 3, which selects the child slots:
                    ' from index 2 for type 1, where index 1 is the spouse, and every slot for
                    ' type 3. Those pass esqxhgf 1 so the survival uses qx_hgf.
                    If k >= 2 And comp = 1 Or comp = 3 Then
                        Ax(k) = Ax(k) + (1 - kpy_ne(añomejora(), qxcorregido(0) + j, tabla(0), j, eshijoaux(0), 0)) * kpy_ne(añomejora(), qxcorregido(k) + j, tabla(k), j, eshijoaux(k), 1) * Ax2 * (1 + tasac()) ^ (-j - 1)
                    Else
                        Ax(k) = Ax(k) + (1 - kpy_ne(añomejora(), qxcorregido(0) + j, tabla(0), j, eshijoaux(0), 0)) * kpy_ne(añomejora(), qxcorregido(k) + j, tabla(k), j, eshijoaux(k), 0) * Ax2 * (1 + tasac()) ^ (-j - 1)
                    End If
                Next j
            Next k
            ' nens is at most 6, and the Ax array holds indices 0 to 7, so the sum never goes past
            ' the array.
            For k = 1 To nens

                Ax_hijos = Ax_hijos + Ax(k)
            Next k
        Else : Ax_hijos = 0
        End If
    End Function
    ''' <summary>
    ''' Ratio (1 - v) / (1 - v^(1/12)) with v = 1 / (1 + tasac); at 3.5% this is about 11.81. A rate
    ''' of 0 makes both parts 0 and gives NaN for a Double.
    ''' </summary>
    Function consa(ByRef tasac As Double) As Double
        consa = (1 - (1 + tasac) ^ (-1)) / (1 - (1 + tasac) ^ (-1 / 12))
    End Function
    ''' <summary>
    ''' Always 1 whatever j, so the spouse-alive term in kphijos and kphijos_psih counts every
    ''' survivor count, including none.
    ''' </summary>
    Function b1(ByRef j As Integer) As Integer
        b1 = 1
    End Function
    ''' <summary>
    ''' Zero for j 0 and 1 otherwise, so a term whose only remaining beneficiaries are children
    ''' counts only when at least one is alive.
    ''' </summary>
    Function b2(ByRef j As Integer) As Integer
        If j = 0 Then
            b2 = 0
        Else
            b2 = 1
        End If
    End Function
    ''' <summary>
    ''' For year k and survivor count j, the change in the chance of exactly j children surviving
    ''' when child i's survival is taken from the MIRORIO-2012 table with eshijo 0 while the others
    ''' keep their own tables. The result is weighted like kphijos and multiplied by the chance the
    ''' holder has died. An i outside 1 to 5 makes both convolutions equal and gives 0.
    ''' </summary>
    Function kphijos_psih(ByRef k As Integer, ByRef j As Integer, ByRef i As Integer) As Double
        Dim kphijose(5) As Double
        Dim pgi(5), kphijo(5) As Double
        Dim proctotalhijo As Integer
        Dim eshijoaux(5) As Integer
        Dim tablaprim(5) As String
        Dim tablahijo(5) As String
        If compfamiliar() = 1 Or compfamiliar() = 3 Then
            proctotalhijo = numbeneficiarios()
            tablaprim(1) = tabla_hi1()
            tablaprim(2) = tabla_hi2()
            tablaprim(3) = tabla_hi3()
            tablaprim(4) = tabla_hi4()
            tablaprim(5) = tabla_hi5()
            ' With neither capital nor estatutarias checked, tablahijo keeps its default Nothing
            ' entries and kpy_ne receives no table name.
            If Datosgen.capital.Checked = True Then
                For l = 1 To 5
                    tablahijo(l) = "EMSSInv-MIRORIO-CMG-2012"
                Next
            ElseIf Datosgen.estatutarias.Checked = True Then
                For l = 1 To 5
                    tablahijo(l) = "EMSSInv-MIRORIO-2012"
                Next
            End If

            eshijoaux(1) = eshijo_hi1()
            eshijoaux(2) = eshijo_hi2()
            eshijoaux(3) = eshijo_hi3()
            eshijoaux(4) = eshijo_hi4()
            eshijoaux(5) = eshijo_hi5()

            kphijose(1) = kpy_ne(añomejora(), edad_hi1() + k, tablaprim(1), k, eshijoaux(1), 0)
            kphijose(2) = kpy_ne(añomejora(), edad_hi2() + k, tablaprim(2), k, eshijoaux(2), 0)
            kphijose(3) = kpy_ne(añomejora(), edad_hi3() + k, tablaprim(3), k, eshijoaux(3), 0)
            kphijose(4) = kpy_ne(añomejora(), edad_hi4() + k, tablaprim(4), k, eshijoaux(4), 0)
            kphijose(5) = kpy_ne(añomejora(), edad_hi5() + k, tablaprim(5), k, eshijoaux(5), 0)

            ' Passing eshijo 0 sends these through kpy_ne's qrx branch, which has no age-25
            ' cut-off.
            kphijo(1) = kpy_ne(añomejora(), edad_hi1() + k, tablahijo(1), k, 0, 0)
            kphijo(2) = kpy_ne(añomejora(), edad_hi2() + k, tablahijo(2), k, 0, 0)
            kphijo(3) = kpy_ne(añomejora(), edad_hi3() + k, tablahijo(3), k, 0, 0)
            kphijo(4) = kpy_ne(añomejora(), edad_hi4() + k, tablahijo(4), k, 0, 0)
            kphijo(5) = kpy_ne(añomejora(), edad_hi5() + k, tablahijo(5), k, 0, 0)

            For l = 1 To 5
                If l = i Then
                    pgi(l) = kphijo(l)
                Else
                    pgi(l) = kphijose(l)
                End If
            Next l

            ' Type 1 weights by spouse alive (b1) or dead (b2) as kphijos does; type 3 applies b2
            ' alone.
            If compfamiliar() = 1 Then
                kphijos_psih = (Convolucion(proctotalhijo, j, pgi(1), pgi(2), pgi(3), pgi(4), pgi(5)) - Convolucion(proctotalhijo, j, kphijose(1), kphijose(2), kphijose(3), kphijose(4), kphijose(5))) * (kpy_ne(añomejora(), edad_con() + k, tabla_con(), k, eshijo_con(), 0) * b1(j) + (1 - kpy_ne(añomejora(), edad_con() + k, tabla_con(), k, eshijo_con(), 0)) * b2(j)) * (1 - kpy_ne(añomejora(), edadt() + k, tablat(), k, eshijot(), 0))
            ElseIf compfamiliar() = 3 Then
                kphijos_psih = (Convolucion(proctotalhijo, j, pgi(1), pgi(2), pgi(3), pgi(4), pgi(5)) - Convolucion(proctotalhijo, j, kphijose(1), kphijose(2), kphijose(3), kphijose(4), kphijose(5))) * b2(j) * (1 - kpy_ne(añomejora(), edadt() + k, tablat(), k, eshijot(), 0))
            End If
        Else
            kphijos_psih = 0
        End If
    End Function
  
    ''' <summary>
    ''' Returns 0 unless RV is checked. The result is rounded with Math.Round to two decimals, which
    ''' by default rounds a midpoint to the even digit.
    ''' </summary>
    Function pbrcv() As Double
       
        If Datosgen.RV.Checked = True Then
            Dim m, Ä As Double 'm y Ä son los dobles de la fórmula 8 del apéndice B del MCG.
            m = 12 ' Esto porque nuestro pago es mensual, en cuyo caso se multiplica por 12 pues hasta que llega el valor de la mensualidad global se multiplica por el valor pues m es el número de pagos que se dan por año.
            Ä = 3.9452054794520546
            ' The annuity term uses the holder's own table and rate. 5.5 / 12 is taken off the
            ' annuity before multiplying by m, and Ä weights the insurance value from Ax_sgf.
            pbrcv = Math.Round(((m * (äy_ne(añomejora(), edadt(), tablat(), tasac(), eshijot()) - 5.5 / 12)) + (Ä * Ax_sgf(añomejora(), edadt(), tablat(), tasac(), eshijot()))), 2)
        Else
            pbrcv = 0
        End If
    End Function
    ''' <summary>
    ''' Combines the survivors' annuity from äx_hijos, scaled by consa, with Ax_hijos weighted by
    ''' the same constant pbrcv uses for Ä, then rounds to two decimals.
    ''' </summary>
    Function pbss() As Double
        Dim varaux As Double
        varaux = äx_hijos() * consa(tasac())
        varaux = varaux + 3.9452054794520546 * Ax_hijos()
        pbss = Math.Round(varaux, 2)
    End Function
    ''' <summary>
    ''' Only types 1 and 3 have children, so any other type gives 0. For each child the loop starts
    ''' in the year they reach 25 and sums kphijos_psih over survivor counts, discounted and
    ''' weighted by that child's Ax2 value; the total is scaled by consa and rounded.
    ''' </summary>
    Function pbsih() As Double
        If compfamiliar() = 1 Or compfamiliar() = 3 Then
            Dim sumaprimahi As Double
            sumaprimahi = 0
            Dim pbsih1(5) As Double
            Dim proctothi As Integer
            Dim qxhi(5) As Integer
            Dim eshijo(5) As Integer
            proctothi = numbeneficiarios()
            Dim j, maxaddage(5), caux, caux2, i, q As Integer
            Dim Ax2(5) As Double
            qxhi(1) = edad_hi1()
            qxhi(2) = edad_hi2()
            qxhi(3) = edad_hi3()
            qxhi(4) = edad_hi4()
            qxhi(5) = edad_hi5()
            eshijo(1) = eshijo_hi1()
            eshijo(2) = eshijo_hi2()
            eshijo(3) = eshijo_hi3()
            eshijo(4) = eshijo_hi4()
            eshijo(5) = eshijo_hi5()

            ' Years left until the child reaches 25; a child already past 25 gets 110, which with
            ' the 110 - age upper bound below leaves that child's loop empty. Example: age 18
            ' gives 7.
            If edad_hi1() <= 25 Then
                maxaddage(1) = 25 - edad_hi1()
            Else
                maxaddage(1) = 110
            End If
            If edad_hi2() <= 25 Then
                maxaddage(2) = 25 - edad_hi2()
            Else
                maxaddage(2) = 110
            End If
            If edad_hi3() <= 25 Then
                maxaddage(3) = 25 - edad_hi3()
            Else
                maxaddage(3) = 110
            End If
            If edad_hi4() <= 25 Then
                maxaddage(4) = 25 - edad_hi4()
            Else
                maxaddage(4) = 110
            End If
            If edad_hi5() <= 25 Then
                maxaddage(5) = 25 - edad_hi5()
            Else
                maxaddage(5) = 110
            End If
            pbsih1(1) = 0
            pbsih1(2) = 0
            pbsih1(3) = 0
            pbsih1(4) = 0
            pbsih1(5) = 0
            ' Ax2 is 1 minus krx over the years until 25, computed for children under 25 or with
            ' an eshijo other than 0; otherwise it is 0 and that child adds nothing.
            For caux = 1 To proctothi
                If qxhi(caux) < 25 Or eshijo(caux) <> 0 Then
                    Ax2(caux) = 1 - krx(qxhi(caux), maxaddage(caux))
                Else
                    Ax2(caux) = 0
                End If
            Next
            ' Uses edadt() as the guard, so a holder older than 110 or with an unparsed age skips
            ' the sums and gives 0.
            If edadt() <= 110 Then
                For i = 1 To proctothi
                    ' Starts at the year the child reaches 25. The upper limit is 110 minus that
                    ' child's own age, and the loop is empty when the start exceeds it.
                    For j = maxaddage(i) To 110 - qxhi(i)
                        ' Survivor counts run from 0 to the number of children, which is every
                        ' value Convolucion can give a non-zero result for.
                        For caux2 = 0 To proctothi
                            pbsih1(i) = pbsih1(i) + kphijos_psih(j, caux2, i) * (1 + tasac()) ^ (-j) * Ax2(i)
                        Next caux2
                    Next j
                Next i
                For q = 1 To proctothi
                    sumaprimahi = sumaprimahi + pbsih1(q)
                Next q
            Else
                sumaprimahi = 0
            End If
            pbsih = Math.Round(sumaprimahi * consa(tasac()), 2)
        Else
            pbsih = 0
        End If
    End Function

    ''' <summary>
    ''' Scales the RV premium by fi and facbi evaluated at the Proceso date; CDate throws if that
    ''' text is not a date.
    ''' </summary>
    Function PN_RCV() As Double
        PN_RCV = pbrcv() * fi(CDate(Datosgen.Proceso.Text)) * facbi(CDate(Datosgen.Proceso.Text))
    End Function
    Function PN_RCV_SS() As Double
        PN_RCV_SS = pbss() * fi(CDate(Datosgen.Proceso.Text)) * facbi(CDate(Datosgen.Proceso.Text))
    End Function
    Function PN_RCV_SIH() As Double
        PN_RCV_SIH = pbsih() * fi(CDate(Datosgen.Proceso.Text)) * facbi(CDate(Datosgen.Proceso.Text))
    End Function
    ''' <summary>
    ''' Returns 0 unless RP is checked. The table is chosen by the holder's sex alone and always
    ''' uses the CMG names, whatever the capital/estatutarias options say.
    ''' </summary>
    Function URV() As Double
        If Datosgen.RP.Checked = True Then
            Dim tablaur As String
            If Datosgen.Masculino.Checked = True Then
                tablaur = "EMSSAH-CMG-09"
            Else : tablaur = "EMSSAM-CMG-09"
            End If
            Dim vatasa As Double
            ' Uses its own percentage box, tasa_rp, instead of tasac(), so "3" becomes 0.03.
            vatasa = Datosgen.tasa_rp.Text / 100
            ' Same annuity and 5.5 / 12 deduction as pbrcv, but without the factor m or an
            ' insurance term.
            URV = äy_ne(añomejora(), edadt(), tablaur, vatasa, eshijot()) - 5.5 / 12
        Else
            URV = 0
        End If
    End Function
    
End Module
