' Partial form class for editing a product: three string properties hold a parent code, a clone id
' and a record id, loading calls Inicio, and saving calls Grabar. The category, line and sub-line
' combos cascade: a category change empties and reloads the lines, and a line change copies its
' abbreviation and calls Cargar_Codigo and Cargar_SubLinea. A complete sub-line choice copies its
' abbreviation and calls Cargar_Codigo again.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ProductoEdit_PT_talraDor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These properties only store and return their backing fields, with no checks, so Nothing is
    ''' kept as given.
    ''' </summary>
    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(value As String)
            _codigo_padre = value
        End Set
    End Property
    Public Property Idclonar() As String
        Get
            Return _idclonar
        End Get
        Set(value As String)
            _idclonar = value
        End Set
    End Property

    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub Man_Parametro_PuntoVenta_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        ' The old line list and TB_Linea are emptied before Cargar_Linea runs, so lines from the
        ' previous category cannot stay selectable.
        cbLinea.Properties.DataSource = Nothing
        Me.TB_Linea.Clear()
        Cargar_Linea()
    End Sub

    Private Sub cbLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbLinea.EditValueChanged
        ' Unlike the sub-line handler, a null line abbreviation leaves the previous text in
        ' txtAbreviadoLinea.
        If Not IsDBNull(cbLinea.GetColumnValue("abreviado")) Then
            txtAbreviadoLinea.EditValue = cbLinea.GetColumnValue("abreviado")
        End If
        ' This handler does not change txtAbreviadoSublinea, so Cargar_Codigo runs before
        ' Cargar_SubLinea with the earlier sub-line's value still in it.
        Cargar_Codigo()
        Cargar_SubLinea()
    End Sub

    Private Sub cbSubLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbSubLinea.EditValueChanged
        ' If any of the three combos has no value, nothing is updated.
        If (cbCategoria.EditValue <> Nothing) And (cbLinea.EditValue <> Nothing) And (cbSubLinea.EditValue <> Nothing) Then
            ' A null sub-line abbreviation clears the box rather than leaving the previous
            ' text. The code is then rebuilt from the current value.
            If Not IsDBNull(cbSubLinea.GetColumnValue("abreviado")) Then
                txtAbreviadoSublinea.EditValue = cbSubLinea.GetColumnValue("abreviado")
            Else
                txtAbreviadoSublinea.EditValue = String.Empty
            End If
            Cargar_Codigo()
        End If
    End Sub

    Private Shared Sub cboProducto_ActualizadoExtracted()
        Dim oPedido_BE As New Producto_BE
    End Sub

End Class
