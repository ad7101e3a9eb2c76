' Inicio sets up the request edit form by filling the lookup controls, then either preparing a
' blank request or loading a saved one whose status code sets the caption and what stays editable.
' The warehouse, purchase-type, account, unit and status sources load first. The new or saved
' branch follows, then grid binding and refresh. personaliza and Parametros run last, so their
' settings win. bloqueaFormulario is the shared lock routine, and code that runs after it may turn
' single buttons back on, so the order of these steps decides the final state.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.IO.Compression
Imports TelviZo.BusinessEntities.General

Partial Public Class Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Everything runs inside one Try, so an exception at any step skips the rest, such as grid
    ''' binding, and only shows an alert with the exception message.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()

            Dim tabla As New DataTable
            Me.cbAlmacen.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            Dim values As Array
            values = [Enum].GetValues(GetType(eTipoCompra))

            Dim row As DataRow

            tabla.Columns.Add("idtipocompra", GetType(Integer))
            tabla.Columns.Add("tipo_compra", GetType(String))
            tabla.AcceptChanges()

            ' Each enum member becomes one row, with its numeric value as the id and its
            ' upper-cased name as the display text; a member Abc with value 2 becomes the row (2,
            ' "ABC").
            For Each item In values
                row = tabla.NewRow()
                row.Item("tipo_compra") = item.ToString().ToUpper
                row.Item("idtipocompra") = item
                tabla.Rows.Add(row)
            Next

            tabla.AcceptChanges()
            Me.cbTipoCompra.DataSource = tabla

            Me.cboCuentaContable.DataSource = Compra_Orden_BL.listaCuentas()

            ' This lock runs before the status branches below, so a later branch can still turn
            ' btnImprimir or btnGrabar back on.
            If System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "Q" AndAlso Me.Seguridad Then
                bloqueaFormulario()
            End If

            TB_UM = Unidad_Medida_BL.ListaCB()
            TB_ESTADOS = Estado_BL.Listar_Todos()

            Me.cbUM.DataSource = TB_UM
            Me.cboEstados.DataSource = TB_ESTADOS

            ' An id of 0 means a new request; any other value loads that saved request.
            If Me._Id_Registro = 0 Then
                Me.cbMoneda.Codigo = "01"

                Me.deFechaEmision.EditValue = Now

                ' The sale rate for currency "02" on the emission date is tried first, and the
                ' commercial rate is used only when that returns exactly 0. If both are 0, the
                ' rate field is enabled for manual entry and an alert is shown. Any nonzero value,
                ' even a negative one, is written to the field.
                Dim tcVenta As Decimal = Tipo_Cambio_BL.Obtener_TC_Venta("02", Me.deFechaEmision.EditValue)

                If tcVenta = 0 Then
                    Dim tcComercial As Decimal = Tipo_Cambio_BL.Obtener_TC_Comercial("02", Me.deFechaEmision.EditValue)
                    tcVenta = tcComercial
                End If


                If tcVenta <> 0 Then
                    Me.txtTipoCambio.EditValue = tcVenta
                ElseIf tcVenta <= 0 Then
                    Me.txtTipoCambio.Enabled = True
                    AlertControl1.Show(Me, "Proceso Denegado", "No se encontro el TC, comuniquese con Finanzas", "", My.Resources.problema)
                End If

                ' The tax rate is looked up by the year and month of the emission date, so a date
                ' of 15 March gives (year, 3).
                Tasa_IGV(CDate(Me.deFechaEmision.EditValue).Year, CDate(Me.deFechaEmision.EditValue).Month)

                Me.btnImprimir.Enabled = False
                Me.Text = "Solicitud"

                TB = Compra_Solicitud_BL.Listar_Todos_Detalles(0)
                TB_Dist = Compra_Solicitud_BL.Listar_Todos_Detalles_Distribuciones_centrocosto(0)
                Me.txtTitulo.Focus()


                ' A preloaded Detalle replaces the empty detail table only when it has rows;
                ' TB_Dist still comes from the id 0 call.
                If Not IsNothing(Detalle) Then
                    If Detalle.Rows.Count > 0 Then
                        TB = Detalle
                    End If
                End If

            Else


                ' Saved requests hide the requested and proforma quantity columns.
                colCantidadSolicitada.Visible = False
                colCantidadProformada.Visible = False
                Me.btnImprimir.Enabled = True
                BE = Compra_Solicitud_BL.Obtener_Cabecera(_Id_Registro)
                IdAuditoria = BE.IdAuditoria

                Me.deFechaEmision.EditValue = BE.Fecha_Solicitud
                Me.cbMoneda.Codigo = BE.Codigo_moneda
                Me.txtTipoCambio.EditValue = BE.Tipo_cambio
                Me.txtObs.EditValue = BE.Observacion
                ' The format "000000" pads the number to six digits, so 42 shows as "SC N°
                ' 000042".
                Me.Text = "SC N° " + BE.Numero_Solicitud.ToString("000000")

                TB = Compra_Solicitud_BL.Listar_Todos_Detalles(_Id_Registro)
                TB_Dist = Compra_Solicitud_BL.Listar_Todos_Detalles_Distribuciones_centrocosto(_Id_Registro)
                Me.txtTitulo.EditValue = BE.Titulo_uso
                Me.cboAreaTrabajo.Codigo = BE.Area_trabajo
                Me.cboProyecto.Codigo = BE.Idproyecto

                ' Each status is tested on its own If rather than ElseIf, so the caption suffix is
                ' appended and the rules below combine.
                If BE.Codigo_Estado = "03" Then
                    Me.Text += " - Generado"
                End If

                If BE.Codigo_Estado = "05" Then
                    Me.Text += " - Anulado"
                    bloqueaFormulario()
                End If

                ' Or evaluates every part, so an approved flag of "S" disables these buttons
                ' whatever the status. Status "10" disables them without locking the grid or
                ' header fields.
                If BE.Codigo_Estado = "05" Or BE.Flag_Aprobado = "S" Or BE.Codigo_Estado = "10" Then

                    Me.btnGrabar.Enabled = False
                    Me.btnNuevo.Enabled = False
                    Me.btnEditar.Enabled = False
                    Me.btnEliminar.Enabled = False
                End If
                'bloquea opciones anule y genere
                If BE.Codigo_Estado = "06" Then
                    ' bloqueaFormulario disables printing, so print is turned back on after the
                    ' lock.
                    Me.Text += " - En Proceso"
                    bloqueaFormulario()
                    Me.btnImprimir.Enabled = True
                End If
                ' Rejected requests keep their fields editable; only printing is turned off.
                If BE.Codigo_Estado = "26" Then
                    Me.Text += " - Rechazado"
                    Me.btnImprimir.Enabled = False
                End If
                If BE.Codigo_Estado = "09" Then
                    Me.Text += " - Pendiente"
                    bloqueaFormulario()
                End If

                If BE.Codigo_Estado = "10" Then
                    Me.Text += " - Atendida"
                End If

                If BE.Codigo_Estado = "25" Then
                    Me.Text += " - Aprobado"
                    bloqueaFormulario()
                    Me.btnImprimir.Enabled = True
                End If
                If BE.Codigo_Estado = "29" Then
                    Me.Text += " - Por Aprobar"
                    ' Only an approver can save a request waiting for approval, and this also
                    ' re-enables save after a lock from the security check above.
                    If Me.Aprobador Then
                        Me.btnGrabar.Enabled = True
                        Me.btnImprimir.Enabled = False
                    Else
                        bloqueaFormulario()
                    End If


                End If
                If BE.Codigo_Estado = "35" Then
                    Me.Text += " - Parcial en OC"
                    bloqueaFormulario()

                    Me.btnImprimir.Enabled = True
                End If
                If BE.Codigo_Estado = "36" Then
                    Me.Text += " - Total en OC"
                    bloqueaFormulario()

                    Me.btnImprimir.Enabled = True
                End If
                If BE.Codigo_Estado = "37" Then
                    Me.Text += " - Parcial Atendido"
                    bloqueaFormulario()
                    Me.btnImprimir.Enabled = True
                End If
                If BE.Codigo_Estado = "38" Then
                    Me.Text += " - Total Atendido"
                    bloqueaFormulario()
                    Me.btnImprimir.Enabled = True
                End If
            End If

            ' Export is turned on after every branch, which undoes the export disable done by
            ' bloqueaFormulario.
            Me.btnExportar.Enabled = True
            gcSolicitud.DataSource = TB
            Me.gvSolicitud.BestFitColumns()
            Actualizar("")
            Actualizar_Labels()

            ' personaliza and Parametros run after the request is loaded, so their visibility and
            ' currency settings override what the status blocks and saved data set. For DRARIZO
            ' the currency becomes "02" even on a saved request.
            personaliza()
            Parametros()
            Me.Text = Me.Text

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    ''' <summary>
    ''' The setting must equal "S" exactly; a missing setting compares as not equal, so the project
    ''' fields and the item column stay hidden.
    ''' </summary>
    Public Sub Parametros()
        If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoSC") = "S" Then
            Me.lblProyecto.Visible = True
            Me.cboProyecto.Visible = True
        Else
            Me.lblProyecto.Visible = False
            Me.cboProyecto.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings("flag_partidaSC") = "S" Then
            Me.colNombrePartida.Visible = True
        Else
            Me.colNombrePartida.Visible = False
        End If


    End Sub
    ''' <summary>
    ''' The cases compare the system credential against enum members and the raw values 130 and 140.
    ''' Pelnovia, NORROTEC and 140 match a case that changes nothing, and any credential without a
    ''' case leaves the form as it is.
    ''' </summary>
    Public Sub personaliza()
        Dim _Credencial As eCredencial = CredencialSistema

        Select Case _Credencial

            Case eCredencial.DRARIZO
                Me.colCodigoBarra.Visible = True
                Me.colCodigoBarra.Caption = "Cod. Cars"
                Me.cboCuentaContable.DataSource = Compra_Orden_BL.listaCuentas()
                Me.colCuentaContable.Visible = True
                Me.colCuentaContable.OptionsColumn.AllowEdit = True

                Me.colTipoCompra.Visible = False

                Me.cbMoneda.Codigo = "02"

            Case 130
                Me.colCodigoBarra.Visible = True

            Case eCredencial.Pelnovia, eCredencial.NORROTEC, 140

            Case eCredencial.Mass
                Me.colOP.Visible = True
            Case eCredencial.GarsaVik
                Me.lblTitulo.Visible = False
                Me.txtTitulo.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' The grid becomes read-only, the action buttons and the currency and area pickers are
    ''' disabled, and the header text and date fields are set to read-only. Nothing here re-enables
    ''' any control, so a caller that wants a control back on must do so afterwards. The warehouse,
    ''' purchase type, project and exchange-rate controls are left as they are.
    ''' </summary>
    Public Sub bloqueaFormulario()

        Me.gvSolicitud.OptionsBehavior.ReadOnly = True

        Me.btnImprimir.Enabled = False
        Me.btnGrabar.Enabled = False
        Me.btnExportar.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnNuevo.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.cbMoneda.Enabled = False
        Me.cboAreaTrabajo.Enabled = False


        Me.txtTitulo.Properties.ReadOnly = True
        Me.txtObs.Properties.ReadOnly = True
        Me.txtDireccionEntrega.Properties.ReadOnly = True
        Me.deFechaEmision.Properties.ReadOnly = True
        Me.btnAtenderItem.Enabled = False
    End Sub


End Class
