' Validates a purchase request built on this form, copies it into the business entity and saves it
' as new or updated, and prints it through a stored report template. Grabar is the entry point: it
' commits the grid edit, checks the header with Validar_Cabecera, checks every line in TB, asks
' for confirmation, and only then calls Grabar_solicitud to fill BE. BE is then passed with
' TB_Dist to the business layer. TB holds the request lines and TB_Dist the cost-center split
' rows, which are tied to a line by product code and warehouse. Imprimir builds its report rows
' from TB and reads the request number and users from BE as BE holds them at that moment.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Fills BE from the header controls, then turns each TB row into a DetalleBE carrying its own
    ''' distribution list. Grabar calls it only after all checks pass, so the TB columns read here
    ''' are already known to be valid.
    ''' </summary>
    Sub Grabar_solicitud()
        BE.IdSolicitud = _Id_Registro
        BE.IdAuditoria = IdAuditoria
        BE.Fecha_Solicitud = deFechaEmision.EditValue
        BE.Codigo_moneda = cbMoneda.Codigo
        BE.Observacion = txtObs.EditValue
        Actualizar("")
        Actualizar_Labels()
        BE.Tipo_cambio = txtTipoCambio.EditValue
        BE.Titulo_uso = txtTitulo.Text
        BE.Area_trabajo = cboAreaTrabajo.Codigo
        BE.Idproyecto = CInt(cboProyecto.Codigo)
        BE.Idmodulo = Idmodulo

        ' The header delivery date is the latest line delivery date; the empty filter makes
        ' Compute scan all rows. Grabar rejects an empty TB first, so there is always at least one
        ' date to take the max of.
        BE.Fecha_entrega = TB.Compute("max(fecha_entrega)", "")

        Dim Det As Compra_Solicitud_BE.DetalleBE
        Dim Lista As New List(Of Compra_Solicitud_BE.DetalleBE)
        Dim Id_Item As Integer
        For Each row As DataRow In TB.Rows
            Det = New Compra_Solicitud_BE.DetalleBE
            Det.Codigo_Producto = row.Item("codigo_producto")
            Det.Descripcion_Articulo = row.Item("descripcion_articulo")
            Det.Marca = row.Item("marca")
            Det.Flag_InAfecto = row.Item("flag_inafecto")
            ' Format rounds to four decimals as text before the value reaches the property, for
            ' example 2.123456 becomes "2.1235".
            Det.Cantidad_Solicitada = Format(row.Item("cantidad_solicitada"), "n4")
            ' The "n" format keeps two decimals, so 3.14159 is stored as 3.14; the total on the
            ' next line is rounded the same way.
            Det.Precio_Referencial = Format(row.Item("precio_referencial"), "n")
            Det.Importe_total = Format(row.Item("importe_total"), "n")
            Det.Codigo_UniMed = Trim(row.Item("codigo_unimed"))
            Det.Obs_Item = row.Item("obs_item")
            Det.IdAlmacen = row.Item("idalmacen")
            ' Nullable columns are turned into "" or 0 here, so the entity never receives DBNull
            ' for these fields.
            Det.Centro_costo = IIf(IsDBNull(row.Item("centro_costo")), "", row.Item("centro_costo"))
            Det.Fecha_Entrega = row.Item("fecha_entrega")
            Det.Codigo_estado = row.Item("codigo_estado")
            Det.Partida = IIf(IsDBNull(row.Item("partida")), "", row.Item("partida"))
            Det.Cuenta = IIf(IsDBNull(row.Item("cuenta")), "", row.Item("cuenta"))
            Det.Tipo_compra = IIf(IsDBNull(row.Item("tipo_compra")), 0, row.Item("tipo_compra"))

            Lista.Add(Det)

            Id_Item = 0
            Dim DetDist As Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE
            Dim LD As New List(Of Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE)
            ' The product code is matched as quoted text and the warehouse id as a bare number. A
            ' line with no matching split rows gets an empty distribution list.
            For Each rowD As DataRow In TB_Dist.Select("codigo_producto='" & row.Item("codigo_producto") & "' and idalmacen=" & row.Item("idalmacen"))
                DetDist = New Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE
                Id_Item += 1
                DetDist.Codigo_producto = rowD.Item("codigo_producto")
                DetDist.IdAlmacen = rowD.Item("idalmacen")
                DetDist.Centro_Costo = rowD.Item("centro_costo")
                ' Split rows carry no quantity of their own; the split lives only in percentage
                ' and amount, and each of these becomes 0 when null.
                DetDist.Cantidad_Solicitada = 0
                DetDist.Porcentaje = IIf(IsDBNull(rowD.Item("porcentaje")), 0, rowD.Item("porcentaje"))
                DetDist.Importe = IIf(IsDBNull(rowD.Item("importe")), 0, rowD.Item("importe"))
                LD.Add(DetDist)
            Next
            Det.Distribuciones = LD
        Next
        BE.Detalles = Lista
    End Sub


    ''' <summary>
    ''' Checks currency, then exchange rate, then work area, and stops at the first failure with an
    ''' alert. It returns True only when all three pass.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        If cbMoneda.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso Denegado", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If

        ' An exchange rate of zero means no rate was found for the date, so saving is refused; no
        ' control gets focus because the user cannot pick the rate.
        If txtTipoCambio.EditValue = 0 Then
            AlertControl1.Show(Me, "Proceso Denegado", "No se encontro el TC, comuniquese con Finanzas", "", My.Resources.problema)
            Return False
        End If

        If cboAreaTrabajo.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso Denegado", "Te falto elegir el Area de Trabajo", "", My.Resources.problema)
            cboAreaTrabajo.Focus()
            Return False
        End If

        Return True
    End Function

    Sub Grabar()
        Try
            ' Pushes any cell still being edited into TB, so the checks below and Grabar_solicitud
            ' see the value just typed.
            gvSolicitud.UpdateCurrentRow()

            If Not Validar_Cabecera() Then
                Return

            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos para realizar la Orden de Compra.", "", My.Resources.problema)
                Return
            End If

            ' The project is required only while its combo is visible; a code of 0 counts as no
            ' project chosen.
            If cboProyecto.Visible Then
                If CDbl(cboProyecto.Codigo) = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar el proyecto.", "", My.Resources.problema)
                    Return
                End If
            End If

            ' Rows are checked in grid order, and the first failing row stops the whole save with
            ' a message naming its product code. A negative quantity and a zero quantity get
            ' separate messages.
            For Each row As DataRow In TB.Rows
                If row.Item("cantidad_solicitada") < 0 Then
                    AlertControl1.Show(Me, "Denegado", "Cód. " & row.Item("codigo_producto") & " tiene una Cantidad inválida.", "", My.Resources.problema)
                    Return
                End If

                If row.Item("cantidad_solicitada") = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Cód. " & row.Item("codigo_producto") & " no tiene Cantidad.", "", My.Resources.problema)
                    Return
                End If

                If row.Item("precio_referencial") < 0 Then
                    AlertControl1.Show(Me, "Denegado", "Cód. " & row.Item("codigo_producto") & " tiene un Precio Unitario inválido.", "", My.Resources.problema)
                    Return
                End If

                ' A warehouse is needed both for the save and for the product-and-warehouse match
                ' that links split rows to this line.
                If IsDBNull(row.Item("idalmacen")) Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar el almacén de destino.", "", My.Resources.problema)
                    Return
                End If

                ' Only the Lorvivel_Polar credential requires an account on each line, and a
                ' cost-center split when that account demands one.
                Select Case General.CredencialSistema

                    Case General.eCredencial.Lorvivel_Polar
                        If IsDBNull(row.Item("cuenta")) Then
                            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Cuenta al codigo " & row.Item("codigo_producto"), "", My.Resources.problema)
                            Return
                        End If

                        ' The chart-of-accounts id is fetched again for every row; a result of 0
                        ' means the company has none for the year.
                        Dim idPlanContable = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
                        If idPlanContable = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", "", My.Resources.problema)
                            Return
                        End If

                        Dim Plan As New Plan_Contable_BE
                        Plan = Plan_Contable_BL.Obtener(row.Item("cuenta"), idPlanContable)

                        ' When the account is marked "S", the line must have at least one TB_Dist
                        ' row with the same product and warehouse.
                        If Plan.CC_Obligatorio = "S" Then
                            If TB_Dist.Select("codigo_producto='" & row.Item("codigo_producto") & "' and idalmacen='" & row.Item("idalmacen") & "'").Count() = 0 Then
                                AlertControl1.Show(Me, "Denegado", "El código " & row.Item("codigo_producto") & " en el almacén " & row.Item("abreviado") & " requiere distribución por centro de costo.", "", My.Resources.problema)
                                Return
                            End If
                        End If

                End Select

            Next

            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Solicitud"
            f.Mensaje = "¿Desea Grabar la Solicitud?"
            f.ShowDialog()

            ' The save goes ahead only when Tag is "1" and Respuesta is True; any other dialog
            ' result leaves the request unsaved.
            If f.Tag = "1" Then
                If f.Respuesta Then

                    Grabar_solicitud()

                    ' An id of 0 means a new request. Nuevo returns the new id, which is kept on
                    ' success before the parent list is refreshed and the form closes. An existing
                    ' request goes through Actualiza, and the form stays open either way.
                    If _Id_Registro = 0 Then

                        Dim Id_Solicitud As Integer = Compra_Solicitud_BL.Nuevo(BE, TB_Dist)

                        If Id_Solicitud > 0 Then
                            AlertControl1.Show(Me, "Exito", "Se grabo la Solicitud", "Ok", My.Resources.ok)
                            _Id_Registro = Id_Solicitud

                            Padre.Actualizar()
                            Padre.Focus()

                            Close()
                        Else
                            AlertControl1.Show(Me, "Denegado", "No se grabo la Solicitud", "error", My.Resources.problema)
                        End If
                    Else

                        If Compra_Solicitud_BL.Actualiza(BE, TB_Dist) Then
                            AlertControl1.Show(Me, "Exito", "Se actualizo la Solicitud", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Denegado", "No se actualizo la Solicitud", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception from the checks, lookups or the save shows the same support message,
            ' with the exception text as detail.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub


    ''' <summary>
    ''' Loads the "tasa_igv" parameter for the given year and month into IGV; if the lookup throws,
    ''' IGV keeps its earlier value.
    ''' </summary>
    Sub Tasa_IGV(Anio As Integer, Mes As Integer)
        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the dataset from Listar_Solicitud and appends one row per TB line to its first table,
    ''' mixing header values from the controls and BE. It then loads the stored layout and opens a
    ''' preview bound to that dataset.
    ''' </summary>
    Sub Imprimir()
        Try
            Dim Doc As Integer = 0
            Dim Dataset As New DataSet
            Dim P_BE As New Producto_BE
            Dim L_BE As New Familia_Linea_BE
            Dataset = Rpt_Logistica_BL.Listar_Solicitud()

            Dim fila As DataRow

            For Each row As DataRow In TB.Rows
                fila = Dataset.Tables(0).NewRow()
                fila("empresa") = Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                fila("ruc") = Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                ' Pads the request number to six digits, for example 42 prints as "000042".
                fila("documento") = Format(BE.Numero_Solicitud, "000000")
                fila("titulo_uso") = txtTitulo.EditValue
                fila("fecha") = deFechaEmision.EditValue
                fila("fecha_entrega") = row.Item("fecha_entrega")
                fila("area_trabajo") = cboAreaTrabajo.Descripcion
                fila("secuencia") = row.Item("secuencia")
                fila("partida_nombre") = IIf(IsDBNull(row.Item("nombre_partida")), "", row.Item("nombre_partida"))
                ' Item numbers follow TB order as 1, 2, 3…, independent of the line's secuencia
                ' value.
                Doc += 1
                fila("item") = Doc
                fila("codigo_producto") = row.Item("codigo_producto")
                fila("codigo_compra") = IIf(IsDBNull(row.Item("codigo_compra")), "NO DEFINIO", row.Item("codigo_compra"))
                fila("observacion") = txtObs.EditValue
                fila("producto") = row.Item("descripcion_articulo")
                ' The unit abbreviation comes from the first TB_UM match on the trimmed unit code;
                ' with no match, "um" stays unset.
                For Each row2 As DataRow In TB_UM.Select("codigo_unimed='" & Trim(row.Item("codigo_unimed")) & "'")
                    fila("um") = row2.Item("abreviado")
                    Exit For
                Next

                fila("cantidad") = row.Item("cantidad_solicitada")
                fila("obs_det") = row.Item("obs_item")
                fila("almacen") = row.Item("abreviado")
                fila("aprobado_por") = BE.Usuario_aprobador
                fila("solicitado_por") = BE.Usuario_creacion
                fila("precio_unitario") = row.Item("precio_referencial")
                ' The printed line amount is recomputed as price times quantity, for example 2.5 ×
                ' 4 = 10, rather than read from importe_total.
                fila("importe_total_item") = row.Item("precio_referencial") * row.Item("cantidad_solicitada")

                Select Case General.CredencialSistema
                    ' Only these two credentials print the product line, at the cost of two
                    ' lookups per row.
                    Case General.eCredencial.Sistemas_de_Ventas_Multicanal, General.eCredencial.Magma_Cono_Sur_Multicanal
                        P_BE = Producto_BL.Obtener(row.Item("codigo_producto"))
                        L_BE = FamiliaLinea_BL.Obtener(P_BE.Idcategoria, P_BE.Idlinea, False)
                        fila("linea") = L_BE.Linea
                End Select

                Dataset.Tables(0).Rows.Add(fila)
            Next
            ' AcceptChanges marks the added rows as unchanged before the dataset is handed to the
            ' report.
            Dataset.Tables(0).AcceptChanges()
            Dim frm As New Reportes.Win.Rpt_Solicitud

            ' A random name in the temp folder; no file exists there until WriteAllText.
            Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & "_repx"
            Dim plantilla As String = ""

            ' An empty template stops the print with an alert before any file is written.
            plantilla = Plantilla_BL.traerPlantilla(5003, "S")
            If plantilla = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                Return
            End If
            ' LoadLayout reads from a path, so the template text is written to the temp file,
            ' loaded, and deleted right after.
            IO.File.WriteAllText(path, plantilla)

            frm.LoadLayout(path)
            IO.File.Delete(path)
            frm.SqlConnection1.ConnectionString = General.Conexion()
            frm.DataSource = Dataset
            frm.ShowPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


#End Region


End Class
