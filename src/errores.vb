''' <summary>
''' Validates what the user typed into the Datosgen form and the beneficiary forms (Conyuge, Hijo1,
''' Hijo2, hijo3, hijo4, Hijo5, ascendiente1, ascendiente2) before a calculation runs. Each function
''' reads control text directly, stops at the first rule that fails, shows a message box and returns
''' 1. A function that finds nothing wrong returns 0, either explicitly or as the Short default. The
''' family checks branch on compfamiliar(): code 1 covers the spouse and child forms, 2 the spouse
''' alone, 3 the children alone, and 4 the two ascendant forms. Several functions parse fid, sol and
''' fnactitular with CDate without testing them first, so they depend on those fields already
''' holding dates, which error_fechas checks.
''' </summary>
Module errores
    ''' <summary>
    ''' Checks the six Datosgen dates in a fixed order. All six must parse, and the holder's birth
    ''' must be strictly before each of the other five. The chain fid ≤ inipag ≤ sol ≤ foferta must
    ''' hold, with sol ≤ Proceso and an edad-based process/offer test. Two fixed lower bounds
    ''' follow, and the optional valuation date comes last. Unlike the other functions here, each
    ''' failure also brings Datosgen forward with Show before returning 1.
    ''' </summary>
    Public Function error_fechas() As Short
        Try
            Dim MENSAJE As String
            Dim rc As Boolean
            Dim rf As Boolean
            ' IsDate does not throw on bad text, so this guard can test every field at once; it is
            ' what keeps the CDate conversions below from failing on these six fields.
            rf = IsDate(Datosgen.fnactitular.Text) = False Or IsDate(Datosgen.Proceso.Text) = False Or IsDate(Datosgen.foferta.Text) = False Or IsDate(Datosgen.sol.Text) = False Or IsDate(Datosgen.inipag.Text) = False Or IsDate(Datosgen.fid.Text) = False
            If rf Then
                MENSAJE = "Ingresar informacion para todas las fechas"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' DateDiff(Day, a, b) is b minus a in days, so zero or more means the birth falls on
            ' or after the process date. A birth one day before the process date gives -1 and
            ' passes; the same day gives 0 and is rejected.
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.Proceso.Text), CDate(Datosgen.fnactitular.Text)) >= 0
            If rf Then
                MENSAJE = "La fecha de nacimiento del titular debe ser anterior a todas las fecha para cálculo"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' The same strictly-before rule is repeated for the offer, request, payment-start and
            ' rights-start dates, each with one shared message, so the user is not told which date
            ' clashed.
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.foferta.Text), CDate(Datosgen.fnactitular.Text)) >= 0
            If rf Then
                MENSAJE = "La fecha de nacimiento del titular debe ser anterior a todas las fecha para cálculo"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Datosgen.fnactitular.Text)) >= 0
            If rf Then
                MENSAJE = "La fecha de nacimiento del titular debe ser anterior a todas las fecha para cálculo"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.inipag.Text), CDate(Datosgen.fnactitular.Text)) >= 0
            If rf Then
                MENSAJE = "La fecha de nacimiento del titular debe ser anterior a todas las fecha para cálculo"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.fid.Text), CDate(Datosgen.fnactitular.Text)) >= 0
            If rf Then
                MENSAJE = "La fecha de nacimiento del titular debe ser anterior a todas las fecha para cálculo"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' edad receives the process date and then the offer date; only the sign of its result
            ' is used, and a negative value is reported as the process date preceding the offer
            ' date.
            With Datosgen.Proceso
                rc = edad(.Text, Datosgen.foferta.Text) < 0
            End With
            If rc Then
                MENSAJE = "La fecha de proceso es anterior a la de oferta"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If

            ' From here the ordering tests use > 0, so equal dates pass: the request date may
            ' equal the process date but may not fall after it.
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.Proceso.Text), CDate(Datosgen.sol.Text)) > 0
            If rf Then
                MENSAJE = "La fecha de proceso es anterior a la de solicitud"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' Same rule between offer and request: a request dated one day after the offer gives 1
            ' and fails, while the same day gives 0 and passes.
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.foferta.Text), CDate(Datosgen.sol.Text)) > 0
            If rf Then
                MENSAJE = "La fecha de oferta es anterior a la de solicitud"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' Payment start must not fall after the request date. Together with the next test this
            ' orders the dates as rights start, then payment start, then request.
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Datosgen.inipag.Text)) > 0
            If rf Then
                MENSAJE = "La fecha de solicitud es anterior a la de inicio de pago"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' Rights start must not fall after payment start; equal days pass.
            rf = DateDiff(DateInterval.Day, CDate(Datosgen.inipag.Text), CDate(Datosgen.fid.Text)) > 0
            If rf Then
                MENSAJE = "La fecha de de inicio de pago es anterior a la de inicio de derecho"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' CDate yields a Date value, so this is a chronological comparison and not a text
            ' comparison; a rights-start date equal to the DateSerial bound passes because < is
            ' strict.
            rf = CDate(Datosgen.fid.Text) < DateSerial(2007, 4, 1)
            If rf Then
                MENSAJE = "La fecha de de inicio de inicio de derecho es anterior a 01/04/2007"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' Same strict lower-bound test for the offer date; the bound itself is accepted.
            rf = CDate(Datosgen.foferta.Text) < DateSerial(2008, 8, 14)
            If rf Then
                MENSAJE = "La fecha de de inicio de oferta es anterior a 14/08/2008"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
            ' AndAlso keeps F_val from being parsed unless fofert_rva is checked, so the valuation
            ' field may hold anything when that option is off. When the option is on, a valuation
            ' date equal to the process date passes.
            rf = Datosgen.fofert_rva.Checked AndAlso CDate(Datosgen.F_val.Text) < CDate(Datosgen.Proceso.Text)
            If rf Then
                MENSAJE = "La fecha de valuación es anterior a la de proceso"
                MsgBox(MENSAJE)
                Datosgen.Show()
                error_fechas = 1
                Exit Function
            End If
        Catch ex As Exception
            ' Only a valuation date that is not a date gets here.
            MsgBox("Ingresar informacion para todas las fechas")
            Datosgen.Show()
            error_fechas = 1
        End Try
    End Function

    ''' <summary>
    ''' Requires a positive auction rate and, only when RP is checked, a positive RP rate. It
    ''' returns 1 after the first failure and 0 otherwise, without calling Datosgen.Show.
    ''' </summary>
    Public Function error_tasas() As Short
        Dim MENSAJE As String
        Dim rf As Boolean
        ' The empty test has to come before CDbl, because CDbl on an empty string throws. The next
        ' test then rejects 0 and negative values: 0 or -1.5 fail, while 0.01 passes.
        rf = Datosgen.tasasub.Text = ""
        If rf Then
            MENSAJE = "Ingresar Tasa de subasta"
            MsgBox(MENSAJE)
            error_tasas = 1
            Exit Function
        End If
        rf = CDbl(Datosgen.tasasub.Text) <= 0
        If rf Then
            MENSAJE = "La tasa de subsata debe ser mayor a cero"
            MsgBox(MENSAJE)
            error_tasas = 1
            Exit Function
        End If
        ' While RP is unchecked the RP rate field is not read at all, even if it is blank.
        If Datosgen.RP.Checked Then
            rf = Datosgen.tasa_rp.Text = ""
            If rf Then
                MENSAJE = "Ingresar Tasa de RP"
                MsgBox(MENSAJE)
                error_tasas = 1
                Exit Function
            End If
            rf = CDbl(Datosgen.tasa_rp.Text) <= 0
            If rf Then
                MENSAJE = "La tasa de RP debe ser mayor a cero"
                MsgBox(MENSAJE)
                error_tasas = 1
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Requires the years-of-contribution field and enforces a minimum of 25 years for the Cesantía
    ''' and Vejez options. Retiro only needs the field filled here; its own rule is checked at the
    ''' end of error_fnac_.
    ''' </summary>
    Public Function error_datos() As Short
        Dim MENSAJE As String
        Dim rf As Boolean
        rf = Datosgen.añoscotizados.Text = ""
        If rf Then
            MENSAJE = "Ingresar años cotizados"
            MsgBox(MENSAJE)
            error_datos = 1
            Exit Function
        End If
        ' And evaluates both sides, so CDbl runs even when Cesantía is unchecked; the empty check
        ' above is what keeps it from failing. With Cesantía checked, 24.9 fails and 25 passes.
        rf = Datosgen.Cesantía.Checked And CDbl(Datosgen.añoscotizados.Text) < 25
        If rf Then
            MENSAJE = "Para las pensiones de Cesantía en edad avanzanda se requieren 25 años de cotización"
            MsgBox(MENSAJE)
            error_datos = 1
            Exit Function
        End If
        rf = Datosgen.Vejez.Checked And CDbl(Datosgen.añoscotizados.Text) < 25
        If rf Then
            MENSAJE = "Para las pensiones de Vejez se requieren 25 años de cotización"
            MsgBox(MENSAJE)
            error_datos = 1
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' The individual-account balance must be at least the sum of the FOVISSSTE, aportaciones and
    ''' sar92 amounts. Example: 100 against 30 + 40 + 20 = 90 passes, 100 against 30 + 40 + 40 = 110
    ''' fails, and an exact match passes. All four fields go through CDbl with no empty test, so
    ''' each must hold a number.
    ''' </summary>
    Public Function error_datos_num() As Short
        Dim MENSAJE As String
        If CDbl(Datosgen.cuenta_individual.Text) < CDbl(Datosgen.FOVISSSTE.Text) + CDbl(Datosgen.aportaciones.Text) + CDbl(Datosgen.sar92.Text) Then
            MENSAJE = "El saldo de la Cuenta individual no puede ser menor que suma de las demás subcuentas "
            MsgBox(MENSAJE)
            error_datos_num = 1
            Exit Function
        End If

    End Function
    ''' <summary>
    ''' Checks beneficiary birth dates against the holder's dates, then the holder's age for the
    ''' selected pension option. Blank beneficiary fields are skipped. Spouse and ascendant births
    ''' must be strictly before the rights-start date fid, and child births strictly before the
    ''' request date sol. Code 4 returns right after its ascendant checks, while codes 1 to 3 and
    ''' any other value fall through to the age rules at the end.
    ''' </summary>
    Public Function error_fnac_() As Short
        Dim MENSAJE As String
        Dim rc, rf As Boolean
        ' compfamiliar() is called again in each ElseIf below instead of being stored, so every
        ' branch test reads it afresh.
        rc = compfamiliar() = 1
        If rc Then
            With Conyuge
                rf = .fnac_con.Text <> ""
                If rf Then
                    ' A spouse born on the fid day gives 0 and is rejected; only a strictly
                    ' earlier birth passes.
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fid.Text), CDate(Conyuge.fnac_con.Text)) >= 0
                    If rc Then
                        MENSAJE = "la fecha de nacimiento del cónyuge debe ser anterior a la fecha de inicio de derechos"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo1
                rc = .fnac_hi1.Text <> ""
                If rc Then
                    ' Children are compared with the request date rather than fid, so a child born
                    ' between the rights-start and request dates still passes.
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Hijo1.fnac_hi1.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo2
                rc = .fnac_hi2.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Hijo2.fnac_hi2.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo3
                rc = .fnac_hi3.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(hijo3.fnac_hi3.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo4
                rc = .fnac_hi4.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(hijo4.fnac_hi4.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo5
                rc = .fnac_hi5.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Hijo5.fnac_hi5.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With

        ElseIf compfamiliar() = 2 Then
            ' Code 2 runs only the spouse test from code 1.
            With Conyuge
                rc = .fnac_con.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.fid.Text), CDate(Conyuge.fnac_con.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento del cónyuge debe ser anterior a la fecha de inicio de derechos"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
        ElseIf compfamiliar() = 3 Then
            ' Code 3 runs only the five child tests from code 1, with the same request-date rule.
            With Hijo1
                rc = .fnac_hi1.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Hijo1.fnac_hi1.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo2
                rc = .fnac_hi2.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Hijo2.fnac_hi2.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo3
                rc = .fnac_hi3.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(hijo3.fnac_hi3.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo4
                rc = .fnac_hi4.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(hijo4.fnac_hi4.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo5
                rc = .fnac_hi5.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.sol.Text), CDate(Hijo5.fnac_hi5.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún hijo(a) no es anterior a la fecha de solicitud"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
        ElseIf compfamiliar() = 4 Then
            ' Ascendants are compared with fid, the same reference date as the spouse.
            With ascendiente1
                rc = .fnac_as1.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.fid.Text), CDate(ascendiente1.fnac_as1.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún ascendiente debe ser anterior a la fecha de inicio de derecho"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            With ascendiente2
                rc = .fnac_as2.Text <> ""
                If rc Then
                    rf = DateDiff(DateInterval.Day, CDate(Datosgen.fid.Text), CDate(ascendiente2.fnac_as2.Text)) >= 0
                    If rf Then
                        MENSAJE = "la fecha de nacimiento de algún ascendiente debe ser anterior a la fecha de inicio de derecho"
                        MsgBox(MENSAJE)
                        error_fnac_ = 1
                        Exit Function
                    End If
                End If
            End With
            ' Returning here means code 4 never reaches the pension-age checks below.
            error_fnac_ = 0
            Exit Function
        End If
        If Datosgen.Cesantía.Checked Then
            ' The age comes from edad with fid and the holder's birth date. Cesantía accepts 60
            ' through 64 inclusive, so 59 and 65 both fail. And evaluates both comparisons, so
            ' edad runs twice with the same arguments.
            rf = edad(CDate(Datosgen.fid.Text), CDate(Datosgen.fnactitular.Text)) < 60 Or edad(CDate(Datosgen.fid.Text), CDate(Datosgen.fnactitular.Text)) > 64
            If rf Then
                MENSAJE = "Para las pensiones de Cesantía la edad debe estar entre los 60 y 64 años"
                MsgBox(MENSAJE)
                error_fnac_ = 1
                Exit Function
            End If
        End If
        If Datosgen.Vejez.Checked Then
            ' Vejez accepts any age from 65 up; an age of 64 fails.
            rf = edad(CDate(Datosgen.fid.Text), CDate(Datosgen.fnactitular.Text)) < 65
            If rf Then
                MENSAJE = "Para las pensiones de Vejez la edad debe ser mayor o igual a 65 años"
                MsgBox(MENSAJE)
                error_fnac_ = 1
                Exit Function
            End If
        End If
        If Datosgen.Retiro.Checked Then
            ' Retiro fails only when both conditions hold. Example: age 62 with 20 years passes,
            ' age 55 with 30 years passes, and age 61 with 26 years fails. CDbl here needs años
            ' cotizados to hold a number.
            rf = edad(CDate(Datosgen.fid.Text), CDate(Datosgen.fnactitular.Text)) >= 60 And CDbl(Datosgen.añoscotizados.Text) >= 25
            If rf Then
                MENSAJE = "Para las pensiones de Retiro la edad debe menor de 60 años y no tener 25 años de cotización"
                MsgBox(MENSAJE)
                error_fnac_ = 1
            Else
            End If
        Else
        End If


    End Function
    ''' <summary>
    ''' Each entered child must be born strictly after the holder and, under code 1, also after the
    ''' spouse. Each entered ascendant must be born strictly before the holder. Code 2 and any value
    ''' other than 1, 3 or 4 check nothing and return 0.
    ''' </summary>
    Public Function error_edades_() As Short
        Dim MENSAJE As String
        Dim rc, rf As Boolean
        rc = compfamiliar() = 1
        If rc Then
            With Hijo1
                rf = .fnac_hi1.Text <> ""
                If rf Then
                    ' DateDiff(holder, child) <= 0 means the child's birth is on or before the
                    ' holder's, which is rejected; a child born one day after the holder gives 1
                    ' and passes.
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(Hijo1.fnac_hi1.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
                rf = .fnac_hi1.Text <> ""
                If rf Then
                    ' The spouse date is parsed with no blank test of its own, so under code 1 a
                    ' filled child date needs fnac_con to hold a date as well.
                    rc = DateDiff(DateInterval.Day, CDate(Conyuge.fnac_con.Text), CDate(Hijo1.fnac_hi1.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del cónyuge"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo2
                rf = .fnac_hi2.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(Hijo2.fnac_hi2.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                    rf = DateDiff(DateInterval.Day, CDate(Conyuge.fnac_con.Text), CDate(Hijo2.fnac_hi2.Text)) <= 0
                    If rf Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del cónyuge"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo3
                rf = .fnac_hi3.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(hijo3.fnac_hi3.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                    rf = DateDiff(DateInterval.Day, CDate(Conyuge.fnac_con.Text), CDate(hijo3.fnac_hi3.Text)) <= 0
                    If rf Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del cónyuge"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo4
                rf = .fnac_hi4.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(hijo4.fnac_hi4.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                    rf = DateDiff(DateInterval.Day, CDate(Conyuge.fnac_con.Text), CDate(hijo4.fnac_hi4.Text)) <= 0
                    If rf Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del cónyuge"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo5
                rf = .fnac_hi5.Text <> ""
                If rf Then
                    ' The last child uses If/Else instead of Exit Function; the outcome is the
                    ' same, since nothing else runs in this branch after it.
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(Hijo5.fnac_hi5.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                    Else
                        rf = DateDiff(DateInterval.Day, CDate(Conyuge.fnac_con.Text), CDate(Hijo5.fnac_hi5.Text)) <= 0
                        If rf Then
                            MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del cónyuge"
                            MsgBox(MENSAJE)
                            error_edades_ = 1
                        Else
                        End If
                    End If
                Else
                End If
            End With
        ElseIf compfamiliar() = 3 Then
            ' Code 3 compares children with the holder only, because no spouse form belongs to
            ' this code.
            With Hijo1
                rf = .fnac_hi1.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(Hijo1.fnac_hi1.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo2
                rf = .fnac_hi2.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(Hijo2.fnac_hi2.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo3
                rf = .fnac_hi3.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(hijo3.fnac_hi3.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo4
                rf = .fnac_hi4.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(hijo4.fnac_hi4.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo5
                rf = .fnac_hi5.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Datosgen.fnactitular.Text), CDate(Hijo5.fnac_hi5.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún hijo(a) es mayor o igual que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                    Else
                    End If
                Else
                End If
            End With
        ElseIf compfamiliar() = 4 Then
            With ascendiente1
                rf = .fnac_as1.Text <> ""
                If rf Then
                    ' The arguments are reversed compared with the child tests:
                    ' DateDiff(ascendant, holder) <= 0 means the holder was born on or before the
                    ' ascendant, which is rejected.
                    rc = DateDiff(DateInterval.Day, CDate(ascendiente1.fnac_as1.Text), CDate(Datosgen.fnactitular.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún ascendiente no es mayor que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            With ascendiente2
                rf = .fnac_as2.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(ascendiente2.fnac_as2.Text), CDate(Datosgen.fnactitular.Text)) <= 0
                    If rc Then
                        MENSAJE = "La fecha de nacimiento de algún ascendiente no es mayor que la del titular"
                        MsgBox(MENSAJE)
                        error_edades_ = 1
                        Exit Function
                    End If
                End If
            End With
            error_edades_ = 0
        Else
        End If

    End Function
    ''' <summary>
    ''' Under codes 1 and 3 each child form must be born on or after the one before it; under code 4
    ''' the same holds for the two ascendant forms. A pair is compared only when both fields are
    ''' filled, so a blank slot breaks the chain. With children 1 and 3 filled and 2 blank, 1 and 3
    ''' are never compared.
    ''' </summary>
    Public Function error_edades_hi_as() As Short
        Dim MENSAJE As String
        Dim rc, rf As Boolean
        ' Or does not short-circuit, so compfamiliar() is evaluated twice here even when the first
        ' test is already true.
        rc = compfamiliar() = 1 Or compfamiliar() = 3
        If rc Then
            With Hijo1
                rf = .fnac_hi1.Text <> "" And Hijo2.fnac_hi2.Text <> ""
                If rf Then
                    ' A negative difference means the second child was born before the first.
                    ' Equal births give 0 and pass, so children born on the same day may be
                    ' entered in either order.
                    rc = DateDiff(DateInterval.Day, CDate(Hijo1.fnac_hi1.Text), CDate(Hijo2.fnac_hi2.Text)) < 0
                    If rc Then
                        MENSAJE = "El orden para ingresar a los hijos debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del segundo hijo es anterior que la del primero"
                        MsgBox(MENSAJE)
                        error_edades_hi_as = 1
                        Exit Function
                    End If
                End If
            End With
            With Hijo2
                rf = .fnac_hi2.Text <> "" And hijo3.fnac_hi3.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(Hijo2.fnac_hi2.Text), CDate(hijo3.fnac_hi3.Text)) < 0
                    If rc Then
                        MENSAJE = "El orden para ingresar a los hijos debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del tercer hijo es anterior que la del segundo"
                        MsgBox(MENSAJE)
                        error_edades_hi_as = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo3
                rf = .fnac_hi3.Text <> "" And hijo4.fnac_hi4.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(hijo3.fnac_hi3.Text), CDate(hijo4.fnac_hi4.Text)) < 0
                    If rc Then
                        MENSAJE = "El orden para ingresar a los hijos debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del cuarto hijo es anterior que la del tercero"
                        MsgBox(MENSAJE)
                        error_edades_hi_as = 1
                        Exit Function
                    End If
                End If
            End With
            With hijo4
                rf = .fnac_hi4.Text <> "" And Hijo5.fnac_hi5.Text <> ""
                If rf Then
                    rc = DateDiff(DateInterval.Day, CDate(hijo4.fnac_hi4.Text), CDate(Hijo5.fnac_hi5.Text)) < 0
                    If rc Then
                        MENSAJE = "El orden para ingresar a los hijos debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del quinto hijo es anterior que la del cuarto"
                        MsgBox(MENSAJE)
                        error_edades_hi_as = 1
                    Else
                    End If
                Else
                End If
            End With
        ElseIf compfamiliar() = 4 Then

            With ascendiente1
                rf = .fnac_as1.Text <> "" And ascendiente2.fnac_as2.Text <> ""
                If rf Then
                    ' Same on-or-after rule for the second ascendant against the first; if either
                    ' field is blank, nothing is compared.
                    rc = DateDiff(DateInterval.Day, CDate(ascendiente1.fnac_as1.Text), CDate(ascendiente2.fnac_as2.Text)) < 0
                    If rc Then
                        MENSAJE = "El orden para ingresar a los ascendientes debe ser por fecha de nacimiento descendentes, la fecha de nacimiento del segundo ascendiente es anterior que la del primero"
                        MsgBox(MENSAJE)
                        error_edades_hi_as = 1
                        Exit Function
                    End If
                End If
            End With

            error_edades_hi_as = 0
        Else
        End If
    End Function
    ''' <summary>
    ''' Checks the values from edad_con, edad_hi1 to edad_hi5, edad_as1, edad_as2 and edadt against
    ''' the family code and the beneficiary count from numbeneficiarios. Each value is first reduced
    ''' with Int(x / 111), and the raw values are later compared with 110. Every edad function is
    ''' called again in the limit tests instead of reusing the stored quotients.
    ''' </summary>
    Function error_compfam() As Short
        Dim rc As Boolean
        ' Index 0 of each array is not filled; indices 1 to 5 line up with the child forms and 1
        ' to 2 with the ascendant forms.
        Dim edades_hi(5) As Integer
        Dim con(1) As Integer
        Dim asc(2) As Integer
        Dim hij(5) As String
        Dim con_(1) As String
        Dim asc_(2) As String
        Dim i As Integer
        Dim nb As Integer
        nb = numbeneficiarios()

        ' Int rounds down, so the quotient is 0 for values from 0 up to just below 111, 1 from 111
        ' to just below 222, and -1 for a value such as -5.
        con(1) = Int(edad_con() / 111)
        edades_hi(1) = Int(edad_hi1() / 111)
        edades_hi(2) = Int(edad_hi2() / 111)
        edades_hi(3) = Int(edad_hi3() / 111)
        edades_hi(4) = Int(edad_hi4() / 111)
        edades_hi(5) = Int(edad_hi5() / 111)
        asc(1) = Int(edad_as1() / 111)
        asc(2) = Int(edad_as2() / 111)
        con_(1) = "Fecha de nacimiento del conyuge inválida"
        hij(1) = "Fecha de nacimiento del hijo 1 inválida"
        hij(2) = "Fecha de nacimiento del hijo 2 inválida"
        hij(3) = "Fecha de nacimiento del hijo 3 inválida"
        hij(4) = "Fecha de nacimiento del hijo 4 inválida"
        hij(5) = "Fecha de nacimiento del hijo 5 inválida"
        asc_(1) = "Fecha de nacimiento del ascendiente 1 inválida"
        asc_(2) = "Fecha de nacimiento del ascendiente 2 inválida"
        If compfamiliar() = 1 Then
            ' Only a positive quotient, meaning a value of 111 or more, is reported as an invalid
            ' spouse date; in that case the child checks are skipped.
            rc = con(1) > 0
            If rc Then
                MsgBox(con_(1))
                error_compfam = 1
            Else
                ' The loop starts just past the declared beneficiary count. With nb = 2 it checks
                ' slots 3, 4 and 5; at the first slot whose quotient is 0 it reports slot i - 1
                ' and returns 1. With nb = 4 only slot 5 is checked. With nb = 5, nb + 1 = 6 makes
                ' the condition false, so nothing is reported.
                For i = Math.Min(5, nb + 1) To 5
                    rc = edades_hi(i) = 0 And nb + 1 <> 6
                    If rc Then
                        MsgBox(edades_hi(i - 1))
                        MsgBox(hij(i - 1))
                        error_compfam = 1
                        Exit Function
                    End If
                Next
                ' The nested Math.Min passes when at least one child value is below 110, and the
                ' spouse value must also be below 110. Example: child values 150, 12, 150, 150,
                ' 150 with a spouse value of 40 pass.
                rc = Math.Min(Math.Min(Math.Min(Math.Min(edad_hi1, edad_hi2), edad_hi3), edad_hi4), edad_hi5) < 110 And edad_con() < 110
                If rc Then
                Else
                    MsgBox("Incosistencia en la composición familiar")
                    error_compfam = 1
                End If
            End If
        ElseIf compfamiliar() = 2 Then
            ' Code 2 has only the spouse, so only its value is held to the 110 limit.
            rc = edad_con() < 110
            If rc Then
            Else
                MsgBox("Incosistencia en la composición familiar")
                error_compfam = 1
            End If
        ElseIf compfamiliar() = 3 Then
            ' Code 3 repeats the child loop and the child limit test from code 1 without any
            ' spouse test.
            For i = Math.Min(5, nb + 1) To 5
                rc = edades_hi(i) = 0 And nb + 1 <> 6
                If rc Then
                    MsgBox(edades_hi(i - 1))
                    MsgBox(hij(i - 1))
                    error_compfam = 1
                    Exit Function
                End If
            Next
            rc = Math.Min(Math.Min(Math.Min(Math.Min(edad_hi1, edad_hi2), edad_hi3), edad_hi4), edad_hi5) < 110
            If rc Then
            Else
                MsgBox("Incosistencia en la composición familiar")
                error_compfam = 1
            End If
        ElseIf compfamiliar() = 4 Then
            ' Passes when either ascendant value is below 110; both have to reach 110 or more for
            ' the message to appear.
            rc = Math.Min(edad_as1, edad_as2) < 110
            If rc Then
            Else
                MsgBox("Incosistencia en la composición familiar")
                error_compfam = 1
            End If
        Else
            ' With any other code only the holder's value from edadt is tested; an explicit 0 is
            ' returned when it passes.
            rc = edadt() < 110
            If rc Then
            Else
                MsgBox("Incosistencia en la composición familiar")
                error_compfam = 1
                Exit Function
            End If
            error_compfam = 0
        End If

    End Function
    ''' <summary>
    ''' Checks that the lookups fi and facbi for the process date, and far for the rights-start and
    ''' process dates, return usable values. Each result is divided by itself: any finite nonzero
    ''' value gives exactly 1. With floating-point results, a zero or NaN lookup gives NaN, which is
    ''' unequal to 1 and triggers the message. Each lookup therefore runs twice per test.
    ''' </summary>
    Function error_factores() As Short
        Dim rc As Boolean
        rc = (fi(CDate(Datosgen.Proceso.Text)) / fi(CDate(Datosgen.Proceso.Text))) <> 1
        If rc Then
            MsgBox("No se encontro el valor de la UDI, actualizar parametros")
            error_factores = 1
            Exit Function
        End If
        rc = (facbi(CDate(Datosgen.Proceso.Text)) / facbi(CDate(Datosgen.Proceso.Text))) <> 1
        If rc Then
            MsgBox("No se encontro el valor de la UDI, actualizar parametros")
            error_factores = 1
            Exit Function
        End If
        ' far is the only lookup here that takes two dates, rights start and process; its failure
        ' message names the INPC instead of the UDI.
        rc = (far(CDate(Datosgen.fid.Text), CDate(Datosgen.Proceso.Text)) / far(CDate(Datosgen.fid.Text), CDate(Datosgen.Proceso.Text))) <> 1
        If rc Then
            MsgBox("No se encontro el valor del INPC, actualizar parametros")
            error_factores = 1
            Exit Function
        End If
    End Function
End Module
