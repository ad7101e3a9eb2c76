' Prepares the warehouse edit form. It loads the lookup lists into form-level DataTables and adds
' an unticked "ok" checkbox column to each. When _IdRegistro is non-zero, it then reads the stored
' warehouse into BE and ticks the rows in each table that the database links to that warehouse.
' The tables are built and their columns added before any ticking, because the Select filters and
' the "ok" assignments depend on them. Grids are bound before BestFitColumns so the column widths
' are measured against real data.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios

Partial Class Man_Almacen_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    '===================== TABLAS TEMPORALES ===============

    Public Sub Inicio()
        ' Everything, including ValidaUsuario, runs inside one Try. If any step throws, the rest
        ' of the loading is skipped, and grids not yet bound stay empty.
        Try
            ValidaUsuario()

            'CARGAMOS LAS LISTAS DE PRECIOS.
            cbListaPrecio.DataSource = ListaPrecio_BL.Listar_Todos_Cabecera()

            '==================================================================================================================================
            '======================== Cargamos las tablas temporales de Ingreso/Salida ========================================================
            '==================================================================================================================================

            '=======================	Tipos de Colasa
            TBTipoColas = Almacen_Movimiento_BL.Lista_TipoCola()
            cbTipoColas.DataSource = TBTipoColas

            '=======================	Lista de Ingresos
            TBTemp1 = Almacen_Movimiento_BL.Lista_CB("E")
            ' The "ok" column exists only in memory and backs the grid checkbox; the business
            ' layer does not return it.
            TBTemp1.Columns.Add("ok", GetType(Boolean))
            ' Each AcceptChanges call leaves every row Unchanged. The column addition and the
            ' default False values therefore do not count as pending edits in the DataTable's
            ' change tracking.
            TBTemp1.AcceptChanges()
            For Each fIng As DataRow In TBTemp1.Rows
                fIng("ok") = False
            Next
            TBTemp1.AcceptChanges()

            '=======================	Lista de Salidas
            TBtemp2 = Almacen_Movimiento_BL.Lista_CB("S")
            TBtemp2.Columns.Add("ok", GetType(Boolean))
            TBtemp2.AcceptChanges()
            For Each fSal As DataRow In TBtemp2.Rows
                fSal("ok") = False
            Next
            TBtemp2.AcceptChanges()

            '=======================	Tipo Colas
            TBAlmacenesColas = Almacen_Movimiento_BL.Lista_CB("A")
            ' The queue table gets extra columns for the per-warehouse queue settings. They start
            ' empty, and the edit branch fills them for linked movements.
            TBAlmacenesColas.Columns.Add("ok", GetType(Boolean))
            TBAlmacenesColas.Columns.Add("idtipocola", GetType(Int32))
            TBAlmacenesColas.Columns.Add("nombre", GetType(String))
            TBAlmacenesColas.Columns.Add("idlista", GetType(Int32))
            TBAlmacenesColas.Columns.Add("flag_mayorista", GetType(String))
            TBAlmacenesColas.Columns.Add("flag_concesionario", GetType(String))

            Dim filaCola As DataRow
            For Each filaCola In TBAlmacenesColas.Rows
                filaCola("ok") = False
                ' The two flags default to "N" so that unlinked rows carry a string value rather
                ' than DBNull.
                filaCola("flag_mayorista") = "N"
                filaCola("flag_concesionario") = "N"
            Next
            TBAlmacenesColas.AcceptChanges()

            TBCategorias = FamiliaCategoria_BL.Lista_CB("")
            TBCategorias.Columns.Add("ok", GetType(Boolean))
            TBCategorias.AcceptChanges()
            Dim f As DataRow
            For Each f In TBCategorias.Rows
                f("ok") = False
            Next
            TBCategorias.AcceptChanges()

            TBUsuarios = Usuario_BL.Lista_CB("")
            TBUsuarios.Columns.Add("ok", GetType(Boolean))
            TBUsuarios.AcceptChanges()
            For Each f In TBUsuarios.Rows
                f("ok") = False
            Next
            TBUsuarios.AcceptChanges()

            TBEmpresas = Empresa_BL.Listar_Todos()
            TBEmpresas.Columns.Add("ok", GetType(Boolean))
            TBEmpresas.AcceptChanges()
            For Each f In TBEmpresas.Rows
                f("ok") = False
            Next

            ' A record id of zero means a new warehouse. Nothing is ticked, the ingreso and salida
            ' counter boxes are disabled, and the grids show the freshly loaded tables.
            If _IdRegistro = 0 Then
                lbFPV.Caption = "Almacén"
                Me.Text = "Almacén"
                txtNumIngreso.Enabled = False
                txtNumSalida.Enabled = False
                GridControl1.DataSource = TBTemp1
                GridControl2.DataSource = TBtemp2
                gcCategorias.DataSource = TBCategorias
                gcPermisos.DataSource = TBUsuarios
                gcEmpresas.DataSource = TBEmpresas
                gcProyectos.DataSource = TBProyectos
                chAlmacenConsignacion.EditValue = "N"
                gcColas.DataSource = TBAlmacenesColas

                ' TBProyectos is assigned after gcProyectos is bound above. The grid receives the
                ' project list later, at the gcProyectos assignment after the If block.
                TBProyectos = Almacen_BL.almacenesProyectos(0)
            Else
                ' Edit mode appends the record id to the caption. For example, id 15 gives
                ' "Almacén (# 15)".
                lbFPV.Caption = "Almacén" & " (# " & _IdRegistro & ")"
                Me.Text = "Almacén" & " (# " & _IdRegistro & ")"
                txtNumIngreso.Enabled = True
                txtNumSalida.Enabled = True


                '=========================   [ OBTENER ALMACEN ]
                BE = Almacen_BL.Obtener(_IdRegistro)
                txtDesc.EditValue = BE.Almacen
                txtAbrev.EditValue = BE.Abreviado
                txtDiereccion.EditValue = BE.Direccion
                txtNumIngreso.EditValue = BE.Num_Ingreso
                txtNumSalida.EditValue = BE.Num_Salida
                chEstado.EditValue = BE.Codigo_Estado
                IdAuditoria = BE.IdAuditoria
                chNoReportes.EditValue = BE.Flag_NoReportes
                chAjuste.EditValue = BE.Flag_Ajuste
                chRemoto.EditValue = BE.Flag_Remoto
                chBloquear.EditValue = BE.Flag_Bloqueo
                chNoStock.EditValue = BE.Flag_NoStock
                chkTransito.EditValue = BE.Flag_transito
                chkNoContable.EditValue = BE.flag_no_kardex_contable
                cboCodigoAlmacen.Codigo = BE.Codigo_almacen

                cboFrentes.Codigo = CStr(BE.idcaracteristica_frente)
                ' An unset blocking date shows the current time instead of an empty editor.
                deFechaBloqueo.EditValue = IIf(BE.fecha_bloqueo = Nothing, Now, BE.fecha_bloqueo)
                chAlmacenConsignacion.EditValue = BE.Flag_Almacen_Consignacion
                chFlagCola.EditValue = BE.flag_colas


                '=========================  [ OBTENER ALMACEN POR USUARIO ]
                TBAlmacenesUsuarios = Almacen_BL.traerAlmecenesPorUsuario(IdRegistro, "")

                TBProyectos = Almacen_BL.almacenesProyectos(BE.IdAlmacen)

                Dim Lista As DataTable = New DataTable
                ' The New DataTable created just above is immediately replaced by this query
                ' result.
                Lista = Almacen_BL.almacenesFrentes(BE.IdAlmacen)

                Dim fil As DataRow
                For Each fil In Lista.Rows
                    Dim fil1() As DataRow
                    ' Frente rows are ticked only if TBFrente already holds rows. A frente with a
                    ' null iditem is matched as iditem '0'.
                    If Not IsNothing(TBFrente) AndAlso TBFrente.Rows.Count > 0 Then
                        fil1 = TBFrente.Select("iditem='" & IIf(IsDBNull(fil("iditem")), 0, fil("iditem")) & "'")
                        Dim f1 As DataRow
                        For Each f1 In fil1
                            f1("ok") = True
                        Next
                    End If
                Next
                TBFrente.AcceptChanges()

                '=============================================================================================================
                '================================= CARGAMOS LOS PERMISOS POR USUARIO =========================================
                '=============================================================================================================
                For Each fil7 As DataRow In TBUsuarios.Rows
                    ' Every user is compared with each user linked to the warehouse. A mismatch
                    ' writes False, and a match writes True and stops the inner loop, so the final
                    ' value is True exactly when any link matches. For example, if the user is the
                    ' second linked row, it gets False and then True. If the warehouse has no
                    ' linked users, the inner loop never runs and "ok" keeps its initial False.
                    For Each f8 As DataRow In TBAlmacenesUsuarios.Rows
                        If fil7("codigo_usuario") = f8("codigo_usuario") Then
                            fil7("ok") = True
                            Exit For
                        Else
                            fil7("ok") = False
                        End If
                    Next
                Next
                TBUsuarios.AcceptChanges()
                gcPermisos.DataSource = TBUsuarios

                '==================================================================================================================================
                '======================== Cargamos las tablas temporales de Ingreso/Salida ========================================================
                '==================================================================================================================================

                Dim TBMovimientosAlmacen As DataTable = New DataTable
                ' One list of movements linked to the warehouse drives both the ingreso and salida
                ' grids. Each movement id ticks whichever of the two tables contains it.
                TBMovimientosAlmacen = Almacen_Movimiento_BL.traerMovimientosPorAlmacenPorEmpresa(IdRegistro)

                '====Temporal Ingresos
                For Each f1 As DataRow In TBMovimientosAlmacen.Rows
                    ' The id is wrapped in quotes inside the filter string. A movement id with no
                    ' matching row yields an empty array and ticks nothing.
                    Dim fil3() As DataRow = TBTemp1.Select("idmovimiento='" & f1("idmovimiento") & "'")
                    For Each f2 As DataRow In fil3
                        f2("ok") = True
                    Next
                Next
                TBTemp1.AcceptChanges()

                '====Temporal Salidas
                For Each f1 As DataRow In TBMovimientosAlmacen.Rows
                    Dim fil3() As DataRow = TBtemp2.Select("idmovimiento='" & f1("idmovimiento") & "'")
                    For Each f2 As DataRow In fil3
                        f2("ok") = True
                    Next
                Next
                TBtemp2.AcceptChanges()

                GridControl1.DataSource = TBTemp1
                GridControl2.DataSource = TBtemp2

                ' Stored queue settings for this warehouse are copied onto the matching movement
                ' rows of TBAlmacenesColas.
                TBColas = Almacen_BL.almacenesColas(BE.IdAlmacen)

                For Each f1 As DataRow In TBColas.Rows
                    Dim fil3() As DataRow
                    If Not IsNothing(TBAlmacenesColas) AndAlso TBAlmacenesColas.Rows.Count > 0 Then
                        ' For each stored queue row, every TBAlmacenesColas row with the same
                        ' idmovimiento is ticked. The row also receives its tipo de cola, name,
                        ' price list and both flags, overwriting the "N" defaults set earlier.
                        fil3 = TBAlmacenesColas.Select("idmovimiento='" & f1("idmovimiento") & "'")
                        For Each f2 As DataRow In fil3
                            f2("ok") = True
                            f2("idtipocola") = f1("idtipocola")
                            f2("nombre") = f1("nombre")
                            f2("idlista") = f1("idlista")
                            f2("flag_mayorista") = f1("flag_mayorista")
                            f2("flag_concesionario") = f1("flag_concesionario")
                        Next
                    End If

                Next
                TBAlmacenesColas.AcceptChanges()
                gcColas.DataSource = TBAlmacenesColas

                '=====================================================================================================================
                '=============================== TRABAJAMOS CON LAS CATEGORIAS AL EDITAR =============================================
                '=====================================================================================================================
                Dim tb1 As DataTable = New DataTable
                ' The New DataTable above is replaced by this result. The Nothing and empty-row
                ' checks that follow cover a query that returns no categories.
                tb1 = Almacen_BL.categoriasPorAlmacen(_IdRegistro)
                If Not IsNothing(tb1) Then
                    If tb1.Rows.Count > 0 Then
                        For Each f1 As DataRow In tb1.Rows
                            ' Category rows with a null idcategoria are skipped. Concatenating
                            ' DBNull would otherwise leave the filter string without a value.
                            If Not IsDBNull(f1("idcategoria")) Then
                                ' Unlike the movement filters, this filter puts the id after "="
                                ' without quotes, so idcategoria is compared as a number.
                                Dim filCat() As DataRow = TBCategorias.Select("idcategoria=" & f1("idcategoria"))
                                For Each fCat As DataRow In filCat
                                    fCat("ok") = True
                                Next
                            End If
                        Next
                    End If
                End If
                TBCategorias.AcceptChanges()
                gcCategorias.DataSource = TBCategorias

                '=====================================================================================================================
                '=============================== TRABAJAMOS CON LAS EMPRESAS AL EDITAR ===============================================
                '=====================================================================================================================
                Dim tb2 As DataTable = New DataTable
                tb2 = Almacen_BL.empresasPorAlmacen(_IdRegistro)
                If Not IsNothing(tb2) Then
                    If tb2.Rows.Count > 0 Then
                        For Each f2 As DataRow In tb2.Rows
                            ' Each company linked to the warehouse ticks its row in TBEmpresas.
                            ' The unquoted id is compared as a number, as with the categories.
                            Dim filEmp() As DataRow = TBEmpresas.Select("idempresa=" & f2("idempresa"))
                            For Each f5 As DataRow In filEmp
                                f5("ok") = True
                            Next
                        Next
                    End If
                End If

                gcEmpresas.DataSource = TBEmpresas
            End If

            ' Column widths are fitted after both branches have bound their data, so they are
            ' based on the loaded rows.
            GridView1.BestFitColumns()
            GridView2.BestFitColumns()
            gvCategorias.BestFitColumns()
            gvPermisos.BestFitColumns()
            gvEmpresas.BestFitColumns()

            ' The projects grid is bound here for both branches. By this point TBProyectos holds
            ' the result of almacenesProyectos, called with 0 for a new warehouse or with the
            ' stored IdAlmacen when editing.
            gcProyectos.DataSource = TBProyectos

            gvProyectos.BestFitColumns()
            gvColas.BestFitColumns()


            ' For the listed credentials, the warehouse code selector and its labels are made
            ' visible. The code only ever sets them visible here and never hides them.
            Select Case General.CredencialSistema
                Case General.eCredencial.Oblabex_PV, General.eCredencial.Administrador_Comercial, General.eCredencial.Mantenimientos, General.eCredencial.ADMINISTRADOR_KARDEX, General.eCredencial.SPM, General.eCredencial.PRUEBAS, General.eCredencial.PREVENTA
                    lblCodAlmacen.Visible = True
                    cboCodigoAlmacen.Visible = True
                    lblSistemaIntegrado.Visible = True
            End Select

        Catch ex As Exception
            ' Any failure during loading shows a support alert that includes the exception
            ' message. The form stays open with whatever was loaded before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
