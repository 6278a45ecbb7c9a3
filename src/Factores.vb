''' <summary>
''' Works out Mexican pension amounts from index tables and form inputs. udi and INPC look up
''' monthly UDI and yearly INPC values in text files on disk. far, fi and facbi turn those values
''' into update factors between dates, pg updates a fixed base pension with far, and PV adds up
''' daily amounts over yearly periods. renta_calculo picks renta_cjmc or renta_rp from the check
''' boxes on Datosgen, and both compare the account balance from ci with a cost per peso and with
''' pg.
''' </summary>
Module Factores

    'FUNCION QUE EXTRAE EL FACTOR UDI DE UNA FECHA DETERMINADA(el archivo udi.txt es proporcionado por el programador)
    Public Function udi(ByRef AÑO As Integer, ByRef MES As Integer) As Double


        ' File number 1 is fixed, so it must be closed, as it is further down, before the next udi
        ' or INPC call, and far makes several INPC calls in a row.
        FileOpen(1, "C:\SCMC\UDI.txt", OpenMode.Input)      'Abre el archivo UDI 
        Dim sData As String = InputString(1, LOF(1))                                     ' Read entire file.
        Dim U As String
        Dim n As Integer
        Dim a As Integer
        Dim b As Double
        ' The key joins year and month with no padding, so year 2015 and month 3 gives "20153",
        ' and InStr returns its first occurrence.
        U = AÑO & MES
        n = Len(U)
        a = InStr(1, sData, U)
        FileClose(1)
        ' A key that is not found gives 0.
        If a = 0 Then
            b = 0
        Else
            ' The value starts one character after the key and is 8 characters long: a key of 5
            ' characters found at position 10 reads characters 16 to 23, and the text must convert
            ' to a number.
            b = Mid(sData, a + n + 1, 8)
        End If
        Return b
    End Function

    'FUNCION QUE EXTRAE EL FACTOR INPC DE UNA FECHA DETERMINADA
    Public Function INPC(ByRef AÑO As Integer) As Double
        FileOpen(1, "C:\SCMC\INPC.txt", OpenMode.Input)      'Abre el archivo INPC
        Dim sData As String = InputString(1, LOF(1))                                     ' Read entire file.
        Dim U As String
        Dim n As Integer
        Dim a As Integer
        Dim b As Double
        ' Here the key is just the year, and 7 characters are read after it.
        U = AÑO
        n = Len(U)
        a = InStr(1, sData, U)
        FileClose(1)
        If a = 0 Then
            b = 0
        Else
            b = Mid(sData, a + n + 1, 7)
        End If
        Return b
    End Function
    'FUNCION QUE CALCULA EL FACTOR DE ACTUALIZACION(FAR) 
    'ENTRE 2 FECHAS(desde la mas antigua hasta aquella que sirve de referencia)
    Function far(ByRef fid As Date, ByRef FRES As Date) As Double
        Dim FECHA1 As Date
        Dim fi As Date
        Dim fr As Date
        fi = fid
        fr = FRES
        ' Rebuilding the dates as day/month/year text drops the time of day, and parsing them
        ' assumes a day-first date format.
        FECHA1 = DateValue(Day(fi) & "/" & Month(fi) & "/" & Year(fi))
        Dim FECHA2 As Date = DateValue(Day(fr) & "/" & Month(fr) & "/" & Year(fr))
        Dim anos As Integer
        Dim meses As Integer
        ' Worked case: fid 15/03/2010 and FRES 10/08/2014 give 4*12+5 = 53 months, and since March
        ' is after January, anos = Int(53/12) = 4.
        meses = (Year(FRES) - Year(fid)) * 12 + (Month(FRES) - Month(fid))
        If Month(fid) < Month(FRES) Then
            If Month(fid) = 1 Then
                anos = Int(meses / 12) + 1
            Else
                anos = Int(meses / 12)
            End If
        ElseIf Month(fid) > Month(FRES) Then
            If Month(FRES) = 1 Then
                anos = Int(meses / 12)
            Else
                anos = Int(meses / 12) + 1
            End If
        Else
            anos = Int(meses / 12)
        End If
        ' When the dates are more than 365 days apart, the factor compares the year before FRES
        ' (two years before for a January FRES) with that year minus anos, which gives
        ' INPC(2013)/INPC(2009) in the case above.
        If DateDiff(DateInterval.Day, FECHA1, FECHA2) > 365 Then
            If Month(FRES) = 1 Then
                Return INPC(Year(FRES) - 2) / INPC(Year(FRES) - 2 - anos)

            Else
                Return INPC(Year(FRES) - 1) / INPC(Year(FRES) - 1 - anos)
            End If
        ElseIf Month(fid) = 1 Then
            If DateValue("01/01/" & Year(fid)) <= DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) And _
                DateValue("31/01/" & Year(fid)) >= DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) Then
                Return 1
            Else
                Return INPC(Year(fid) - 1) / INPC(Year(fid) - 2)
            End If
        Else
            ' For months other than January, the window runs from 1 February of fid's year to 31
            ' January of the next year.
            If DateValue("01/02/" & Year(fid)) <= DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) And _
                DateValue("31/01/" & Year(fid) + 1) >= DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) Then
                Return 1
            Else
                Return INPC(Year(fid)) / INPC(Year(fid) - 1)
            End If
        End If
    End Function
    'FUNCION QUE CALCULA LA PENSION GARANTIZADA DE UNA FECHA DETERMINADA
    Public Function pg(ByRef fid As Date) As Double
        ' 3034.2 is the base amount at 1 July 2007, and far carries it forward to fid.
        Dim AÑO = 2007
        Dim PM = 3034.2
        If Year(fid) < AÑO Then
            Throw New ArgumentException("La fecha de inicio de derecho no puede ser menor al 2007")
        Else
            Return PM * far(DateValue("01/07/2007"), fid)
        End If
    End Function
    'FUNCION QUE EXTRAE LA INFLACION ANUAL DE LA FECHA DE CALCULO
    Public Function fi(ByRef FRES As Date) As Double

        ' FECHA2 is the first of the month before FRES and fecha1 the month before that, crossing
        ' the year boundary, so FRES in February gives January of that year and December of the
        ' year before.
        Dim FECHA2 As Date
        If Month(FRES) = 1 Then
            FECHA2 = DateValue("01/12/" & Year(FRES) - 1)
        ElseIf Month(FRES) = 2 Then
            FECHA2 = DateValue("01/01/" & Year(FRES))
        Else
            FECHA2 = DateValue("01/" & Month(FRES) - 1 & "/" & Year(FRES))
        End If
        Dim fecha1 As Date
        If Month(FRES) = 1 Then
            fecha1 = DateValue("01/11/" & Year(FRES) - 1)
        ElseIf Month(FRES) = 2 Then
            fecha1 = DateValue("01/12/" & Year(FRES) - 1)
        Else
            fecha1 = DateValue("01/" & Month(FRES) - 2 & "/" & Year(FRES))
        End If
        Dim U1 As Double
        Dim U2 As Double
        U1 = udi(Year(FECHA2), Month(FECHA2))

        U2 = udi(Year(fecha1), Month(fecha1))

        ' The square root of the two-month UDI ratio is returned.
        Return (U1 / U2) ^ 0.5
    End Function
    ''' <summary>
    ''' Divides the UDI of the month before FRES by the UDI of December of that month's previous
    ''' year: FRES May 2015 gives April 2015 over December 2014, and FRES January 2015 gives
    ''' December 2014 over December 2013.
    ''' </summary>
    Function facbi(ByRef FRES As Date) As Double

        Dim FECHA2 As Date
        If Month(FRES) = 1 Then
            FECHA2 = DateValue("01/12/" & Year(FRES) - 1)
        Else
            FECHA2 = DateValue("01/" & Month(FRES) - 1 & "/" & Year(FRES))
        End If
        Dim fecha1 As Date

        If Month(FRES) = 1 Then
            fecha1 = DateValue("01/12/" & Year(FRES) - 2)
        Else
            fecha1 = DateValue("01/12/" & Year(FRES) - 1)
        End If
        Dim U1 As Double
        Dim U2 As Double
        U1 = udi(Year(FECHA2), Month(FECHA2))

        U2 = udi(Year(fecha1), Month(fecha1))

        Return (U1 / U2)

    End Function


    Public Function PV(ByRef fid As Date, ByRef FSOL As Date, ByRef FPAGO As Date, ByRef FRES As Date, ByRef PENSIÓN As Double, ByRef AGUINALDO As Double) As Double
        Dim DDG As Double
        Dim PRIE As Double
        Dim PRI(15) As Double
        Dim f(15) As Date
        Dim FECHA5(15) As Date
        Dim e(15) As Integer
        Dim DE(15) As Integer
        Dim SPRTV As Double = 0
        ' These are daily amounts: the yearly bonus over 365 days, and the monthly pension times
        ' 12 over 365 days.
        DDG = AGUINALDO / 365
        PRIE = PENSIÓN * 12 / 365
        '///////////////////////fechas para el primer aguinaldo

        f(1) = DateValue(Day(FPAGO) & "/" & Month(FPAGO) & "/" & Year(FPAGO))
        ' The first period runs from the payment start to the next 31 January, or to FRES if that
        ' comes sooner.
        If Month(FPAGO) = 1 Then
            If DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) > DateValue("31/01/" & Year(FPAGO)) Then
                FECHA5(1) = DateValue("31/01/" & Year(FPAGO))
            Else
                FECHA5(1) = DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES))
            End If
        Else
            If DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) < DateValue("31/01/" & Year(f(1)) + 1) Then
                FECHA5(1) = DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES))
            Else
                FECHA5(1) = DateValue("31/01/" & Year(f(1)) + 1)
            End If
        End If
        ' Each period starts where the last one ended, so once FRES is reached the remaining
        ' periods have zero length; only indexes 1 to 15 are used.
        For m = 2 To 15
            f(m) = FECHA5(m - 1)
            If f(m) = DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) Then
                FECHA5(m) = DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES))
            Else
                If DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES)) < DateValue("31/01/" & Year(f(m)) + 1) Then
                    FECHA5(m) = DateValue(Day(FRES) & "/" & Month(FRES) & "/" & Year(FRES))
                Else
                    FECHA5(m) = DateValue("31/01/" & Year(f(m)) + 1)

                End If
            End If
        Next
        ' Worked case: FPAGO 15/06/2014 and FRES 10/03/2016 give 230, 365 and 39 days, and zero
        ' for the rest.
        For i = 1 To 15
            DE(i) = DateDiff(DateInterval.Day, f(i), FECHA5(i))
            If DE(i) = 0 Then
                e(i) = 0
            Else
                e(i) = DE(i)
            End If
        Next
        For k = 1 To 15
            ' Each period's days times the daily amount is updated by far from the payment start
            ' to the end of that period.
            PRI(k) = (DDG + PRIE) * far(f(1), FECHA5(k)) * e(k)
            SPRTV = SPRTV + PRI(k)
        Next
        Return SPRTV
    End Function
    Public Function renta_calculo() As Double

        ' The code letter passed to renta_cjmc comes from which option button is checked.
        If Datosgen.RV.Checked = True Then
            Dim a As String

            If Datosgen.Retiro.Checked = True Then
                a = "RA"
            ElseIf Datosgen.Cesantía.Checked = True Then
                a = "CE"
            Else
                a = "VE"
            End If
            Return renta_cjmc(a)
        Else
            Return renta_rp()
        End If
    End Function
    Public Function ci() As Double
        ' The form text fields must convert to numbers, or CDbl throws.
        Return CDbl(Datosgen.cuenta_individual.Text) - CDbl(Datosgen.sar92.Text) - CDbl(Datosgen.FOVISSSTE.Text) - CDbl(Datosgen.aportaciones.Text)
    End Function
    Public Function renta_rp() As Double
        Dim b As Double
        Dim A1 As Double
        Dim A2 As Double

        If Datosgen.RP.Checked = True Then
            A1 = (ci)
            ' A2 is the cost of one peso of monthly pension: the pbrcvt value scaled by fi, facbi
            ' and 1.02, plus twelve times primas.URV.
            A2 = (Val(Resultados_rv.pbrcvt.Text) * fi(CDate(Datosgen.Proceso.Text))) * facbi(CDate(Datosgen.Proceso.Text)) * 1.02 + 12 * primas.URV
            b = A1 / A2
            ' The pension is kept only if it reaches pg rounded to cents, and otherwise the result
            ' is 0.
            If b >= Math.Round(pg(CDate(Datosgen.Proceso.Text)), 2) Then
                Return b
            Else
                Return 0
            End If
        Else
            Return 0
        End If
    End Function
    Public Function renta_cjmc(ByVal TS As String) As Double
        Dim RI, RM, RR, PSDSMXPF, PGARFE, PGAR, RENTA As Double
        RI = ci
        ' Pension 1 and aguinaldo 0 make PV give the value of one peso of monthly pension,
        ' so PSDSMXPF is a cost per peso.
        PSDSMXPF = (Val(Resultados_rv.pbrcvt.Text) * fi(CDate(Datosgen.Proceso.Text))) * facbi(CDate(Datosgen.Proceso.Text)) * 1.02 + PV(CDate(Datosgen.fid.Text), CDate(Datosgen.sol.Text), CDate(Datosgen.inipag.Text), CDate(Datosgen.Proceso.Text), 1, 0)
        ' Rounding 1.3 times the cent-rounded pg and then dividing back makes 1.3*PGARFE an amount
        ' in cents: 5000.01*1.3 = 6500.013 rounds to 6500.01, so PGARFE is about 5000.0077.
        PGARFE = Math.Round(Math.Round(pg(CDate(Datosgen.Proceso.Text)), 2) * 1.3, 2) / 1.3
        RM = Math.Round(RI / (PSDSMXPF * PGARFE), 9)

        PGAR = Math.Round(pg(CDate(Datosgen.Proceso.Text)), 2)
        ' RR and RM say how many times the balance covers the guaranteed pension, measured against
        ' PGAR and PGARFE.
        RR = Math.Round(RI / (PSDSMXPF * PGAR), 9)

        ' Below 1 there is no pension; between 1 and 1.3 only the CE and VE cases are paid, and
        ' RR*PGAR equals the balance over the cost per peso.
        If RR < 1 Then
            RENTA = 0
        ElseIf RR >= 1 And RM < 1.3 Then
            If TS = "CE" Or TS = "VE" Then

                RENTA = RR * PGAR

            Else
                RENTA = 0
            End If
        ElseIf RM >= 1.3 Then
            ' The text is compared as a number; any value other than 0 or 100 pays the average of
            ' the two amounts, since 0.65*P*(1+RM/1.3) = (1.3*P + RM*P)/2.
            If Datosgen.excedente.Text = 0 Then
                RENTA = Math.Round(1.3 * PGARFE, 2)
            ElseIf Datosgen.excedente.Text = 100 Then
                RENTA = RM * PGARFE
            Else
                RENTA = 0.65 * PGARFE * (1 + RM / 1.3)
            End If
        End If
        Return RENTA
    End Function
End Module
