' Dialog that asks for a quantity to return against a record supplied by the caller. The caller
' sets Id_Registro and the four text properties before the form loads. The Load handler then runs
' Inicio, which copies those values into the editors. Grabar checks the entered quantity, stores
' it in CantDevolver, marks Tag as "1" and closes the form, so the caller can read both after the
' dialog ends. The exit button and command close the form without touching Tag or CantDevolver.
Imports DevExpress.XtraEditors
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Grid
Imports BLL = TelviZo.BusinessLogic
Imports BE = TelviZo.BusinessEntities
Public Class DevolucionRTF

#Region "Constructores"

    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region

#Region "Variables globales"
    ''' <summary>
    ''' Zero makes Inicio take the new-record branch. Any other value is shown in the captions, and
    ''' the four text fields are loaded from the properties.
    ''' </summary>
    Private _Id_Registro As Integer
    Private _cantDevolver As Decimal
    Private _requerimiento As String
    Private _codigo As String
    Private _cantSolicitada As String
    Private _cantDespachada As String

#End Region

#Region "Propiedades"

    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Written only by Grabar, after both checks pass, so it is above zero whenever Tag is "1".
    ''' </summary>
    Public Property CantDevolver() As Decimal
        Get
            Return _cantDevolver
        End Get
        Set(value As Decimal)
            _cantDevolver = value
        End Set
    End Property

    Public Property Requerimiento() As String
        Get
            Return _requerimiento
        End Get
        Set(value As String)
            _requerimiento = value
        End Set
    End Property

    Public Property Codigo() As String
        Get
            Return _codigo
        End Get
        Set(value As String)
            _codigo = value
        End Set
    End Property

    ''' <summary>
    ''' The quantities are kept as strings and go to the editors without any conversion.
    ''' </summary>
    Public Property CantSolicitada() As String
        Get
            Return _cantSolicitada
        End Get
        Set(value As String)
            _cantSolicitada = value
        End Set
    End Property

    Public Property CantDespachada() As String
        Get
            Return _cantDespachada
        End Get
        Set(value As String)
            _cantDespachada = value
        End Set
    End Property


#End Region

#Region "Botones de operacion"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

#End Region


#Region "Funciones y procedimientos"

    Private Sub Man_Zona_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Sub ValidaUsuario()
        Try

        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves Tag and CantDevolver as they were, so the caller cannot take this path for a
    ''' confirmed save.
    ''' </summary>
    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try

            ValidaUsuario()

            If _Id_Registro = 0 Then 'Dato nuevo
                lbZona.Caption = "Transferencia"
                Me.Text = "Zona"
            Else 'Dato existente
                ' For example, Id_Registro 15 gives "Transferencia (# 15)" in both the label and
                ' the window title.
                lbZona.Caption = "Transferencia (# " & _Id_Registro & ")"
                Me.Text = "Transferencia (# " & _Id_Registro & ")"

                txtRequerimiento.EditValue = Requerimiento
                txtCodigo.EditValue = Codigo
                txtCantSolicitada.EditValue = CantSolicitada
                txtDespachada.EditValue = CantDespachada
            End If
        Catch ex As System.Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' An empty entry is rejected before it reaches the Decimal conversion, and the form
            ' stays open.
            If txtCantidadDevolucion.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Ingrese canidad a devolver", "Denegado", My.Resources.problema)
                Return
            End If
            ' Zero and negative amounts, such as 0 or -2, show the "greater than zero" alert and
            ' return without closing.
            If CType(txtCantidadDevolucion.EditValue, Decimal) <= 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese canidad a devolver mayor a cero", "Denegado", My.Resources.problema)
                Return
            End If

            CantDevolver = CType(txtCantidadDevolucion.EditValue, Decimal)
            ' Tag "1" tells the caller that a valid quantity was confirmed.
            Me.Tag = "1"
            Me.Close()
        Catch ex As System.Exception
            ' If the conversion fails, for example on text that is not a number, Tag becomes "0"
            ' and the form stays open.
            Me.Tag = "0"
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


#End Region

End Class
