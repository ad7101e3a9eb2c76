' Windows form for creating or editing one import factor record per supplier. On load, inicio
' fills the shipment type and port lookups. When Id is not zero, it also loads the record and
' enables one of two field sets. Shipment type 1 uses small and large factors plus a threshold,
' and any other type uses a port and a standard factor. The type's EditValueChanged handler
' switches between the same two sets when the user changes it. guardar runs validar and then
' preparar, which copies the controls into the shared BE, and then calls nuevo or actualizar
' depending on Id.
Imports TelviZo.Win
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrintEditor
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Public Class FactorImportacionProveedorEdit

#Region "Init Var"

    ''' --------------------------------------------------------------------------------------------------------
    ''' <summary>Factor de Importación Por Proveedor. </summary>
    Dim BE As New FactorImportacionProveedor_BE
    Dim TB As New DataTable
    ''' <summary>
    ''' Business logic object used to load the record in inicio and to insert or update it in
    ''' guardar.
    ''' </summary>
    Dim BL As New FactorImportacionProveedor_BL
    Dim TipoEmbarqueBL As New TipoEmbarque_BL
    Dim PuertoBL As New Puerto_BL

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Zero means a new record and any other value means an edit; it must be set before the form
    ''' loads, because inicio reads it from the Load event.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Private _id As Integer

#End Region

#Region "Inicio"

    ''' --------------------------------------------------------------------------------------------------------
    ''' <summary>Carga incial de pantalla </summary>
    Sub inicio()

        Try
            ' Both lookups get their data sources first, so the ids assigned to EditValue below
            ' have rows to match.
            cbTipoEmbarque.Properties.DataSource = TipoEmbarqueBL.traerTodos
            cbPuerto.Properties.DataSource = PuertoBL.traerTodos

            If Id = 0 Then
                ' New records start with status "01"; every other field is left empty.
                chkActivo.EditValue = "01"

            Else
                ' BE is replaced by the loaded entity, and preparar later writes into this same
                ' object, so actualizar receives the loaded record with the edited values.
                BE = BL.traerPoriD(Id)
                busProveedor.Codigo = BE.idPersona
                ' Assigning this value raises cbTipoEmbarque_EditValueChanged, which sets the
                ' checkboxes to defaults and clears fields; the branch below runs afterwards and
                ' puts the stored values back, so this order must be kept.
                cbTipoEmbarque.EditValue = BE.idTipo_Embarque
                chkActivo.EditValue = BE.codigo_estado

                ' Type 1 enables the chico/grande factors and the threshold and disables the port
                ' and standard factor; any other type does the reverse.
                If cbTipoEmbarque.EditValue = 1 Then
                    cbPuerto.EditValue = Nothing
                    cbPuerto.Enabled = False

                    chkChico.Enabled = True
                    chkChico.EditValue = BE.chico

                    chkGrande.Enabled = True
                    chkGrande.EditValue = BE.grande

                    chkEstandar.Enabled = False
                    chkEstandar.EditValue = "N"

                    txtFactorChico.EditValue = BE.factorChico
                    txtFactorChico.Enabled = True

                    txtFactorGrande.EditValue = BE.factorGrande
                    txtFactorGrande.Enabled = True

                    txtMayorIgual.EditValue = BE.MayorIgual
                    txtMayorIgual.Enabled = True

                    txtFactorEstandar.EditValue = Nothing
                    txtFactorEstandar.Enabled = False
                Else
                    cbPuerto.EditValue = BE.idpuerto
                    cbPuerto.Enabled = True

                    chkChico.Enabled = False
                    chkChico.EditValue = "N"

                    chkGrande.Enabled = False
                    chkGrande.EditValue = "N"

                    chkEstandar.Enabled = True
                    chkEstandar.EditValue = BE.estandar

                    txtFactorChico.EditValue = Nothing
                    txtFactorChico.Enabled = False

                    txtFactorGrande.EditValue = Nothing
                    txtFactorGrande.Enabled = False

                    txtMayorIgual.EditValue = Nothing
                    txtMayorIgual.Enabled = False

                    txtFactorEstandar.EditValue = BE.factorEstandar
                    txtFactorEstandar.Enabled = True

                End If
            End If
        Catch ex As Exception
            ' A failure while loading is shown as an alert with the exception message, and the
            ' form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#End Region

#Region "Botones"

    ''' --------------------------------------------------------------------------------------------------------
    ''' <summary>Botón salir</summary>
    Sub salir()
        Me.Close()
    End Sub

    ''' --------------------------------------------------------------------------------------------------------
    ''' <summary>Validador de campos obligatorios</summary>
    Function validar() As Boolean

        ' The result is True when a check fails, meaning stop, and False only when every check
        ' passes, because this assignment is never changed on the success path.
        validar = False

        ' A supplier is missing when its code is Nothing or an empty string.
        If busProveedor.Codigo = Nothing Or busProveedor.Codigo = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Proveedor", "", My.Resources.problema)
            busProveedor.Focus()
            Return True
        End If

        If cbTipoEmbarque.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Embarque", "", My.Resources.problema)
            cbTipoEmbarque.Focus()
            Return True
        End If

        ' This branch tests the displayed text "AEREO", not the EditValue. The text decides
        ' whether the small/large fields or the port/standard fields are required.
        If cbTipoEmbarque.Text = "AEREO" Then

            ''CUANDOS ES AEREO SE TOMA EN CUENTA LAS CASILLAS
            If chkChico.EditValue = "N" Then
                AlertControl1.Show(Me, "Denegado", "Debe Marcar la casilla Chico", "", My.Resources.problema)
                chkChico.Focus()
                Return True
            End If

            If chkGrande.EditValue = "N" Then
                AlertControl1.Show(Me, "Denegado", "Debe Marcar la casilla Grande", "", My.Resources.problema)
                chkGrande.Focus()
                Return True
            End If

            ' A factor counts as missing when EditValue is Nothing or its text reads "0.00", so a
            ' zero factor is rejected.
            If txtFactorChico.EditValue = Nothing Or txtFactorChico.Text = "0.00" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Factor", "", My.Resources.problema)
                txtFactorChico.Focus()
                Return True
            End If

            If txtFactorGrande.EditValue = Nothing Or txtFactorGrande.Text = "0.00" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Factor", "", My.Resources.problema)
                txtFactorGrande.Focus()
                Return True
            End If

            ' According to the message, this threshold decides which size, chico or grande,
            ' applies.
            If txtMayorIgual.EditValue = Nothing Or txtMayorIgual.Text = "0.00" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar valor en Mayor Igual para saber que tamaño tomar", "", My.Resources.problema)
                txtMayorIgual.Focus()
                Return True
            End If

        Else

            If cbPuerto.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Puerto", "", My.Resources.problema)
                cbPuerto.Focus()
                Return True
            End If


            If chkEstandar.EditValue = "N" Then
                AlertControl1.Show(Me, "Denegado", "Debe Marcar la casilla Estandar", "", My.Resources.problema)
                chkEstandar.Focus()
                Return True
            End If

            If txtFactorEstandar.EditValue = Nothing Or txtFactorEstandar.Text = "0.00" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Estandar", "", My.Resources.problema)
                txtFactorEstandar.Focus()
                Return True
            End If

        End If
    End Function

    ''' --------------------------------------------------------------------------------------------------------
    ''' <summary>Botón guardar</summary>
    Sub guardar()

        Try
            ' validar returns True on the first failed check, after showing its alert and focusing
            ' the control, so nothing is copied or saved.
            If validar() = True Then Exit Sub
            ' preparar runs only after validation and fills BE before it is passed to nuevo or
            ' actualizar.
            preparar()

            ' Id 0 inserts a new record; otherwise the BE loaded in inicio is updated with the new
            ' values.
            If Id = 0 Then
                If BL.nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag is set to "1" before closing, so code holding the form can tell that a
                    ' save succeeded.
                    Tag = "1"
                    Me.Close()
                Else
                    ' When the business layer returns False, the form stays open with the entered
                    ' values so the user can retry.
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' --------------------------------------------------------------------------------------------------------
    ''' <summary>Preparar BE</summary>
    Sub preparar()
        ' Every control is copied, including those disabled or cleared by the type handler, so the
        ' fields of the unused branch are sent as Nothing or "N".
        BE.idPersona = busProveedor.Codigo
        BE.idTipo_Embarque = cbTipoEmbarque.EditValue
        BE.idpuerto = cbPuerto.EditValue
        BE.factorChico = txtFactorChico.EditValue
        BE.factorGrande = txtFactorGrande.EditValue
        BE.factorEstandar = txtFactorEstandar.EditValue
        BE.MayorIgual = txtMayorIgual.EditValue
        BE.codigo_estado = chkActivo.EditValue
        BE.chico = chkChico.EditValue
        BE.grande = chkGrande.EditValue
        BE.estandar = chkEstandar.EditValue

    End Sub

    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Loading the form runs inicio, which is why Id has to be assigned before the form is shown.
    ''' </summary>
    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub


    ''' <summary>
    ''' Runs on user changes and also when inicio assigns the type. For type 1 it disables the port,
    ''' sets chico and grande to "S" and estandar to "N", and clears the standard factor. For any
    ''' other type it sets estandar to "S" and clears the two factors and the threshold. Example:
    ''' switching from type 1 to type 2 empties txtFactorChico, txtFactorGrande and txtMayorIgual.
    ''' </summary>
    Private Sub cbTipoEmbarque_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbTipoEmbarque.EditValueChanged
        If cbTipoEmbarque.EditValue = 1 Then
            cbPuerto.EditValue = Nothing
            cbPuerto.Enabled = False

            chkChico.Enabled = True
            ' The checkboxes hold the strings "S" and "N", not booleans, and validar compares
            ' against "N".
            chkChico.EditValue = "S"

            chkGrande.Enabled = True
            chkGrande.EditValue = "S"

            chkEstandar.Enabled = False
            chkEstandar.EditValue = "N"

            txtFactorChico.Enabled = True
            txtFactorGrande.Enabled = True
            txtMayorIgual.Enabled = True

            txtFactorEstandar.EditValue = Nothing
            txtFactorEstandar.Enabled = False
        Else
            ' Only the port control is re-enabled here; a port already in cbPuerto keeps its
            ' value.
            cbPuerto.Enabled = True
            chkChico.Enabled = False
            chkChico.EditValue = "N"

            chkGrande.Enabled = False
            chkGrande.EditValue = "N"

            chkEstandar.Enabled = True
            chkEstandar.EditValue = "S"

            txtFactorChico.EditValue = Nothing
            txtFactorChico.Enabled = False

            txtFactorGrande.EditValue = Nothing
            txtFactorGrande.Enabled = False

            txtMayorIgual.Enabled = False
            txtMayorIgual.EditValue = Nothing

            txtFactorEstandar.Enabled = True
        End If

    End Sub

#End Region

   
End Class
