' Dialog form that gathers one row of data: a chart-of-accounts entry, a book code and a debit
' account, a credit account or both. On load it fills the book combo. On save, validar runs first,
' then preparar copies the choices into the public properties, then Tag is set to "1" and the form
' closes, so the values leave through those properties. Rows already entered can be handed in
' through TB so that a repeated plan entry is refused. Errors in load and save show through
' AlertControl1 instead of propagating.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository

Public Class DinamicaContableEdit
    Dim BE As New TelviZo.BusinessEntities.Almacen_Movimiento_BE
    Dim BLAlmacenMovimiento As New TelviZo.BusinessLogic.Almacen_Movimiento_BL
    ''' <summary>
    ''' Rows already entered, which validar searches by idplancontable to refuse duplicates; TB
    ''' replaces this table as a whole.
    ''' </summary>
    Dim _TB As New DataTable
    Dim _id As Integer
    ''' <summary>
    ''' Output values, filled only by preparar after a save passes validation.
    ''' </summary>
    Public Property idplancontable As Int32
    Public Property codigo_libro As String
    Public Property cuenta_debe As String
    Public Property cuenta_haber As String
    ''' <summary>
    ''' Set to "S" only when the matching account was chosen; otherwise it keeps its earlier value,
    ''' which is Nothing on a fresh form.
    ''' </summary>
    Public Property flag_debe_cuenta As String
    Public Property flag_haber_cuenta As String
#Region "propiedades y metodos"

    Sub inicio()
        Try


            ' Filled on every Load so the book combo has choices before validar checks its
            ' EditValue.
            Me.cbLibro.Properties.DataSource = Libro_Contable_BL.Lista_CB(False)

            If Id = 0 Then
            Else

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns True when any check fails, and guardar stops on True. Every check runs instead of
    ''' stopping at the first failure, so several alerts may show and focus ends on the last failing
    ''' control.
    ''' </summary>
    Function validar() As Boolean
        Dim r As Boolean = False

        If Me.cboPlanContable.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Plan Contable.", "", My.Resources.problema)
            Me.cboPlanContable.Focus()
            r = True
        Else

            ' The duplicate check runs only when TB belongs to a DataSet; a stand-alone table
            ' skips it.
            If TB.DataSet IsNot Nothing Then


                Dim ListaRow() As DataRow
                ' The filter is built by concatenation: a Codigo of 15 gives "idplancontable=15",
                ' and any matching row blocks the save.
                ListaRow = TB.Select("idplancontable=" & cboPlanContable.Codigo)
                If ListaRow.Length > 0 Then
                    AlertControl1.Show(Me, "Denegado", "Ya existe un plan contable con el mismo dato.", "", My.Resources.problema)
                    Me.cboPlanContable.Focus()
                    r = True
                End If
            End If
        End If
        If Me.cbLibro.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingrear un Libro.", "", My.Resources.problema)
            Me.cbLibro.Focus()
            r = True
        End If
        ' At least one account is required; a debit or a credit account alone passes.
        If Me.cboCuentaDebe.Codigo = Nothing And Me.cboCuentaHaber.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos una Cuenta.", "", My.Resources.problema)
            Me.cboCuentaDebe.Focus()
            r = True
        End If

        Return r
    End Function
    Sub guardar()
        Try
            If validar() Then Exit Sub
            preparar()
            ' Tag "1" tells a saved close apart from salir, which closes without setting Tag.
            Me.Tag = "1"
            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub preparar()

        idplancontable = cboPlanContable.Codigo
        codigo_libro = cbLibro.EditValue
        If Not cboCuentaDebe.Codigo Is Nothing Then
            flag_debe_cuenta = "S"
            cuenta_debe = cboCuentaDebe.Codigo
        End If

        If Not cboCuentaHaber.Codigo Is Nothing Then
            flag_haber_cuenta = "S"
            cuenta_haber = cboCuentaHaber.Codigo
        End If
    End Sub
    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Property Id() As Integer
        Set(ByVal value As Integer)
            _id = value
        End Set
        Get
            Return _id
        End Get
    End Property

    ''' <summary>
    ''' Assigning this replaces the empty table the form starts with.
    ''' </summary>
    Public Property TB() As DataTable
        Set(ByVal value As DataTable)
            _TB = value
        End Set
        Get
            Return _TB
        End Get
    End Property

#End Region


    Private Sub plantilla_editar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick

        guardar()

    End Sub

    Private Sub cbLibro_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbLibro.EditValueChanged

    End Sub
End Class
