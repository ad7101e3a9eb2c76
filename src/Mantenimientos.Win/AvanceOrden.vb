' Shows the progress entries of one purchase order in an editable grid and saves the whole set
' back. The user can add or delete entries, and each entry's amount is recomputed from its
' percentage. On Load, inicio fetches the rows for Id from Compra_Orden_BL.traerAvances into TB
' and binds them to the grid. guardar validates TB, turns each row into an Avance_BE, attaches the
' list with Id and idauditoria to the shared BE, and calls actualizaAvance. Callers set Id,
' importe_total and idauditoria before showing the form, and read Tag "1" as a successful save.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Reflection
Imports DevExpress.XtraEditors
Public Class AvanceOrden

#Region "PROPIEDADES"

    ''' <summary>
    ''' Shared entity that guardar fills with the entries and keys before sending it, and that
    ''' fillForm and fillBE map through reflection.
    ''' </summary>
    Private BE As New Compra_Orden_BE
    ''' <summary>
    ''' Grid data source that every handler reads and changes; it holds the columns fecha,
    ''' porcentaje, importe_total and obs.
    ''' </summary>
    Private TB As New DataTable

    ''' <summary>
    ''' Order total that each row's importe_total is derived from; it must be set before the grid is
    ''' edited.
    ''' </summary>
    Public Property importe_total As Decimal
    Public Property idauditoria As Integer

    Public Property Id As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property
    Private _id As Integer

#End Region

#Region "METODOS"

    Sub inicio()
        Try


            TB = Compra_Orden_BL.traerAvances(Id)

            gcPrincipal.DataSource = TB
            gvPrincipal.RefreshData()
            gvPrincipal.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub fillForm()
        ' Each property of BE is copied into the first direct child control of an accepted editor
        ' type whose Tag equals the property name; properties with no matching control are
        ' skipped.
        For Each Pro As PropertyInfo In BE.GetType.GetProperties
            For Each ctrl As Object In Me.Controls
                If TypeOf ctrl Is CheckEdit Or TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Then
                    If Pro.Name = ctrl.tag Then
                        ctrl.editvalue = Pro.GetValue(BE, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub

    Sub fillBE()
        ' Mirror of fillForm: each matching control's EditValue is written back into the
        ' same-named property of BE.
        For Each Pro As PropertyInfo In BE.GetType.GetProperties
            For Each ctrl As Object In Me.Controls
                If TypeOf ctrl Is CheckEdit Or TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Then
                    If Pro.Name = ctrl.tag Then
                        Pro.SetValue(BE, ctrl.editvalue, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub

    Sub producto()

    End Sub

    Sub eliminar()

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub guardar()
        Try

            ' Moving focus off the grid and calling UpdateCurrentRow commits any cell still being
            ' edited into TB, so the rows read below include it.
            TextEdit1.Focus()
            gvPrincipal.UpdateCurrentRow()
            TextEdit1.Focus()
            gvPrincipal.UpdateCurrentRow()


            ' validar returns True when the save must be refused, after it has already shown the
            ' alert.
            If validar() Then
                Exit Sub
            End If

            Dim BE As Compra_Orden_BE.Avance_BE
            Dim LISTA As New List(Of Compra_Orden_BE.Avance_BE)
            ' Each row is copied as it stands; validar has already ensured fecha, porcentaje and
            ' obs hold values.
            For Each fila As DataRow In TB.Rows
                BE = New Compra_Orden_BE.Avance_BE
                BE.fecha = fila("fecha")
                BE.porcentaje = fila("porcentaje")

                BE.importe_total = fila("importe_total")
                BE.obs = fila("obs")
                LISTA.Add(BE)
            Next

            Me.BE.avances = LISTA

            Me.BE.IdOrden = Id
            Me.BE.IdAuditoria = idauditoria

            If Compra_Orden_BL.actualizaAvance(Me.BE) Then
                ' Marks a successful save for the caller before the form closes.
                Me.Tag = "1"
                Me.Close()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

   
    Sub preparar()
        fillBE()
    End Sub

    Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "EVENTOS"

    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnAgregarAvance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarAvance.ItemClick

        ' Adding a row is refused once the entries already reach 100. For example, 60 + 40 = 100
        ' is refused, while 60 + 30 = 90 appends an empty row. Note that validar only refuses
        ' totals above 100.
        Dim suma As Decimal = 0
        For Each fila As DataRow In TB.Rows
            If Not IsDBNull(fila("porcentaje")) Then
                suma += fila("porcentaje")
            End If
        Next

        If suma >= 100 Then
            AlertControl1.Show(Me, "Denegado", "La suma del porcentaje de avance sobrepasa el 100%, por favor verifique.", "", My.Resources.problema)
        Else
            Dim row As DataRow
            row = TB.NewRow
            TB.Rows.Add(row)
            gvPrincipal.RefreshData()
        End If
       
    End Sub


    Private Sub gvPrincipal_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
        For Each fila As DataRow In TB.Rows
            If Not IsDBNull(fila("porcentaje")) Then
                ' Every row is recomputed on any cell change, for example porcentaje 25 with
                ' importe_total 2000 gives 25 / 100 * 2000 = 500.
                fila("importe_total") = fila("porcentaje") / 100 * importe_total
            End If
        Next

        TB.AcceptChanges()
    End Sub

    Function validar() As Boolean
        Dim bandera As Boolean = False
        For Each fila As DataRow In TB.Rows
            ' Every incomplete row raises its own alert, and the loop continues so the percentage
            ' check still runs.
            If IsDBNull(fila("fecha")) Or IsDBNull(fila("porcentaje")) Or IsDBNull(fila("obs")) Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar todos los datos.", "", My.Resources.problema)
                bandera = True
            End If
        Next
        Dim suma As Decimal = 0
        For Each fila As DataRow In TB.Rows
            If Not IsDBNull(fila("porcentaje")) Then
                suma += fila("porcentaje")
            End If
        Next

        ' A total over 100 also refuses the save.
        If suma > 100 Then
            AlertControl1.Show(Me, "Denegado", "La suma del porcentaje de avance sobrepasa el 100%, por favor verifique.", "", My.Resources.problema)
            bandera = True
        End If

        Return bandera
    End Function

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        If Util.confirmacion("Pregunta", "¿Esta seguro de eliminar el item seleccionado?") Then
            ' AcceptChanges removes the deleted rows from TB.Rows. Otherwise they would stay in
            ' the Deleted state, and reading their fields in guardar or validar would throw.
            gvPrincipal.DeleteSelectedRows()
            gcPrincipal.Refresh()
            gvPrincipal.RefreshData()
            TB.AcceptChanges()
        End If
    End Sub


#End Region
End Class
