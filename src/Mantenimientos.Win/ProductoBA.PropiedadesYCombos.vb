' Code for the product form's properties, combo cascades and save-button permissions. On load the
' form runs Inicio. Changing the category clears and reloads the lines. Changing the line reloads
' sublines, runs generico, and then works out the three-digit sequence that follows the parent
' code in txtPadre. ValidaUsuario shows or hides the save button depending on whether a record is
' being edited or created.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Partial Public Class ProductoBA
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property ColorOriginal As String           'SE USA PARA SABER EL PADRE CUANDO UNO SE HACE COPIA DE OTRO
    Public Property LineaOriginal As String           'SE USA PARA SABER EL PADRE CUANDO UNO SE HACE COPIA DE OTRO
    Public Property EstiloOriginal As String          'SE USA PARA SABER EL PADRE CUANDO UNO SE HACE COPIA DE OTRO
    Public Property drowEdit As DataRow               'fila del grid que se va modificar.

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    Public Property Solo_Padre() As String
        Get
            Return _solo_padre
        End Get
        Set(ByVal value As String)
            _solo_padre = value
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
    ''' All form setup is done in Inicio when the form loads.
    ''' </summary>
    Private Sub Man_Parametro_PuntoVenta_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' Focus moves to another editor first so that the value being typed is committed before
        ' Grabar reads the fields.
        txtColeccion.Focus()
        Grabar()
    End Sub
    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        ' The old data source and the TB_Linea rows are cleared first so that lines from the
        ' previous category do not stay selectable.
        cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub
    Private Sub cbLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbLinea.EditValueChanged
        Cargar_SubLinea()
        generico()
        ' If generico left codigo_generico unset, the sequence is not computed.
        If IsNothing(codigo_generico) = True Then Exit Sub

        ' The length of the generic code picks the second argument. A length of 7 passes the
        ' length of the first temporada row's abreviado, and a length of 8 passes 916. Any other
        ' length leaves the sequence unchanged.
        If codigo_generico.Length = 7 Then
            txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(txtPadre.EditValue, cboTemporada.Tabla.Rows(0).Item("abreviado").ToString.Length)
        ElseIf codigo_generico.Length = 8 Then
            txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(txtPadre.EditValue, 916)
        End If

        ' With no parent code, a sequence already used in TBCodigos is replaced with the highest
        ' matching code's last three digits plus one. For example, a highest code ending in 012
        ' gives 013.
        If CodigoPadre = "" Then
            If TBCodigos.Select("codigo_padre='" & txtPadre.EditValue & txtSecuencia.EditValue & "'").Count > 0 Then
                Dim MaxPadre As String = TBCodigos.Compute("max(codigo_padre)", "codigo_padre like '" & txtPadre.EditValue & "%'").ToString()
                txtSecuencia.EditValue = String.Format("{0:000}", Integer.Parse(MaxPadre.Substring(MaxPadre.Length - 3, 3)) + 1)
            End If
        Else
            ' With a parent code, the sequence is never set below that code's last three digits.
            ' For example, a parent code ending in 015 and a fetched value of 009 gives 015.
            If Integer.Parse(CodigoPadre.Substring(CodigoPadre.Length - 3, 3)) > Integer.Parse(txtSecuencia.EditValue) Then
                txtSecuencia.EditValue = CodigoPadre.Substring(CodigoPadre.Length - 3, 3)
            End If
        End If
    End Sub
    Private Sub cbSubLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbSubLinea.EditValueChanged
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
        End If
    End Sub
    Public Sub ValidaUsuario()
        Try
            ' A non-empty Id_Registro means an existing record, so the Mantenimiento right is
            ' checked. Otherwise the Nuevo right is checked.
            If _Id_Registro <> "" Then
                Me.btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ProductosBA, eTipoAcceso.Mantenimiento), BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                Me.btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ProductosBA, eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            ' Errors are shown in an alert instead of being raised to the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
