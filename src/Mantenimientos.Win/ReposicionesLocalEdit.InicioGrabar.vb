' Loads one store record into the edit form and writes it back. Inicio reads BE by idlocal and
' fills the editors, the combos and the brand grid. Grabar copies the editors into that same BE,
' takes the brand from the grid and inserts or updates depending on flag_nuevo. Because Grabar
' reuses the object Inicio loaded, fields it does not set (and IdEmpresa when no idempresa is
' given) keep their loaded values. The corner check switches which combos are editable, and a
' branch change clears and refilters the warehouse finder.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Reportes.Win
Imports System.Data.OleDb
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports Utilitarios
' Methods this screen calls.
Partial Public Class ReposicionesLocalEdit

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ' BE is kept on the form, not rebuilt. Grabar overwrites its fields and saves this
            ' same object, so Inicio has to run before any save.
            BE = ReposicionesLocal_BL.Obtener(idlocal)

            txtCodigo.EditValue = BE.Codigo
            txtLocal.EditValue = BE.Local
            txtAbreviado.EditValue = BE.Abreviado
            chkCorner.EditValue = BE.Flag_Corner

            cboSucursales.Codigo = BE.IdSucursal
            cboPersona.Codigo = BE.IdPersona
            cboAlmacen.Codigo = BE.IdAlmacen

            ' The visible Prioridad is the combo (1-10); txtPrioridad is hidden. A store without one shows it blank.
            cboPrioridad.SelectedItem = CStr(BE.Prioridad)
            txtCurvaMinima.EditValue = BE.Curva_Minima
            txtCurvaMaxima.EditValue = BE.Curva_Maxima
            txtMarca.EditValue = BE.Marca

            ' The Marca tab: the active brands, the store's own ticked.
            TBMarcas = Marca_BL.Lista_CB(False)
            TBMarcas.Columns.Add("ok", GetType(Boolean))
            For Each r As DataRow In TBMarcas.Rows
                ' A row is ticked only when its code equals the store's brand. For a store with
                ' brand 3, only the row with codigo_marca 3 is true; if no row matches, none is
                ' ticked.
                r("ok") = CInt(r("codigo_marca")) = BE.Codigo_Marca
            Next
            gcMarcas.DataSource = TBMarcas
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Dim _Idsesion As Char = ""
        Dim _CodigoUsuario As Char = ""
        Dim _Descripcion As Char = ""
        Dim _Valor As Char = ""
        Dim _Formulario As Char = ""
        Dim _Tecla_Rapida As Char = ""
        Dim _Menu_Contextual As Char = ""
        Dim _Nombre_Maquina As Char = ""
        Try
            ' A failed validation leaves BE untouched and the form open.
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If

            BE.IdLocal = idlocal
            BE.Local = txtLocal.EditValue
            BE.Abreviado = txtAbreviado.EditValue
            BE.Flag_Corner = chkCorner.EditValue
            BE.IdSucursal = cboSucursales.Codigo
            BE.IdPersona = cboPersona.Codigo
            BE.IdAlmacen = cboAlmacen.Codigo
            ' The Prioridad picked in the combo; none picked is 0.
            BE.Prioridad = Val(cboPrioridad.Text)
            BE.Curva_Minima = txtCurvaMinima.EditValue
            BE.Curva_Maxima = txtCurvaMaxima.EditValue
            ' The caller's idempresa wins when it is set. Otherwise the loaded company is kept,
            ' and a record still at 0 gets 1. For example, idempresa 0 with a loaded IdEmpresa of
            ' 0 saves as 1.
            If idempresa <> 0 Then
                BE.IdEmpresa = idempresa
            ElseIf BE.IdEmpresa = 0 Then
                BE.IdEmpresa = 1
            End If
            ' The store has one brand (reposicion_local.codigo_marca): the first one ticked in the Marca tab, none when none is.
            gvMarcas.UpdateCurrentRow()
            ' UpdateCurrentRow has to commit the grid's open edit first, or a tick just clicked
            ' would not be in TBMarcas yet. If rows 2 and 5 are ticked, the one earlier in table
            ' order is saved.
            Dim marcas = TBMarcas.Select("ok = True")
            BE.Codigo_Marca = If(marcas.Length > 0, CInt(marcas(0)("codigo_marca")), 0)

            ' Only the update path sets Tag to "1". After a successful insert the form closes
            ' without changing it.
            If flag_nuevo Then
                If ReposicionesLocal_BL.Nuevo(BE, _Idsesion, _CodigoUsuario, _Nombre_Maquina, _Formulario, _Descripcion, _Tecla_Rapida, _Menu_Contextual) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el local: " & txtLocal.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    ' On a failed save the form stays open, so the user keeps what was typed.
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If ReposicionesLocal_BL.Actualiza(BE, _Idsesion, _CodigoUsuario, _Nombre_Maquina, _Formulario, _Descripcion, _Tecla_Rapida, _Menu_Contextual) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el local: " & txtLocal.EditValue, "Ok", My.Resources.ok)
                    ' Tag "1" tells ReposicionesLocal.Editar to reload its list.
                    Me.Tag = "1"
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub chkCorner_CheckedChanged(sender As Object, e As EventArgs) Handles chkCorner.CheckedChanged
        ' As ReposicionesTipoEdit: a corner belongs to a person; a shop to a branch and its warehouse.
        If chkCorner.EditValue = "S" Then
            cboPersona.Enabled = True
            cboSucursales.Enabled = False
            cboAlmacen.Enabled = False
        Else
            cboPersona.Enabled = False
            cboSucursales.Enabled = True
            cboAlmacen.Enabled = True
        End If
    End Sub

    Private Sub cboSucursales_Actualizado(Valor As String) Handles cboSucursales.Actualizado
        ' The warehouse finder lists only the chosen branch's warehouses.
        cboAlmacen.Limpiar()
        ' Limpiar drops a warehouse left over from the previous branch. Val turns an empty branch
        ' code into 0, giving the filter "idsucursal=0".
        cboAlmacen.Filtro = "idsucursal=" & Val(cboSucursales.Codigo)
    End Sub

End Class
