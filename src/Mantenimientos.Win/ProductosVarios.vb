Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic

''' <summary>
''' Picker of several products at once for a document's detail ("Agregar Varios"). The finder busGeneral lists the
''' products (its TipoBusqueda, set by the caller, else every active product) and lets several be ticked; all of them
''' take the quantity given. After Grabar: Tag "1", Filas (the products' rows) and cantidad, AgregarVarios left as set
''' so the caller reopens the picker; Salir leaves Tag "0" and AgregarVarios False, which ends the caller's loop.
''' TBdet, the caller's detail, is shown below so the user sees what is already on the document.
''' </summary>
Public Class ProductosVarios

    Public Property AgregarVarios As Boolean
    Public Property idalmacen As Integer
    Public Property NoValidaStock As Boolean
    Public Property flag_cantidad_cero As String
    Public Property TBdet As DataTable
    Public Property Filas As DataRow()
    Public Property cantidad As Decimal
    Public Property Partida As String = ""
    Public Property frente As Integer

    Private Sub ProductosVarios_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        If busGeneral.TipoBusqueda = 0 Then busGeneral.TipoBusqueda = eBusqueda_Nuevo.PRODUCTO_TODOS
        ' In zero-quantity mode the products go in with quantity 0, as the other pickers do.
        If flag_cantidad_cero = "S" Then
            txtCantidad.EditValue = 0
            txtCantidad.Enabled = False
        Else
            txtCantidad.EditValue = 1
        End If
        If TBdet IsNot Nothing Then
            gcDetalle.DataSource = TBdet
            gvDetalle.BestFitColumns()
        End If
    End Sub

    Public Sub Grabar()
        Try
            If busGeneral.Tabla Is Nothing OrElse busGeneral.Tabla.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe selecionar al menos un producto", "", My.Resources.problema)
                Exit Sub
            End If
            Dim cant As Decimal = Val(txtCantidad.EditValue)
            If flag_cantidad_cero <> "S" And cant <= 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar una cantidad mayor a cero.", "", My.Resources.problema)
                txtCantidad.Focus()
                Exit Sub
            End If
            Dim rows As DataRow() = busGeneral.Tabla.Select()
            If rows.Length > 0 And busGeneral.Tabla.Columns.Contains("stock_fecha") And idalmacen <> 0 Then
                For Each dr As DataRow In rows
                    dr("stock_fecha") = Kardex_BL.buscarStock(dr("codigo_producto"), idalmacen)
                Next
            End If
            ' Stock is checked as in the single picker: unless the caller turns it off, and only when exits without stock
            ' are not allowed (flag_salidaSinStock "N") and the quantity counts (flag_cantidad_cero "N").
            If NoValidaStock = False And idalmacen <> 0 Then
                If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" And flag_cantidad_cero = "N" Then
                    For Each dr As DataRow In rows
                        If dr("stock_fecha") = 0 Or cant > dr("stock_fecha") Then
                            AlertControl1.Show(Me, "Proceso denegado", "El código " & dr("codigo_producto") & " no tiene Stock y no puede ser seleccionado.", "", My.Resources.problema)
                            Exit Sub
                        End If
                    Next
                End If
            End If
            Filas = rows
            cantidad = cant
            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        AgregarVarios = False
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
