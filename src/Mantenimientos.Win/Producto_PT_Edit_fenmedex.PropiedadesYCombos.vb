' Exposes the parent code, clone id and record id the form works with, and wires its load, close
' and save events and the cascading category, line and subline combos. Changing the category
' empties the line combo and its table before reloading lines, and changing the line reloads
' sublines and then calls generico. ValidaUsuario shows or hides the save button, using the record
' id to tell an edit from a new record.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports Utilitarios
Imports DevExpress.XtraReports
Imports TelviZo.BusinessEntities.Util
Imports Reportes.Win
Imports DevExpress.XtraBars

Partial Public Class Producto_PT_Edit_fenmedex
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    Public Property Idclonar() As String
        Get
            Return _idclonar
        End Get
        Set(ByVal value As String)
            _idclonar = value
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

    ''' <summary>
    ''' All startup work is handed to Inicio when the form loads.
    ''' </summary>
    Private Sub Man_Parametro_PuntoVenta_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        ' The data source is dropped and TB_Linea cleared first, so lines of the previous category
        ' do not linger while Cargar_Linea refills them.
        cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub

    Private Sub cbLinea_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLinea.EditValueChanged
        ' Sublines are loaded before generico runs, in this order on each line change.
        Cargar_SubLinea()
        generico()
    End Sub

    Private Sub cbSubLinea_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSubLinea.EditValueChanged
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
        End If
    End Sub

    Public Sub ValidaUsuario()
        Try
            ' VB string comparison treats Nothing as equal to an empty string, so an unset record
            ' id counts as a new record and is checked for insertion rights, while any other value
            ' is checked for edit rights.
            If _Id_Registro <> "" Then
                ' IIf picks Always when access is granted and Never otherwise, so a user without
                ' rights does not see the save button at all.
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Productos, eTipoAcceso.Edicion) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Productos, eTipoAcceso.Insercion) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            ' On failure the button keeps its current visibility, and the exception message is
            ' shown in an alert instead of propagating.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
