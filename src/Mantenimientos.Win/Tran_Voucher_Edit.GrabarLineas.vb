' Manages the journal-entry lines of the voucher edit form and saves the voucher. The lines live
' in the shared DataTable TB. No_Registrado adds or edits a row through a detail dialog, and
' Actualizar_Labels recomputes debit, credit and balance totals in soles and dollars. Grabar runs
' a chain of checks, asks for confirmation, calls Grabar_Voucher to copy the header and TB into
' BE, and then inserts or updates according to _Id_Registro. After the first successful insert,
' _Id_Registro holds the new id, so later saves update and Imprimir can preview. Salir asks before
' closing only while the nuevo flag is set.
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Imports System.Data.OleDb
Partial Public Class Tran_Voucher_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recomputes totals from every row of TB using the dh column: "D" rows add to debit, "H" rows
    ''' add to credit, and rows with any other value are ignored. Balance is debit minus credit, so
    ''' D 100.00 and H 100.00 in soles give Saldo_Soles 0.
    ''' </summary>
    Sub Actualizar_Labels()
        Debe_Soles = 0
        Debe_Dolares = 0
        Haber_Soles = 0
        Haber_Dolares = 0
        Saldo_Soles = 0
        Saldo_Dolares = 0
        For Each Row As DataRow In TB.Rows
            If Row.Item("dh") = "D" Then
                Debe_Soles = Debe_Soles + Row.Item("importe_soles")
                Debe_Dolares = Debe_Dolares + Row.Item("importe_dolares")
            ElseIf Row.Item("dh") = "H" Then
                Haber_Soles = Haber_Soles + Row.Item("importe_soles")
                Haber_Dolares = Haber_Dolares + Row.Item("importe_dolares")
            End If
        Next
        Saldo_Soles = Debe_Soles - Haber_Soles
        Saldo_Dolares = Debe_Dolares - Haber_Dolares

        ' The text boxes receive the totals, and Grabar later reads the balance boxes rather than
        ' the fields, so the two must be refreshed together.
        txtDebeSoles.EditValue = Debe_Soles
        txtDebeDolares.EditValue = Debe_Dolares
        txtHaberSoles.EditValue = Haber_Soles
        txtHaberDolares.EditValue = Haber_Dolares

        txtSaldoSoles.EditValue = Saldo_Soles
        txtSaldoDolares.EditValue = Saldo_Dolares
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order: commit the grid edit, header, closed period, at least one line,
    ''' positive total, zero balance. Any failure shows an alert and returns before BE is touched.
    ''' </summary>
    Sub Grabar()
        Try

            ' Commits a cell still being edited in GridView2, so the last typed amount counts in
            ' the totals below.
            Me.GridView2.UpdateCurrentRow()

            If Validar_Cabecera() = False Then
                Exit Sub
            Else

            End If
            ' The period is identified by year, month and book, and a return of "S" blocks saving.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(spAnio.EditValue, cbMes.EditValue, cbLibro.EditValue) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)

                Exit Sub
            End If
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los Detalles para realizar el Asiento", "error", My.Resources.problema)
                Exit Sub
            End If
            ' Refreshes the balance boxes so the balance check further down sees the current rows.
            Actualizar_Labels()
            Dim Total_S, Total_D As Decimal
            Total_D = 0 : Total_S = 0
            ' Sums all amounts regardless of D/H, giving gross movement. With D 50 and H 50 in
            ' soles, Total_S is 100.
            For Each row As DataRow In TB.Rows
                Total_S = Total_S + row.Item("importe_soles")
                Total_D = Total_D + row.Item("importe_dolares")

            Next
            ' Rejects only when both currency totals are zero or less, so a single positive
            ' currency is enough to pass.
            If Total_S <= 0 And Total_D <= 0 Then
                AlertControl1.Show(Me, "Error", "El Importe Total del Asiento debe ser mayor a cero", "error", My.Resources.problema)
                Exit Sub
            Else
            End If
            ' Requires an exact zero balance in both currencies. Debit 100.00 against credit 99.99
            ' leaves 0.01 and blocks the save.
            If txtSaldoSoles.EditValue <> 0.0 Or txtSaldoDolares.EditValue <> 0.0 Then
                AlertControl1.Show(Me, "Error", "El Asiento esta descuadrado", "error", My.Resources.problema)
                Exit Sub
            End If
            Dim Mensaje As New Mensaje_Confirmacion
            Mensaje.Titulo = "Asiento" : Mensaje.Mensaje = "¿Desea Grabar el Asiento?"

            Mensaje.ShowDialog()

            ' Saving needs both Tag "1" and Respuesta True; any other way of closing the dialog
            ' saves nothing.
            If Mensaje.Tag = "1" Then
                If Mensaje.Respuesta = True Then

                    ' BE is rebuilt from the header controls and TB before either the insert or
                    ' the update.
                    Grabar_Voucher(spAnio.EditValue, cbMes.EditValue, txtConcepto.EditValue)
                    ' Zero means the voucher has never been stored, so it is inserted; otherwise
                    ' the existing id is updated.
                    If _Id_Registro = 0 Then
                        Dim Valor As Integer = Voucher_BL.Nuevo(BE)
                        ' Nuevo returns the new id. A positive value is kept in _Id_Registro, so
                        ' the next Grabar takes the update path and Imprimir can preview.
                        If Valor > 0 Then
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Asiento", "Ok", My.Resources.ok)
                            _Id_Registro = Valor
                            ' The parent list is refreshed only while it is still visible.
                            If _Padre.Visible = True Then
                                _Padre.Actualizar()
                            End If
                            ' For a new id of 57, the form Tag becomes "ASIENTO-57" before Inicio
                            ' runs.
                            Me.Tag = "ASIENTO-" & _Id_Registro
                            Inicio()

                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el Asiento", "error", My.Resources.problema)

                        End If
                    Else
                        If Voucher_BL.Actualiza(BE) = True Then
                            AlertControl1.Show(Me, "Actualizado", "Se actualizo el Asiento", "Ok", My.Resources.ok)
                            If _Padre.Visible = True Then
                                _Padre.Actualizar()
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el Asiento", "error", My.Resources.problema)

                        End If
                    End If

                End If

            End If


        Catch ex As Exception
            ' Any exception in the save flow ends as an alert showing its message instead of
            ' propagating.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    ''' <summary>
    ''' IdVoucher takes _Id_Registro, so it is zero for a voucher not yet stored. Flag_Automatico is
    ''' always "N" from here.
    ''' </summary>
    Sub Grabar_Voucher(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Glosa As String)
        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = _Id_Registro
        BE.Anio = Anio
        BE.Mes = Mes
        BE.Codigo_Libro = cbLibro.EditValue
        BE.Fecha = deFechaEmision.EditValue

        BE.Glosa = Glosa
        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Flag_Automatico = "N"
        BE.Codigo_Moneda = cbMoneda.EditValue
        ' Currency code "01" maps to "S", and every other code maps to "$". Each detail line below
        ' follows the same rule with its own codigo_moneda.
        If cbMoneda.EditValue = "01" Then
            BE.Moneda = "S"
        Else
            BE.Moneda = "$"
        End If
        ' CARGA EL GRID EN LA CLASE VOUCHER
        Dim Contador As Integer = 0
        Dim List_Detalles As New List(Of Voucher_BE.DetalleBE)
        Dim Det As Voucher_BE.DetalleBE
        ' Secuencia is renumbered 1 to n in the current TB row order, ignoring the secuencia
        ' column kept in the rows.
        For Each row As DataRow In TB.Rows
            Contador = Contador + 1

            Det = New Voucher_BE.DetalleBE
            Det.Secuencia = Contador
            Det.Cuenta = Trim(row.Item("cuenta"))
            Det.Partida = Trim(row.Item("partida"))
            Det.Codigo_Concepto = row.Item("codigo_concepto")
            Det.Tipo_Persona = row.Item("tipo_persona")
            Det.IdPersona = row.Item("idpersona")
            Det.Glosa = row.Item("glosa")
            Det.Codigo_Documento = Trim(row.Item("codigo_documento"))
            Det.Documento = Trim(row.Item("documento"))
            Det.Centro_Costo = Trim(row.Item("centro_costo"))
            Det.DH = row.Item("dh")
            Det.Analitico = row.Item("analitico")
            Det.Fecha = row.Item("fecha")
            ' A null due date is sent as Date.MinValue.
            If IsDBNull(row.Item("fecha_vencimiento")) = True Then
                Det.Fecha_Vencimiento = Date.MinValue
            Else
                Det.Fecha_Vencimiento = row.Item("fecha_vencimiento")
            End If

            Det.IdProyecto = row.Item("idproyecto")
            Det.Flag_Inafecto = row.Item("flag_inafecto")
            Det.Flag_Afecto = row.Item("flag_afecto") 'Afecto
            Det.Tipo_Cambio = row.Item("tipo_cambio")
            Det.Codigo_Moneda = row.Item("codigo_moneda")
            If row.Item("codigo_moneda") = "01" Then
                Det.Moneda = "S"
            Else
                Det.Moneda = "$"
            End If

            ' Format with "n" turns the amount into a string with two decimals before it is
            ' assigned, so 12.3456 arrives as 12.35.
            Det.Importe_Soles = Format(row.Item("importe_soles"), "n")
            Det.Importe_Dolares = Format(row.Item("importe_dolares"), "n")
            Det.IdAnexo = row.Item("idanexo")
            List_Detalles.Add(Det)
        Next
        BE.Detalles = List_Detalles
    End Sub
    ''' <summary>
    ''' Editar True edits the focused grid row and False adds a new one. The dialog's values are
    ''' applied only when its Tag is "1".
    ''' </summary>
    Sub No_Registrado(ByVal Editar As Boolean)
        Dim Detalle As New Tran_Voucher_No_Registrado
        If Editar = True Then
            ' The dialog entity is prefilled from the focused row, and a null fecha_vencimiento
            ' becomes Nothing.
            Detalle.BE.Cuenta = Trim(GridView2.GetFocusedRowCellValue("cuenta"))
            Detalle.BE.Partida = Trim(GridView2.GetFocusedRowCellValue("partida"))
            Detalle.BE.Codigo_Concepto = GridView2.GetFocusedRowCellValue("codigo_concepto")
            Detalle.BE.Glosa = GridView2.GetFocusedRowCellValue("glosa")
            Detalle.BE.Tipo_Persona = GridView2.GetFocusedRowCellValue("tipo_persona")
            Detalle.BE.IdPersona = GridView2.GetFocusedRowCellValue("idpersona")
            Detalle.BE.Analitico = GridView2.GetFocusedRowCellValue("analitico")
            Detalle.BE.Centro_Costo = Trim(GridView2.GetFocusedRowCellValue("centro_costo"))
            Detalle.BE.Codigo_Documento = Trim(GridView2.GetFocusedRowCellValue("codigo_documento"))
            Detalle.BE.Documento = GridView2.GetFocusedRowCellValue("documento")
            Detalle.BE.Importe_Soles = GridView2.GetFocusedRowCellValue("importe_soles")
            Detalle.BE.Importe_Dolares = GridView2.GetFocusedRowCellValue("importe_dolares")
            Detalle.BE.DH = GridView2.GetFocusedRowCellValue("dh")
            Detalle.BE.Fecha = GridView2.GetFocusedRowCellValue("fecha")
            Detalle.BE.Fecha_Vencimiento = IIf(IsDBNull(GridView2.GetFocusedRowCellValue("fecha_vencimiento")), Nothing, GridView2.GetFocusedRowCellValue("fecha_vencimiento"))
            Detalle.BE.IdProyecto = GridView2.GetFocusedRowCellValue("idproyecto")
            Detalle.BE.Flag_Inafecto = GridView2.GetFocusedRowCellValue("flag_inafecto")
            Detalle.BE.Tipo_Cambio = GridView2.GetFocusedRowCellValue("tipo_cambio")
            Detalle.BE.Codigo_Moneda = GridView2.GetFocusedRowCellValue("codigo_moneda")
            Detalle.BE.IdAnexo = GridView2.GetFocusedRowCellValue("idanexo")
            Detalle.ShowDialog()
            If Detalle.Tag = "1" Then

                ' The focused row is found in TB by its secuencia value, and every matching row
                ' receives the dialog values.
                Dim filtro() As DataRow = TB.Select("secuencia='" & GridView2.GetFocusedRowCellValue("secuencia") & "'")
                For Each Fila As DataRow In filtro
                    Fila.Item("cuenta") = Detalle.BE.Cuenta
                    Fila.Item("partida") = Detalle.BE.Partida
                    Fila.Item("codigo_concepto") = Detalle.BE.Codigo_Concepto
                    Fila.Item("glosa") = Detalle.BE.Glosa
                    Fila.Item("tipo_persona") = Detalle.BE.Tipo_Persona
                    Fila.Item("idpersona") = Detalle.BE.IdPersona
                    Fila.Item("persona") = Detalle.BE.Persona
                    Fila.Item("analitico") = Detalle.BE.Analitico
                    Fila.Item("codigo_documento") = Detalle.BE.Codigo_Documento
                    Fila.Item("documento") = Detalle.BE.Documento
                    Fila.Item("centro_costo") = Detalle.BE.Centro_Costo
                    Fila.Item("dh") = Detalle.BE.DH
                    Fila.Item("fecha") = Detalle.BE.Fecha
                    Fila.Item("fecha_vencimiento") = Detalle.BE.Fecha_Vencimiento
                    Fila.Item("idproyecto") = Detalle.BE.IdProyecto
                    Fila.Item("proyecto") = Detalle.BE.Proyecto
                    Fila.Item("flag_inafecto") = Detalle.BE.Flag_Inafecto
                    Fila.Item("flag_afecto") = Detalle.BE.Flag_Afecto
                    Fila.Item("tipo_cambio") = Detalle.BE.Tipo_Cambio
                    Fila.Item("codigo_moneda") = Detalle.BE.Codigo_Moneda
                    Fila.Item("tipo_doc") = Detalle.BE.Tipo_Doc
                    Fila.Item("tipo_per") = Detalle.BE.Tipo_Per
                    Fila.Item("importe_soles") = Detalle.BE.Importe_Soles
                    Fila.Item("importe_dolares") = Detalle.BE.Importe_Dolares
                    Fila.Item("cuenta_nombre") = Detalle.BE.Cuenta_Nombre
                    Fila.Item("idanexo") = Detalle.BE.IdAnexo
                    Fila.Item("anexo") = Detalle.BE.Anexo
                    ' After each write, AcceptChanges clears the row state, and the grid refresh,
                    ' column fit and totals update keep the screen in step with TB.
                    TB.AcceptChanges()
                    GridView2.RefreshData()
                    GridView2.BestFitColumns()
                    Me.Actualizar_Labels()
                Next


            End If

        Else
            ' A new line starts with an empty account and partida, concept 0, and the header's
            ' date and exchange rate.
            Detalle.BE.Cuenta = ""
            Detalle.BE.Partida = ""
            Detalle.BE.Codigo_Concepto = 0
            Detalle.Fecha = deFechaEmision.EditValue
            Detalle.Tipo_Cambio = txtTipoCambio.EditValue
            ' The first line takes its glosa from the header concept, and later lines copy the
            ' glosa of TB's first row.
            If TB.Rows.Count = 0 Then
                Detalle.Glosa = txtConcepto.EditValue
            Else
                Detalle.Glosa = TB.Rows(0).Item("glosa")
            End If

            Detalle.ShowDialog()
            If Detalle.Tag = "1" Then
                Dim valor As DataRow = TB.NewRow
                ' The new secuencia is the row count plus one, so with three rows it is 4.
                valor.Item("secuencia") = TB.Rows.Count + 1
                valor.Item("cuenta") = Detalle.BE.Cuenta

                valor.Item("partida") = Detalle.BE.Partida
                valor.Item("codigo_concepto") = Detalle.BE.Codigo_Concepto
                valor.Item("glosa") = Detalle.BE.Glosa
                valor.Item("tipo_persona") = Detalle.BE.Tipo_Persona
                valor.Item("idpersona") = Detalle.BE.IdPersona
                valor.Item("persona") = Detalle.BE.Persona
                valor.Item("analitico") = Detalle.BE.Analitico
                valor.Item("codigo_documento") = Detalle.BE.Codigo_Documento
                valor.Item("documento") = Detalle.BE.Documento
                valor.Item("centro_costo") = Detalle.BE.Centro_Costo
                valor.Item("dh") = Detalle.BE.DH
                valor.Item("fecha") = Detalle.BE.Fecha
                valor.Item("fecha_vencimiento") = Detalle.BE.Fecha_Vencimiento
                valor.Item("idproyecto") = Detalle.BE.IdProyecto
                valor.Item("proyecto") = Detalle.BE.Proyecto
                valor.Item("flag_inafecto") = Detalle.BE.Flag_Inafecto
                valor.Item("flag_afecto") = Detalle.BE.Flag_Afecto
                valor.Item("tipo_cambio") = Detalle.BE.Tipo_Cambio
                valor.Item("codigo_moneda") = Detalle.BE.Codigo_Moneda
                valor.Item("tipo_doc") = Detalle.BE.Tipo_Doc
                valor.Item("tipo_per") = Detalle.BE.Tipo_Per
                valor.Item("importe_soles") = Detalle.BE.Importe_Soles
                valor.Item("importe_dolares") = Detalle.BE.Importe_Dolares
                valor.Item("cuenta_nombre") = Detalle.BE.Cuenta_Nombre
                valor.Item("idanexo") = Detalle.BE.IdAnexo
                valor.Item("anexo") = Detalle.BE.Anexo
                TB.Rows.Add(valor)
                TB.AcceptChanges()
                GridView2.RefreshData()
                GridView2.BestFitColumns()
                Me.Actualizar_Labels()
                Dim Msj As New Mensaje_Confirmacion
                Msj.Titulo = "Asiento - Detalle"
                Msj.Mensaje = "¿Desea Ingresar otro Detalle del Asiento?"
                Msj.ShowDialog()
                ' A Yes answer recurses into No_Registrado(False), so each extra line nests
                ' another call until the user declines.
                If Msj.Tag = "1" Then
                    If Msj.Respuesta = True Then
                        Call No_Registrado(False)
                    End If
                End If
            End If
        End If
        ' Runs as each nested call returns, so every level disposes its own dialog.
        Detalle.Dispose()
    End Sub
    ''' <summary>
    ''' Works only for a stored voucher: the report data come from Listar_Voucher for _Id_Registro,
    ''' and the report connection uses General.Conexion. With no id, nothing happens.
    ''' </summary>
    Public Sub Imprimir()
        Try
            If _Id_Registro > 0 Then
                Dim ds As New DataSet
                ds = Rpt_Contabilidad_BL.Listar_Voucher(_Id_Registro)
                Dim Reporte As New Reportes.Win.Rpt_Voucher

                Reporte.SqlConnection1.ConnectionString = General.Conexion
                Reporte.DataSource = ds
                Reporte.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        ' Only Respuesta is checked here, not Tag, and the form closes only when it is True. When
        ' nuevo is False, the form closes without asking.
        If nuevo = True Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Comprobante"
            frm.Mensaje = "¿Esta seguro de salir sin grabar los datos?"
            frm.ShowDialog()
            If frm.Respuesta = True Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
End Class
