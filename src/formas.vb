''' <summary>
''' Fills the result, summary and insufficient-resources forms of a pension calculation from the
''' inputs typed into Datosgen, computing amounts with Factores and primas along the way.
''' cargardatos runs first and writes Resultados_rv; carga_resumen and rec_insuf then read values
''' back from Resultados_rv controls (fpror, acr, renta_mc, vp, mc, m_rp, pbrcvt, fi, facbi), so
''' they rely on it having run. Numbers pass between steps as formatted control text and are parsed
''' again with CDec or CDbl, so each Format rounding carries into later sums. The RV check box
''' decides whether the _rv or the _rp forms are filled, and rec_insuf ends by calling
''' carga_rec_insu, which reads the amount rec_insuf has just written.
''' </summary>
Module formas
    ''' <summary>
    ''' Starts the program: shows the start screen and runs until it closes.
    ''' </summary>
    <STAThread()> Sub Main()
        ' inicio is made visible first; Application.Run then keeps the message loop alive until
        ' that same form closes, which ends Main.
        presentación()
        System.Windows.Forms.Application.Run(inicio)
    End Sub
    Sub presentación()
        inicio.Show()
    End Sub
    ''' <summary>
    ''' Copies the inputs into Resultados_rv and computes every amount shown there; other subs in
    ''' this module read these controls afterwards, so this must run before carga_resumen or
    ''' rec_insuf.
    ''' </summary>
    Sub cargardatos()
        Resultados_rv.fidr.Text = Datosgen.fid.Text
        Resultados_rv.fpagr.Text = Datosgen.inipag.Text
        Resultados_rv.fsol.Text = Datosgen.sol.Text
        Resultados_rv.fofr.Text = Datosgen.foferta.Text
        Resultados_rv.fpror.Text = Datosgen.Proceso.Text
        Resultados_rv.acr.Text = Datosgen.añoscotizados.Text
        Resultados_rv.cir.Text = Datosgen.cuenta_individual.Text
        Resultados_rv.sarr.Text = Datosgen.sar92.Text
        Resultados_rv.fovr.Text = Datosgen.FOVISSSTE.Text
        Resultados_rv.avr.Text = Datosgen.aportaciones.Text
        ' Any state other than capital checked, including neither option being set, shows
        ' "Estatutarias".
        If Datosgen.capital.Checked = True Then
            Resultados_rv.tab_bio.Text = "Capital"
        Else
            Resultados_rv.tab_bio.Text = "Estatutarias"
        End If
        Resultados_rv.tasa_sub.Text = Datosgen.tasasub.Text
        ' With RV checked the rate row is hidden and tasa_rp keeps whatever text it had; nothing
        ' in this sub makes it visible again.
        If Datosgen.RV.Checked = True Then
            Resultados_rv.tasa_rp.Visible = False
            Resultados_rv.tit_rp.Visible = False
        Else
            Resultados_rv.tasa_rp.Text = Datosgen.tasa_rp.Text
        End If
        ' If none of the three options is checked, titulo keeps its previous text.
        If Datosgen.Retiro.Checked = True Then
            Resultados_rv.titulo.Text = "RETIRO ANTICIPADO"
        ElseIf Datosgen.Cesantía.Checked = True Then
            Resultados_rv.titulo.Text = "CESANTÍA EN EDAD AVANZADA"
        ElseIf Datosgen.Vejez.Checked = True Then
            Resultados_rv.titulo.Text = "VEJEZ"
        End If

        ' Each factor is rounded to 9 decimals and stored as text; lines further down parse these
        ' texts again, so the 9-decimal value is what enters later products. The date texts are
        ' read with CDate under the current culture.
        Resultados_rv.far.Text = Format(Math.Round(Factores.far(CDate(Datosgen.fid.Text), CDate(Datosgen.Proceso.Text)), 9), "##0.000000000")
        Resultados_rv.fi.Text = Format(Math.Round(Factores.fi(CDate(Datosgen.Proceso.Text)), 9), "##0.000000000")
        Resultados_rv.facbi.Text = Format(Math.Round(Factores.facbi(CDate(Datosgen.Proceso.Text)), 9), "##0.000000000")
        Resultados_rv.res_pbrcv.Text = primas.pbrcv
        Resultados_rv.pbrcvss.Text = primas.pbss
        Resultados_rv.pbsihss.Text = primas.pbsih
        ' The three premium texts are added as Decimal and the sum is put into Text without a
        ' format string.
        Resultados_rv.pbrcvt.Text = CDec(Resultados_rv.res_pbrcv.Text) + CDec(Resultados_rv.pbrcvss.Text) + CDec(Resultados_rv.pbsihss.Text)
        Resultados_rv.renta_mc.Text = Factores.renta_calculo
        Resultados_rv.prp.Text = Format(CDec(Resultados_rv.renta_mc.Text), "###,###,###,##0.00")
        ' prp is the two-decimal, grouped text of renta_mc; CDbl parses it back and it is divided
        ' by a fresh, unrounded far. Example: renta 12345.678 gives prp "12,345.68"; with far 1.05
        ' the result is 11757.79.
        Resultados_rv.pp.Text = Format(CDec(Math.Round(CDbl(Resultados_rv.prp.Text) / Factores.far(CDate(Datosgen.fid.Text), CDate(Datosgen.Proceso.Text)), 2)), "###,###,###,##0.00")
        Resultados_rv.pexe.Text = Format(CDec(Datosgen.excedente.Text), "###,###,###,##0.00")
        If Datosgen.RV.Checked = True Then
            ' vp is only computed under RV; otherwise "0" is stored so the CDec in the later total
            ' still parses.
            Resultados_rv.vp.Text = Format(Math.Round(CDec(Factores.PV(Datosgen.fid.Text, Datosgen.sol.Text, Datosgen.inipag.Text, Datosgen.Proceso.Text, 1, 0) * CDec(Resultados_rv.renta_mc.Text)), 2), "###,###,###,##0.00")
        Else
            Resultados_rv.vp.Text = "0"
        End If
        ' ppp is nonzero only under RV and when fid is an earlier date than inipag; both CDate
        ' calls run either way because And does not short-circuit.
        If CDate(Datosgen.fid.Text) < CDate(Datosgen.inipag.Text) And Datosgen.RV.Checked Then
            Resultados_rv.ppp.Text = Format(Math.Round(CDec(Factores.PV(Datosgen.fid.Text, Datosgen.sol.Text, Datosgen.fid.Text, Datosgen.inipag.Text, 1, 0) * CDec(Resultados_rv.renta_mc.Text)), 2), "###,###,###,##0.00")
        Else
            Resultados_rv.ppp.Text = "0"
        End If
        Dim pbrcvefec As Double
        Dim pbrcvsefec As Double
        Dim pbsihefec As Double
        ' Each premium is multiplied by the 9-decimal fi and facbi texts and by renta_mc, computed
        ' in Decimal and kept as Double.
        pbrcvefec = CDec(Resultados_rv.res_pbrcv.Text) * CDec(Resultados_rv.fi.Text) * CDec(Resultados_rv.facbi.Text) * CDec(Resultados_rv.renta_mc.Text)
        pbrcvsefec = CDec(Resultados_rv.pbrcvss.Text) * CDec(Resultados_rv.fi.Text) * CDec(Resultados_rv.facbi.Text) * CDec(Resultados_rv.renta_mc.Text)
        pbsihefec = CDec(Resultados_rv.pbsihss.Text) * CDec(Resultados_rv.fi.Text) * CDec(Resultados_rv.facbi.Text) * CDec(Resultados_rv.renta_mc.Text)
        Dim pstotal As Double
        Resultados_rv.pnrcv.Text = Format(pbrcvefec, "###,###,###,##0.00")
        Resultados_rv.pnrcvss.Text = Format(pbrcvsefec, "###,###,###,##0.00")
        Resultados_rv.pnsihss.Text = Format(pbsihefec, "###,###,###,##0.00")

        pstotal = pbrcvefec + pbrcvsefec + pbsihefec
        Resultados_rv.pnrcvt.Text = Format(pstotal, "###,###,###,##0.00")
        Dim ps_total As Double
        ' The net total is raised by 2% and vp is added. Example: pstotal 100,000 and vp 5,000
        ' give 107,000.
        ps_total = pstotal * 1.02 + CDec(Resultados_rv.vp.Text)

        ' Under RV, an excedente of exactly 100 replaces the computed total with Factores.ci.
        If CDbl(Datosgen.excedente.Text) = 100 And Datosgen.RV.Checked Then
            Resultados_rv.mc.Text = Format(Factores.ci, "###,###,###,##0.00")
        Else
            Resultados_rv.mc.Text = Format(ps_total, "###,###,###,##0.00")
        End If
        ' Under RP, m_rp is 12 times the 9-decimal URV text times renta_mc. Example: URV
        ' 15.123456789 and renta 5,000 give 907,407.41. Otherwise m_rp is set to "0" so the
        ' subtraction below still parses.
        If Datosgen.RP.Checked = True Then
            Resultados_rv.URV.Text = Format(primas.URV, "###,###,###,##0.000000000")
            Resultados_rv.m_rp.Text = Format(12 * CDec(Resultados_rv.URV.Text) * CDec(Resultados_rv.renta_mc.Text), "###,###,###,##0.00")
            Resultados_rv.URV.Visible = True
            Resultados_rv.t_rp.Visible = True
            Resultados_rv.t_urv.Visible = True
            Resultados_rv.t_mrp.Visible = True
            Resultados_rv.m_rp.Visible = True
        Else
            Resultados_rv.URV.Visible = False
            Resultados_rv.t_rp.Visible = False
            Resultados_rv.t_urv.Visible = False
            Resultados_rv.t_mrp.Visible = False
            Resultados_rv.m_rp.Text = "0"
            Resultados_rv.m_rp.Visible = False
        End If
        ' The remaining balance subtracts sar92, FOVISSSTE, aportaciones, mc and m_rp from
        ' cuenta_individual, all read back from their texts.
        Resultados_rv.ci_excedente.Text = Format(CDec(CDbl(Datosgen.cuenta_individual.Text) - CDbl(Datosgen.sar92.Text) - CDbl(Datosgen.FOVISSSTE.Text) - CDbl(Datosgen.aportaciones.Text) - CDec(Resultados_rv.mc.Text) - CDec(Resultados_rv.m_rp.Text)), "###,###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Reads pbrcvt, fi and facbi from Resultados_rv, so cargardatos must already have run.
    ''' </summary>
    Sub rec_insuf()
        Dim pbrcve As Double
        Dim pn As Double
        Dim p As Double
        Dim VP As Double
        pbrcve = (CDec(Resultados_rv.pbrcvt.Text) * CDec(Resultados_rv.fi.Text) * CDec(Resultados_rv.facbi.Text))
        ' pn is rounded to 2 decimals before any use below.
        pn = Math.Round(Factores.pg(CDate(Datosgen.Proceso.Text)), 2)
        p = Factores.PV(Datosgen.fid.Text, Datosgen.sol.Text, Datosgen.inipag.Text, Datosgen.Proceso.Text, 1, 0)
        ' PV's result goes through Decimal before being kept in the Double VP.
        VP = CDec(p)
        If Datosgen.RV.Checked = True Then
            ' For Retiro under RV, pn is raised by 30% and rounded to 2 decimals before both uses.
            ' Example: pn 4,000 becomes 5,200, so monto is pbrcve times 5,200 times 1.02 plus VP
            ' times 5,200 rounded to cents.
            If Datosgen.Retiro.Checked = True Then

                Rec_insuficientes_rv.monto_rv.Text = Format(pbrcve * Math.Round(pn * 1.3, 2) * 1.02 + Math.Round(VP * Math.Round(pn * 1.3, 2), 2), "###,###,###,##0.00")
                Rec_insuficientes_rv.pen_rv.Text = Format(Math.Round(pn * 1.3, 2), "###,###,###,##0.00")

            Else
                ' The 0.004 is added before the two-decimal Format, so it can lift the shown cents
                ' by one.
                Rec_insuficientes_rv.monto_rv.Text = Format(pbrcve * pn * 1.02 + Math.Round(VP * pn, 2) + 0.004, "###,###,###,##0.00")
                Rec_insuficientes_rv.pen_rv.Text = Format(pn, "###,###,###,##0.00")
            End If
        Else
            If Datosgen.Retiro.Checked = True Then
                ' Under RP with Retiro checked, both fields get the text "No Aplica" instead of a
                ' number.
                Rec_insuficientes_rp.monto_rp.Text = "No Aplica"
                Rec_insuficientes_rp.pen_rp.Text = "No Aplica"
            Else
                ' The RP amount replaces the VP term with 12 times URV times pn, and adds the same
                ' 0.004 before formatting.
                Rec_insuficientes_rp.monto_rp.Text = Format(pbrcve * pn * 1.02 + 12 * primas.URV * pn + 0.004, "###,###,###,##0.00")
                Rec_insuficientes_rp.pen_rp.Text = Format(pn, "###,###,###,##0.00")
            End If
        End If
        ' Called last because carga_rec_insu reads the monto text written just above.
        carga_rec_insu()
    End Sub


    ''' <summary>
    ''' Every value here is read from Resultados_rv or Datosgen text, so cargardatos must have run
    ''' first.
    ''' </summary>
    Sub carga_resumen()

        If Datosgen.RV.Checked = True Then
            Resumen_rv.f_cal.Text = Resultados_rv.fpror.Text
            If Datosgen.Retiro.Checked = True Then
                Resumen_rv.TS.Text = "Retiro Anticipado"
            ElseIf Datosgen.Cesantía.Checked = True Then
                Resumen_rv.TS.Text = "Cesantía"
            ElseIf Datosgen.Vejez.Checked = True Then
                Resumen_rv.TS.Text = "Vejez"
            End If
            Resumen_rv.TP.Text = Resumen_rv.TS.Text
            If Datosgen.RV.Checked = True Then
                Resumen_rv.MOD_P.Text = "Renta Vitalicia"
            Else
                Resumen_rv.MOD_P.Text = "Retiro Programado"
            End If
            Resumen_rv.AÑOS_C.Text = Resultados_rv.acr.Text
            Resumen_rv.PEN.Text = Format(CDbl(Resultados_rv.renta_mc.Text), "###,###,###,##0.00")
            Resumen_rv.PAG_V.Text = Format(CDbl(Resultados_rv.vp.Text), "###,###,###,##0.00")
            Resumen_rv.CI.Text = Format(Factores.ci, "###,###,###,##0.00")
            Resumen_rv.MC.Text = Format(CDbl(Resultados_rv.mc.Text), "###,###,###,##0.00")
            ' EXC_CI is CI minus MC, both parsed back from the texts just formatted on this form.
            Resumen_rv.EXC_CI.Text = Format(CDbl(Resumen_rv.CI.Text) - CDbl(Resumen_rv.MC.Text), "###,###,###,##0.00")
            ' SCI is the sum of the three separately held balances typed into Datosgen.
            Resumen_rv.SCI.Text = Format(CDbl(Datosgen.sar92.Text) + CDbl(Datosgen.FOVISSSTE.Text) + CDbl(Datosgen.aportaciones.Text), "###,###,###,##0.00")
            ' REM_CI adds those balances back to the excess. Example: CI 500,000.00 and MC
            ' 420,000.00 give EXC_CI 80,000.00; with SCI 30,000.00, REM_CI is 110,000.00.
            Resumen_rv.REM_CI.Text = Format(CDbl(Resumen_rv.EXC_CI.Text) + CDbl(Resumen_rv.SCI.Text), "###,###,###,##0.00")
        Else
            Resumen_rp.f_cal.Text = Resultados_rv.fpror.Text
            If Datosgen.Retiro.Checked = True Then
                Resumen_rp.TS.Text = "Retiro Anticipado"
            ElseIf Datosgen.Cesantía.Checked = True Then
                Resumen_rp.TS.Text = "Cesantía"
            ElseIf Datosgen.Vejez.Checked = True Then
                Resumen_rp.TS.Text = "Vejez"
            End If
            Resumen_rp.TP.Text = Resumen_rp.TS.Text
            If Datosgen.RV.Checked = True Then
                Resumen_rp.mod_p.Text = "Renta Vitalicia"
            Else
                Resumen_rp.mod_p.Text = "Retiro Programado"
            End If
            Resumen_rp.AÑOS_C.Text = Resultados_rv.acr.Text
            ' When primas.compfamiliar equals 5, PEN shows 0 while PEN_AFORE below still shows
            ' renta_mc.
            If primas.compfamiliar = 5 Then
                Resumen_rp.PEN.Text = Format(0, "###,###,###,##0.00")
            Else
                Resumen_rp.PEN.Text = Format(CDbl(Resultados_rv.renta_mc.Text), "###,###,###,##0.00")
            End If
            Resumen_rp.PEN_AFORE.Text = Format(CDbl(Resultados_rv.renta_mc.Text), "###,###,###,##0.00")

            Resumen_rp.CI.Text = Format(Factores.ci, "###,###,###,##0.00")
            Resumen_rp.MC.Text = Format(CDbl(Resultados_rv.mc.Text), "###,###,###,##0.00")

            Resumen_rp.M_AFORE.Text = Format(CDbl(Resultados_rv.m_rp.Text), "###,###,###,##0.00")

            ' The RP excess also subtracts M_AFORE, which is "0" unless RP was checked when
            ' cargardatos ran.
            Resumen_rp.EXC_CI.Text = Format(CDbl(Resumen_rp.CI.Text) - CDbl(Resumen_rp.MC.Text) - CDbl(Resumen_rp.M_AFORE.Text), "###,###,###,##0.00")

            Resumen_rp.SCI.Text = Format(CDbl(Datosgen.sar92.Text) + CDbl(Datosgen.FOVISSSTE.Text) + CDbl(Datosgen.aportaciones.Text), "###,###,###,##0.00")

            Resumen_rp.REM_CI.Text = Format(CDbl(Resumen_rp.EXC_CI.Text) + CDbl(Resumen_rp.SCI.Text), "###,###,###,##0.00")
        End If
    End Sub
    ''' <summary>
    ''' Fills the header fields of the insufficient-resources form and the gap between the required
    ''' amount and ci; it needs monto_rv or monto_rp already written by rec_insuf.
    ''' </summary>
    Sub carga_rec_insu()
        If Datosgen.RV.Checked = True Then
            Rec_insuficientes_rv.f_cal.Text = Resultados_rv.fpror.Text
            If Datosgen.Retiro.Checked = True Then
                Rec_insuficientes_rv.TS.Text = "Retiro Anticipado"
            ElseIf Datosgen.Cesantía.Checked = True Then
                Rec_insuficientes_rv.TS.Text = "Cesantía"
            ElseIf Datosgen.Vejez.Checked = True Then
                Rec_insuficientes_rv.TS.Text = "Vejez"
            End If
            Rec_insuficientes_rv.TP.Text = Rec_insuficientes_rv.TS.Text
            If Datosgen.RV.Checked = True Then
                Rec_insuficientes_rv.MOD_P.Text = "Renta Vitalicia"
            Else
                Rec_insuficientes_rv.MOD_P.Text = "Retiro Programado"
            End If
            Rec_insuficientes_rv.AÑOS_C.Text = Resultados_rv.acr.Text
            If Datosgen.capital.Checked = True Then
                Rec_insuficientes_rv.tab_bio.Text = "Capital"
            Else
                Rec_insuficientes_rv.tab_bio.Text = "Estatutarias"
            End If
            Rec_insuficientes_rv.tasa_sub.Text = Datosgen.tasasub.Text
            Rec_insuficientes_rv.SA_CI.Text = Format(Factores.ci, "###,###,###,##0.00")
            ' SF_CI is the required amount minus ci. Example: monto 600,000.00 and ci 450,000.00
            ' give 150,000.00.
            Rec_insuficientes_rv.SF_CI.Text = Format(CDbl(Rec_insuficientes_rv.monto_rv.Text) - CDbl(Rec_insuficientes_rv.SA_CI.Text), "###,###,###,##0.00")
        Else
            Rec_insuficientes_rp.f_cal.Text = Resultados_rv.fpror.Text
            If Datosgen.Retiro.Checked = True Then
                Rec_insuficientes_rp.TS.Text = "Retiro Anticipado"
            ElseIf Datosgen.Cesantía.Checked = True Then
                Rec_insuficientes_rp.TS.Text = "Cesantía"
            ElseIf Datosgen.Vejez.Checked = True Then
                Rec_insuficientes_rp.TS.Text = "Vejez"
            End If
            Rec_insuficientes_rp.TP.Text = Rec_insuficientes_rp.TS.Text
            If Datosgen.RV.Checked = True Then
                Rec_insuficientes_rp.MOD_P.Text = "Renta Vitalicia"
            Else
                Rec_insuficientes_rp.MOD_P.Text = "Retiro Programado"
            End If
            Rec_insuficientes_rp.AÑOS_C.Text = Resultados_rv.acr.Text
            If Datosgen.capital.Checked = True Then
                Rec_insuficientes_rp.tab_bio.Text = "Capital"
            Else
                Rec_insuficientes_rp.tab_bio.Text = "Estatutarias"
            End If
            Rec_insuficientes_rp.tasa_sub.Text = Datosgen.tasasub.Text
            ' Only the RP form shows tasa_rp; the RV branch above does not copy it.
            Rec_insuficientes_rp.tasa_rp.Text = Datosgen.tasa_rp.Text
            Rec_insuficientes_rp.SA_CI.Text = Format(Factores.ci, "###,###,###,##0.00")
            Rec_insuficientes_rp.SF_CI.Text = Format(CDbl(Rec_insuficientes_rp.monto_rp.Text) - CDbl(Rec_insuficientes_rp.SA_CI.Text), "###,###,###,##0.00")
        End If

    End Sub
End Module
