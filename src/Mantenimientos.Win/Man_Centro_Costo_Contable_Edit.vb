' Edits the accounting destination of one cost-center detail. On load, Inicio limits both account
' searches to the chart and year that were set, binds the cost-center list, fetches the record
' through Centro_Costo_BL and copies it into the controls. Grabar writes the controls back into
' that same fetched entity and saves it. The BE field and IdAuditoria carry the record from Inicio
' to Grabar.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Drawing2D

Public Class Man_Centro_Costo_Contable_Edit
    ''' <summary>
    ''' Replaced by the fetched record in Inicio. If Inicio fails before that fetch, Grabar fills
    ''' this fresh instance instead.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.Centro_Costo_BE.DetalleBE.DetalleDestinoContableBE
    ''' <summary>
    ''' Read from the fetched record and sent back unchanged when saving.
    ''' </summary>
    Private IdAuditoria As Integer
    Private _IdPlanContable As Integer
    Private _IdCC As Integer
    Private _Id_Registro As String
    Private _Anio As Integer

    Public Property IdPlanContable() As Integer
        Get
            Return _IdPlanContable
        End Get
        Set(ByVal value As Integer)
            _IdPlanContable = value
        End Set
    End Property

    Public Property IdCC() As Integer
        Get
            Return _IdCC
        End Get
        Set(ByVal value As Integer)
            _IdCC = value
        End Set
    End Property

    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property

    Public Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal value As Integer)
            _Anio = value
        End Set
    End Property

    ''' <summary>
    ''' IdCC, Id_Registro, IdPlanContable and Anio must be set before the form is shown, because
    ''' Inicio reads them here.
    ''' </summary>
    Private Sub Man_Forma_Pago_Venta_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Sub ValidaUsuario()

    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Bound data must come before values: the combo source is set before its EditValue, and the
    ''' record is fetched before the account codes and state are read from it.
    ''' </summary>
    Sub Inicio()
        Try
            ValidaUsuario()

            ' Only last-level accounts of the set chart and year are offered; a null
            ' flag_automatico counts as 'N', so those accounts stay in the list.
            busCtaDebe.Filtro = "ISNULL(flag_automatico,'N')<>'S' AND flag_ultimonivel='S' AND a.idplancontable='" & _IdPlanContable & "' AND a.anio='" & _Anio & "'"
            ' Same filter as the debit search, so both sides offer the same set of accounts.
            busCtaHaber.Filtro = "ISNULL(flag_automatico,'N')<>'S' AND flag_ultimonivel='S' AND a.idplancontable='" & _IdPlanContable & "' AND a.anio='" & _Anio & "'"

            cbCC.Properties.DataSource = Centro_Costo_BL.Lista_CB_Detalles(_IdCC)

            ' The key is cost center, registro and plan. The year is used only by the account
            ' filters.
            BE = Centro_Costo_BL.Obtener_Detalles_Destino_Contable(_IdCC, _Id_Registro, _IdPlanContable)

            ' The data source is bound first so this value can match the centro_costo column and
            ' show its descripcion. An unmatched value shows blank.
            cbCC.EditValue = _Id_Registro
            busCtaDebe.Codigo = BE.Debe_Auto
            busCtaHaber.Codigo = BE.Haber_Auto

            IdAuditoria = BE.IdAuditoria

            ' "01" checks the box and "02" clears it, as set in the designer.
            chEstado.EditValue = BE.Codigo_Estado

        Catch ex As Exception
            ' Fields loaded before the error keep their values.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fields not set here, such as any other values loaded in Inicio, keep their fetched values in
    ''' BE.
    ''' </summary>
    Sub Grabar()
        Try
            ' Stops before touching BE when nothing is chosen, so a blank selection never reaches
            ' the save.
            If cbCC.EditValue Is Nothing OrElse CStr(cbCC.EditValue) = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe elegir el centro de costo", "", My.Resources.problema)
                Exit Sub
            End If
            ' A zero _IdCC falls back to the idcc column of the selected row. For example, _IdCC =
            ' 0 with a row idcc of 7 saves 7, while _IdCC = 5 saves 5 whatever row is chosen.
            BE.IdCC = If(_IdCC = 0, cbCC.GetColumnValue("idcc"), _IdCC)
            BE.Centro_Costo = cbCC.EditValue
            BE.IdPlanContable = _IdPlanContable
            BE.Debe_Auto = busCtaDebe.Codigo
            BE.Haber_Auto = busCtaHaber.Codigo
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            ' Only a True result closes the form. False or an exception leaves it open with the
            ' entered values, so the user can retry.
            If Centro_Costo_BL.Grabar_Destino_Contable(BE) Then
                AlertControl1.Show(Me, "Registro", "Se grabo el destino contable del centro de costo: " & cbCC.Text, "Ok", My.Resources.ok)
                Salir()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
