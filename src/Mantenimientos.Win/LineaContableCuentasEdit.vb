' Form for choosing the accounts tied to an accounting line. On load it fetches the record for
' `Id` when one is given. Picking an accounting plan restricts every account combo to that plan's
' year. Saving checks that a plan is chosen, copies the combo codes into the public properties,
' sets `Tag` to "1" and closes, so the caller can read the properties afterward.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General


Public Class LineaContableCuentasEdit

    Dim BE As New LineaContable_BE
    Dim BLLineaContable As New LineaContable_BL
    Dim TB As New DataTable


#Region "Variables publicas"
    ''' <summary>
    ''' These properties are filled only by `preparar` during a successful save, so they are
    ''' meaningful to the caller only when `Tag` is "1".
    ''' </summary>
    Public Property idplancontable As Integer
    Public Property cuenta_vta As String
    Public Property cuenta_dvta As String
    Public Property cuenta_dscto As String
    Public Property cuenta_compra As String
    Public Property cuenta_activo As String
    Public Property cuenta_gasto As String
    Public Property cuenta_costo As String
    Public Property cuenta_consumo As String
    Public Property anio As Integer

    Private _id As Integer
    ''' <summary>
    ''' Selects the record to load; zero means there is no record and `inicio` loads nothing.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
#End Region

#Region "Procedimientos"

    Sub inicio()
        Try
            If Id = 0 Then
                Exit Sub
            Else
                ' The fetched entity is kept in `BE`; load errors are shown as an alert and the
                ' form stays open.
                BE = BLLineaContable.traerLineaContablePoriD(Id)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub producto()

    End Sub
    Sub eliminar()

    End Sub
    Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns True when validation fails, the inverse of its name, and `guardar` stops on True.
    ''' </summary>
    Function validar() As Boolean
        Dim Flag As Boolean = False

        If cboPlanContable.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Plan Contable.", "", My.Resources.problema)
            cboPlanContable.Focus()
            Flag = True
        End If

        validar = Flag
    End Function
    Sub guardar()
        Try
            If validar() = True Then
                Exit Sub
            End If
            preparar()

            ' "1" tells the caller the data was accepted; closing through `salir` leaves `Tag`
            ' untouched.
            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub preparar()

        idplancontable = cboPlanContable.Codigo
        cuenta_vta = cboCuentaVenta.Codigo
        cuenta_dvta = cboCuentaVentaDolares.Codigo
        cuenta_dscto = cboCuentaDscto.Codigo
        cuenta_activo = cboCuentaActivo.Codigo
        cuenta_gasto = cboCuentaGasto.Codigo
        cuenta_costo = cboCuentaCosto.Codigo
        cuenta_compra = cboCuentaCompra.Codigo
        cuenta_consumo = cboCuentaConsumo.Codigo
        ' The plan's `Descripcion` is converted implicitly to Integer, so it must hold a number;
        ' otherwise the exception is caught in `guardar` and the form stays open.
        anio = cboPlanContable.Descripcion

    End Sub
    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eventos"

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub cboPlanContable_Actualizado(Valor As String) Handles cboPlanContable.Actualizado

        ' With no plan chosen, the account filters keep their previous values.
        If cboPlanContable.Codigo = Nothing Then
            Exit Sub
        End If
        ' Builds a filter such as "a.anio=" followed by the plan's `Descripcion`, so each account
        ' combo lists only accounts of that year.
        cboCuentaVenta.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaVentaDolares.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaDscto.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaCompra.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaActivo.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaGasto.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaCosto.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "
        cboCuentaConsumo.Filtro = "a.anio=" & cboPlanContable.Descripcion & " "

    End Sub

#End Region
End Class
