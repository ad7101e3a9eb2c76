' Saves a warehouse record from the edit form. Grabar commits pending grid edits, copies editor
' values into the form-level BE entity, and turns the checked rows of several tables into entity
' lists or comma-separated id strings (mov, cat, user). It then validates the companies and queues
' and calls Almacen_BL.Nuevo or Actualiza, depending on whether _IdRegistro is zero.
' permisoMovimientos must run before mov is trimmed. The frente combo handler replaces TBFrente,
' so a save sends the frentes of the last selected characteristic.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms

Partial Public Class Man_Almacen_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar()
        Try
            ' Showing the first tab and moving focus to txtDesc around each UpdateCurrentRow
            ' pushes any in-progress cell edit into the grid's data source, so the checked-row
            ' filters below see the latest values.
            XtraTabControl1.SelectedTabPageIndex = 0

            txtDesc.Focus()
            gvEmpresas.UpdateCurrentRow()
            txtDesc.Focus()
            gvCategorias.UpdateCurrentRow()
            txtDesc.Focus()
            gvFrentes.UpdateCurrentRow()
            txtDesc.Focus()
            gvPermisos.UpdateCurrentRow()
            txtDesc.Focus()
            gvProyectos.UpdateCurrentRow()
            txtDesc.Focus()
            txtDesc.Focus()

            ' _IdRegistro also decides insert or update at the end: zero means a new warehouse.
            BE.IdAlmacen = _IdRegistro
            BE.Almacen = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Direccion = txtDiereccion.EditValue
            BE.Num_Ingreso = txtNumIngreso.EditValue
            BE.Num_Salida = txtNumSalida.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Flag_NoReportes = chNoReportes.EditValue
            BE.Flag_Ajuste = chAjuste.EditValue
            BE.Flag_Remoto = chRemoto.EditValue
            BE.Flag_Bloqueo = chBloquear.EditValue
            BE.Flag_NoStock = chNoStock.EditValue
            ' These three flags are always saved as "N", whatever the form shows.
            BE.Flag_POS = "N"
            BE.Flag_Cero = "N"
            BE.Flag_Surtido = "N"
            BE.Flag_transito = chkTransito.EditValue
            BE.flag_no_kardex_contable = chkNoContable.EditValue
            BE.Codigo_almacen = cboCodigoAlmacen.Codigo
            BE.idcaracteristica_frente = cboFrentes.Codigo
            BE.fecha_bloqueo = deFechaBloqueo.EditValue
            BE.Flag_Almacen_Consignacion = chAlmacenConsignacion.EditValue
            BE.flag_colas = chFlagCola.EditValue
            ' Rebuilds mov from both movement tables here, before its trailing comma is trimmed
            ' below.
            permisoMovimientos()

            ' Add proyectos
            Dim proyectos As List(Of Almacen_BE.ProyectosBE) = New List(Of Almacen_BE.ProyectosBE)
            Dim BEp As Almacen_BE.ProyectosBE
            ' The filter compares the ok column with True.ToString(), which is "True", so only
            ' rows whose check box is set are collected.
            For Each DRfila As DataRow In TBProyectos.Select("ok='" + True.ToString() + "'")
                BEp = New Almacen_BE.ProyectosBE
                BEp.idproyecto = DRfila.Item("idproyecto")
                proyectos.Add(BEp)
            Next
            BE.proyectos = proyectos

            '== Agrega Empresas
            Dim LstEmpresas As List(Of Empresa_BE) = New List(Of Empresa_BE)
            Dim empresaBE As Empresa_BE
            For Each DRfila As DataRow In TBEmpresas.Select("ok='" + True.ToString() + "'")
                empresaBE = New Empresa_BE
                empresaBE.IdEmpresa = DRfila.Item("idempresa")
                LstEmpresas.Add(empresaBE)
            Next

            Dim contador As Integer
            contador = LstEmpresas.Count

            BE.empresas = LstEmpresas

            ' At least one company is required. With none, the save stops and the companies tab is
            ' shown, and nothing reaches the business layer.
            If contador = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar almenos una empresa.", "", My.Resources.problema)
                XtraTabControl1.SelectedTabPage = XtraTabPage5
                Exit Sub
            End If


            '== Agrega Frentes
            If TBFrente.Rows.Count > 0 Then
                Dim frentes As List(Of Almacen_BE.FrentesBE) = New List(Of Almacen_BE.FrentesBE)
                Dim frentesBE As Almacen_BE.FrentesBE
                For Each DRfila As DataRow In TBFrente.Select("ok='" + True.ToString() + "'")
                    frentesBE = New Almacen_BE.FrentesBE
                    frentesBE.iditem = DRfila.Item("iditem")
                    frentes.Add(frentesBE)
                Next
                BE.frentes = frentes
            End If

            cat = ""
            ''== Agrega Categorias 
            For Each DrColores As DataRow In TBCategorias.Select("ok='" + True.ToString() + "'")
                ' Each checked id gets a trailing comma. For example, ids 3 and 7 build "3,7,",
                ' which the trimming step below turns into "3,7".
                cat = cat & DrColores("idcategoria") & ","
            Next

            user = ""
            '== Agrega Usuarios
            For Each DrUsuarios As DataRow In TBUsuarios.Select("ok='" + True.ToString() + "'")
                user = user & DrUsuarios.Item("codigo_usuario") & ","
            Next


            ' Removes the final comma from each list. An empty string stays empty.
            user = IIf(user = "", "", user.Substring(0, IIf(user.Length = 0, 0, user.Length - 1)))
            mov = IIf(mov = "", "", mov.Substring(0, IIf(mov.Length = 0, 0, mov.Length - 1)))
            cat = IIf(cat = "", "", cat.Substring(0, IIf(cat.Length = 0, 0, cat.Length - 1)))


            ' Every checked queue row needs both a name and a queue type. The first row missing
            ' either one stops the save, switches to tab index 7, and names its movement in the
            ' alert.
            For Each DrColas As DataRow In TBAlmacenesColas.Select("ok='" + True.ToString() + "'")
                If DrColas("NOMBRE").ToString() = "" Then
                    AlertControl1.Show(Me, "Validar Registro", "Ingrese un Nombre de Cola para el movimiento seleccionado: " + DrColas("movimiento_almacen").ToString(), "", My.Resources.ok)

                    XtraTabControl1.SelectedTabPageIndex = 7
                    Exit Sub
                End If
                If DrColas("idtipocola").ToString() = "" Then
                    AlertControl1.Show(Me, "Validar Registro", "Ingrese un Tipo de Cola para el movimiento seleccionado: " + DrColas("movimiento_almacen").ToString(), "", My.Resources.ok)

                    XtraTabControl1.SelectedTabPageIndex = 7
                    Exit Sub
                End If
            Next

            If _IdRegistro = 0 Then
                Dim blnEstado As Boolean = Almacen_BL.Nuevo(BE, mov, cat, TBUsuarios, TBEmpresas, TBAlmacenesColas)
                If blnEstado Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Almacén: " & txtDesc.EditValue, "", My.Resources.ok)
                    ' Salir is only reached on success, so a failed save leaves the form open with
                    ' its data intact.
                    Salir()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                Dim Blnestado As Boolean = Almacen_BL.Actualiza(BE, cat, mov, TBUsuarios, TBEmpresas, TBAlmacenesColas)
                If Blnestado Then
                    AlertControl1.Show(Me, "Actualización de Registro", "Se actualizó el Almacén: " & txtDesc.EditValue, "", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se actualizó el registro", "", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception raised in the steps above ends in this generic support alert, with the
            ' exception message as its detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", _
                                ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Concatenates the idmovimiento of the checked rows, first from TBTemp1 and then from TBtemp2,
    ''' each followed by a comma. Grabar strips the last comma before saving.
    ''' </summary>
    Sub permisoMovimientos()
        mov = ""
        For Each item As DataRow In TBTemp1.Select("ok='" + True.ToString() + "'")
            mov = mov & item("idmovimiento") & ","
        Next
        For Each ItemX As DataRow In TBtemp2.Select("ok='" + True.ToString() + "'")
            mov = mov & ItemX("idmovimiento") & ","
        Next
    End Sub

    ''' <summary>
    ''' Val returns 0 for an empty or non-numeric code, so such codes leave TBFrente and the grid
    ''' unchanged. A positive code loads the items of that characteristic into TBFrente, which
    ''' Grabar reads when saving.
    ''' </summary>
    Private Sub cboTallas_Actualizado(ByVal Valor As String) Handles cboFrentes.Actualizado
        If Val(cboFrentes.Codigo) > 0 Then
            TBFrente = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboFrentes.Codigo))
            gcFrentes.DataSource = TBFrente
            gvFrentes.BestFitColumns()
        End If
    End Sub
End Class
