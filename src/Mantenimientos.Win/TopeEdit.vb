' Dialog for entering or editing the minimum and maximum limits of one product in one warehouse.
' Before showing it, the caller sets Idalmacen and optionally Codigo_producto. On Load, inicio
' positions the combos and, when both are set, reads back the stored limits through
' Producto_BL.buscarTope. Accepting validates the selections and rejects a pair that already has a
' limit. It then copies the choices back into the properties and sets Tag to 1 before closing.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class TopeEdit
    Private _idalmacen As Integer
    Private _codigo_producto As String
    Private _minimo As Decimal
    Private _maximo As Decimal

    Public Property Idalmacen() As Integer
        Get
            Return _idalmacen
        End Get
        Set(ByVal value As Integer)
            _idalmacen = value
        End Set
    End Property


    Public Property Codigo_producto() As String
        Get
            Return _codigo_producto
        End Get
        Set(ByVal value As String)
            _codigo_producto = value
        End Set
    End Property

    Public Property Minimo() As Decimal
        Get
            Return _minimo
        End Get
        Set(ByVal value As Decimal)
            _minimo = value
        End Set
    End Property

    Public Property Maximo() As Decimal
        Get
            Return _maximo
        End Get
        Set(ByVal value As Decimal)
            _maximo = value
        End Set
    End Property


    Private Sub btnAceptar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Try
            ' valida returns True when a selection is missing, so True means stop here.
            If valida() = True Then
                Exit Sub
            End If

            ' Edit mode: a stored warehouse and product that still match the combos skip the
            ' duplicate check, since the record being edited already exists. A Nothing product
            ' code compares equal to "" here, so it counts as new.
            If Idalmacen > 0 And Codigo_producto <> "" And CInt(cboAlmacenes.Codigo) = Idalmacen And cboProductos.Codigo = Codigo_producto Then

            Else
                Dim resultado As New Hashtable
                ' A non-empty result means a limit already exists for this warehouse and product
                ' pair.
                resultado = Producto_BL.buscarTope(CInt(cboAlmacenes.Codigo), cboProductos.Codigo)
                If resultado.Count <> 0 Then
                    AlertControl1.Show(Me, "Proceso denegado", "Existe un tope registrado para el producto seleccionado", "", My.Resources.problema)

                    Exit Sub
                End If

            End If

            Idalmacen = CInt(cboAlmacenes.Codigo)
            Codigo_producto = cboProductos.Codigo
            ' CDec turns an empty editor (Nothing) into 0, and a value it cannot convert throws
            ' into the Catch alert.
            Minimo = CDec(txtMinimo.EditValue)
            Maximo = CDec(txtMaximo.EditValue)
            ' Tag is set to 1 only on this path, so it separates acceptance from closing with
            ' Salir or the window's close button.
            Me.Tag = 1
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub inicio()
        ' With both values set, the dialog is editing an existing limit. With only a warehouse, a
        ' new limit is added with that warehouse preselected.
        If Idalmacen > 0 And Codigo_producto <> "" Then
            cboAlmacenes.Codigo = CStr(Idalmacen)
            cboProductos.Codigo = Codigo_producto
            Dim resultado As New Hashtable
            resultado = Producto_BL.buscarTope(Idalmacen, Codigo_producto)

            ' If no stored record is found, the Hashtable returns Nothing for these keys and the
            ' editors receive Nothing.
            txtMaximo.EditValue = resultado.Item("tope_maximo")
            txtMinimo.EditValue = resultado.Item("tope_minimo")
        ElseIf Idalmacen <> 0 Then
            cboAlmacenes.Codigo = CStr(Idalmacen)
        End If
    End Sub

    Function valida() As Boolean
        ' Both checks always run, so up to two alerts can appear, and focus ends on the warehouse
        ' combo when both are empty.
        valida = False
        If cboProductos.Codigo = "" Then
            valida = True
            cboProductos.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un Producto", "", My.Resources.problema)
        End If
        ' Val gives 0 for an empty or non-numeric code, so an unselected warehouse counts as
        ' missing, while "3" passes.
        If Val(cboAlmacenes.Codigo) = 0 Then
            valida = True
            cboAlmacenes.Focus()
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un Almacén", "", My.Resources.problema)
        End If
        Return valida
    End Function

    Private Sub TopeEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
