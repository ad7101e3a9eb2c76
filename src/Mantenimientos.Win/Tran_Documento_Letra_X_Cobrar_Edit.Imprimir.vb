' Prints a saved receivable bill-of-exchange record as DevExpress report previews. The data comes
' from in-memory DataSets filled from the form's controls, the client lookup table and two grids:
' TB holds documents and TB_Cuota holds instalment letters. After a confirmation dialog, the
' user's letter-printing choice selects either a letter report laid out from a stored template or
' a combined exchange report listing documents and letters together. Under one system credential,
' each letter instead gets its own preview: the combined report with that letter attached as a
' subreport. Without letter printing, a voucher summary is attached when a voucher id is set.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports DevExpress.XtraReports.UI

Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads _Id_Registro, TB, TB_Cuota, busAuxiliar, busProyecto, cbMoneda, txtTipoCambio and
    ''' IdVoucher from the form, so those must already be loaded when it is called.
    ''' </summary>
    Sub Imprimir()

        Try
            ' Records with an id of zero or below produce no dialog and no output.
            If _Id_Registro > 0 Then

                ' ShowDialog blocks until the dialog closes. Its Tag and Letra_Por_Cobrar are
                ' still readable afterwards because the form is only disposed at End Using.
                Using f_Resumen As New Tran_Documento_Letra_X_Cobrar_Imprimir
                f_Resumen.ShowDialog()
                ' Printing continues only when the dialog leaves Tag as "1"; any other value ends
                ' the method with nothing shown.
                If f_Resumen.Tag = "1" Then

                    ' True leads to the letter printing paths below; False leads to the combined
                    ' document-and-letter report with the optional voucher subreport.
                    If f_Resumen.Letra_Por_Cobrar = True Then
                        ' Only this credential value takes the per-letter path; every other
                        ' credential prints all letters in a single report.
                        If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Welrorel Then
                            ' Each pass builds and previews a complete combined report for one
                            ' letter d. For example, three rows in TB_Cuota open three previews,
                            ' and each one lists every TB row plus all three letters, with only
                            ' the attached letter subreport differing.
                            For Each d As DataRow In TB_Cuota.Rows

                                Dim ds As New DataSet

                                Actualizar_Labels()

                                ' A fresh structure is taken on each pass, so detail rows from
                                ' earlier letters never accumulate in the next preview.
                                ds = fnEstructura()

                                ' The header fields are copied onto every row so the report can
                                ' read them from any detail. Each TB row becomes a detail under
                                ' the "DOCUMENTO(S)" heading, dated with the emission date and
                                ' carrying the row's own soles and dollar totals.
                                For Each x As DataRow In TB.Rows
                                    Dim dr As DataRow = ds.Tables(0).NewRow
                                    dr.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                    dr.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                                    dr.Item("fecha") = deFechaEmision.EditValue
                                    dr.Item("moneda") = cbMoneda.Text
                                    dr.Item("glosa") = txtGlosa.EditValue
                                    dr.Item("tipo_cambio") = txtTipoCambio.EditValue
                                    dr.Item("total") = txtTotal.EditValue
                                    dr.Item("cliente") = busAuxiliar.Descripcion
                                    ' Client address, identity number and phone come from the
                                    ' first row of the client lookup's table; an empty table
                                    ' raises an error here.
                                    dr.Item("cliente_direccion") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                                    dr.Item("cliente_ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                                    dr.Item("cliente_telefono") = busAuxiliar.Tabla.Rows(0).Item("telefono")
                                    ' proyecto is left null when the project lookup is hidden,
                                    ' which matches the project labels hidden on the report below.
                                    If busProyecto.Visible = True Then
                                        dr.Item("proyecto") = busProyecto.Descripcion
                                    Else
                                        dr.Item("proyecto") = DBNull.Value
                                    End If
                                    dr.Item("documento_letra") = "DOCUMENTO(S)"
                                    dr.Item("fecha_det") = deFechaEmision.EditValue
                                    dr.Item("glosa_det") = x("glosa")
                                    dr.Item("documento_det") = x("doc")
                                    dr.Item("importe_soles") = x("total_soles")
                                    dr.Item("importe_dolares") = x("total_dolares")
                                    ds.Tables(0).Rows.Add(dr)
                                Next


                                ' Each letter becomes a detail under "LETRA(S)", dated at its due
                                ' date and carrying its own document number.
                                For Each x As DataRow In TB_Cuota.Rows
                                    Dim dr As DataRow = ds.Tables(0).NewRow
                                    dr.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                    dr.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                                    dr.Item("fecha") = deFechaEmision.EditValue
                                    dr.Item("moneda") = cbMoneda.Text
                                    dr.Item("glosa") = txtGlosa.EditValue
                                    dr.Item("tipo_cambio") = txtTipoCambio.EditValue
                                    dr.Item("total") = txtTotal.EditValue
                                    dr.Item("cliente") = busAuxiliar.Descripcion
                                    dr.Item("cliente_direccion") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                                    dr.Item("cliente_ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                                    dr.Item("cliente_telefono") = busAuxiliar.Tabla.Rows(0).Item("telefono")
                                    If busProyecto.Visible = True Then
                                        dr.Item("proyecto") = busProyecto.Descripcion
                                    Else
                                        dr.Item("proyecto") = DBNull.Value
                                    End If
                                    dr.Item("documento_letra") = "LETRA(S)"
                                    dr.Item("fecha_det") = x("fecha_vence")
                                    dr.Item("glosa_det") = "LETRA"
                                    dr.Item("documento_det") = x("documento")
                                    ' With currency code "01", the letter amount is the soles
                                    ' amount and dollars are derived from it. For example, 370 at
                                    ' a rate of 3.70 gives 370 soles and 100 dollars. With any
                                    ' other code, 100 at 3.70 gives 370 soles and 100 dollars.
                                    If cbMoneda.EditValue = "01" Then
                                        dr.Item("importe_soles") = x("importe")
                                        dr.Item("importe_dolares") = x("importe") / txtTipoCambio.EditValue
                                    Else
                                        dr.Item("importe_soles") = x("importe") * txtTipoCambio.EditValue
                                        dr.Item("importe_dolares") = x("importe")
                                    End If

                                    ds.Tables(0).Rows.Add(dr)
                                Next

                                ds.Tables(0).AcceptChanges()

                                ' Declared as Object, so members such as SqlConnection1,
                                ' lbProyecto and XrSubreport1 are resolved by late binding at run
                                ' time.
                                Dim Rpt As Object = New Reportes.Win.Rpt_Canje_Letra_x_Cobrar

                                rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
                                rpt.DataSource = ds

                                ' The project and work labels appear only when the project lookup
                                ' is visible on the form.
                                If busProyecto.Visible = True Then
                                    rpt.lbProyecto.Visible = True
                                    rpt.lbObra.Visible = True
                                Else
                                    rpt.lbProyecto.Visible = False
                                    rpt.lbObra.Visible = False
                                End If

                                ' This second structure holds exactly one row, describing only
                                ' letter d, for the letter subreport.
                                Dim ds_E As New DataSet

                                ds_E = fnEstructura()

                                Dim dr_E As DataRow = ds_E.Tables(0).NewRow
                                dr_E.Item("documento") = d.Item("documento")
                                dr_E.Item("fecha") = deFechaEmision.EditValue
                                dr_E.Item("fecha_vencimiento") = d.Item("fecha_vence")
                                ' The "n" format applies group separators and two decimals. With a
                                ' comma-grouping culture, 1234.5 becomes "1,234.50".
                                dr_E.Item("importe") = Format(d.Item("importe"), "n")
                                dr_E.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                ' Commas are stripped before conversion to words. Continuing the
                                ' example, Numeros_Letras receives "1234.50", and the currency
                                ' text from cbMoneda is appended after a space.
                                dr_E.Item("importe_letras") = TelviZo.BusinessEntities.Definiciones.Numeros_Letras(Format(d.Item("importe"), "n").Replace(",", "")) & " " & cbMoneda.Text

                                dr_E.Item("persona") = busAuxiliar.Descripcion
                                dr_E.Item("persona_direccion") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                                dr_E.Item("persona_ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                                dr_E.Item("persona_telefono") = busAuxiliar.Tabla.Rows(0).Item("telefono")

                                ds_E.Tables(0).Rows.Add(dr_E)

                                ds_E.Tables(0).AcceptChanges()

                                ' The letter subreport's layout is replaced by stored template
                                ' text from Plantilla_BL.traerPlantilla before it is bound.
                                Dim Rpt_E As Object = New Reportes.Win.Rpt_Letra_x_Cobrar

                                ' LoadLayout reads from a file, so the stored template text is
                                ' first written to a random name in the temp folder plus "_repx".
                                Dim tmpLayout_E As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
                                System.IO.File.WriteAllText(tmpLayout_E, Plantilla_BL.traerPlantilla(51, ""))
                                Rpt_E.LoadLayout(tmpLayout_E)
                                System.IO.File.Delete(tmpLayout_E)

                                Rpt_E.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
                                ' girador takes the "doc" value of the first document row, or an
                                ' empty string when TB has no rows.
                                If TB.Rows.Count > 0 Then
                                    Rpt_E.Parameters("girador").Value = TB.Rows(0).Item("doc")
                                Else
                                    Rpt_E.Parameters("girador").Value = ""
                                End If

                                Rpt_E.DataSource = ds_E
                                ' The one-row letter report is attached as the subreport, then the
                                ' preview opens once per letter.
                                Rpt.XrSubreport1.ReportSource = Rpt_E
                                Rpt.ShowPreview()

                            Next
                        Else
                            ' In this path all letters go into one dataset, one row per TB_Cuota
                            ' row, and are shown in a single preview.
                            Dim ds As New DataSet

                            ds = fnEstructura()

                            For Each x As DataRow In TB_Cuota.Rows
                                Dim dr As DataRow = ds.Tables(0).NewRow
                                dr.Item("documento") = x.Item("documento")
                                dr.Item("fecha") = deFechaEmision.EditValue
                                dr.Item("fecha_vencimiento") = x.Item("fecha_vence")
                                dr.Item("importe") = Format(x.Item("importe"), "n")
                                dr.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                dr.Item("importe_letras") = TelviZo.BusinessEntities.Definiciones.Numeros_Letras(Format(x.Item("importe"), "n").Replace(",", "")) & " " & cbMoneda.Text

                                dr.Item("persona") = busAuxiliar.Descripcion
                                dr.Item("persona_direccion") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                                dr.Item("persona_ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                                dr.Item("persona_telefono") = busAuxiliar.Tabla.Rows(0).Item("telefono")

                                ds.Tables(0).Rows.Add(dr)
                            Next

                            ds.Tables(0).AcceptChanges()

                            Dim tmpLayout As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"
                            ' The layout text is taken from the "archivo" column of the first row
                            ' this lookup returns; later rows are ignored.
                            Dim TB_Plantilla As DataTable = Plantilla_BL.Lista_CB(7, "N")
                            Dim Plantilla As String = ""
                            If TB_Plantilla.Rows.Count > 0 Then
                                Plantilla = TB_Plantilla.Rows(0).Item("archivo").ToString()
                            Else
                                ' Without a template there is nothing to print.
                                AlertControl1.Show(Me, "Error", "Debe crear una plantilla para LxC", "", My.Resources.problema)
                                Exit Sub
                            End If

                            Dim Rpt As New Reportes.Win.Rpt_Letra_x_Cobrar

                            Rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
                            ' As in the per-letter path, the template text is written to a
                            ' temporary file only so LoadLayout can read it, and the file is
                            ' deleted right after loading.
                            System.IO.File.WriteAllText(tmpLayout, Plantilla)
                            Rpt.LoadLayout(tmpLayout)
                            System.IO.File.Delete(tmpLayout)

                            If TB.Rows.Count > 0 Then
                                Rpt.Parameters("girador").Value = TB.Rows(0).Item("doc")
                            Else
                                Rpt.Parameters("girador").Value = ""
                            End If

                            Rpt.DataSource = ds
                            ' The report binds to the table of this name. Table 0 from
                            ' fnEstructura is therefore expected to carry it, or the letter rows
                            ' will not reach the report.
                            Rpt.DataMember = "TB_LETRA_X_COBRAR"
                            Rpt.ShowPreview()

                        End If
                    Else

                        ' The rows built here match those of the per-letter path, but they are
                        ' built once and shown in a single preview with no letter subreport.
                        Dim ds As New DataSet

                        Actualizar_Labels()

                        ds = fnEstructura()

                        For Each x As DataRow In TB.Rows
                            Dim dr As DataRow = ds.Tables(0).NewRow
                            dr.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                            dr.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                            dr.Item("fecha") = deFechaEmision.EditValue
                            dr.Item("moneda") = cbMoneda.Text
                            dr.Item("glosa") = txtGlosa.EditValue
                            dr.Item("tipo_cambio") = txtTipoCambio.EditValue
                            dr.Item("total") = txtTotal.EditValue
                            dr.Item("cliente") = busAuxiliar.Descripcion
                            dr.Item("cliente_direccion") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                            dr.Item("cliente_ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                            dr.Item("cliente_telefono") = busAuxiliar.Tabla.Rows(0).Item("telefono")
                            If busProyecto.Visible = True Then
                                dr.Item("proyecto") = busProyecto.Descripcion
                            Else
                                dr.Item("proyecto") = DBNull.Value
                            End If
                            dr.Item("documento_letra") = "DOCUMENTO(S)"
                            dr.Item("fecha_det") = deFechaEmision.EditValue
                            dr.Item("glosa_det") = x("glosa")
                            dr.Item("documento_det") = x("doc")
                            dr.Item("importe_soles") = x("total_soles")
                            dr.Item("importe_dolares") = x("total_dolares")
                            ds.Tables(0).Rows.Add(dr)
                        Next


                        For Each x As DataRow In TB_Cuota.Rows
                            Dim dr As DataRow = ds.Tables(0).NewRow
                            dr.Item("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                            dr.Item("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                            dr.Item("fecha") = deFechaEmision.EditValue
                            dr.Item("moneda") = cbMoneda.Text
                            dr.Item("glosa") = txtGlosa.EditValue
                            dr.Item("tipo_cambio") = txtTipoCambio.EditValue
                            dr.Item("total") = txtTotal.EditValue
                            dr.Item("cliente") = busAuxiliar.Descripcion
                            dr.Item("cliente_direccion") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                            dr.Item("cliente_ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                            dr.Item("cliente_telefono") = busAuxiliar.Tabla.Rows(0).Item("telefono")
                            If busProyecto.Visible = True Then
                                dr.Item("proyecto") = busProyecto.Descripcion
                            Else
                                dr.Item("proyecto") = DBNull.Value
                            End If
                            dr.Item("documento_letra") = "LETRA(S)"
                            dr.Item("fecha_det") = x("fecha_vence")
                            dr.Item("glosa_det") = "LETRA"
                            dr.Item("documento_det") = x("documento")
                            If cbMoneda.EditValue = "01" Then
                                dr.Item("importe_soles") = x("importe")
                                dr.Item("importe_dolares") = x("importe") / txtTipoCambio.EditValue
                            Else
                                dr.Item("importe_soles") = x("importe") * txtTipoCambio.EditValue
                                dr.Item("importe_dolares") = x("importe")
                            End If

                            ds.Tables(0).Rows.Add(dr)
                        Next

                        ds.Tables(0).AcceptChanges()

                        Dim Rpt As Object = New Reportes.Win.Rpt_Canje_Letra_x_Cobrar

                        Rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
                        RPt.DataSource = ds

                        If busProyecto.Visible = True Then
                            Rpt.lbProyecto.Visible = True
                            Rpt.lbObra.Visible = True
                        Else
                            Rpt.lbProyecto.Visible = False
                            Rpt.lbObra.Visible = False
                        End If

                        ' With a positive voucher id, the voucher summary dataset is loaded and
                        ' attached as the subreport. Otherwise the report footer is hidden, so no
                        ' empty subreport area is printed.
                        If IdVoucher > 0 Then
                            Dim ds_vr As New DataSet()
                            ds_vr = TelviZo.BusinessLogic.Rpt_Contabilidad_BL.Listar_Voucher_Resumen(IdVoucher)
                            Dim Rpt_x_voucher As New Reportes.Win.Rpt_Voucher_Resumen
                            Rpt_x_voucher.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
                            Rpt_x_voucher.DataSource = ds_vr
                            Rpt.XrSubreport1.ReportSource = Rpt_x_voucher
                            ' The footer is made visible only together with the attached voucher
                            ' summary.
                            Rpt.ReportFooter.Visible = True
                        Else
                            Rpt.ReportFooter.Visible = False
                        End If

                        Rpt.ShowPreview()

                    End If
                End If
                End Using
            End If

        Catch ex As Exception
            ' Every failure in this method, including a missing client row, lands
            ' here. The exception message is shown as the alert detail.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
