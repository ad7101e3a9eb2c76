' Dialog for creating or editing the maximum and minimum parameter of one local and product pair.
' On load, Inicio fills the local combo and, when Id_Local is nonzero, loads the stored record
' through ParametroMaximo_BL.Obtener and locks both selectors. Grabar validates the inputs, copies
' them into BE, and in insert mode rejects pairs already in TBParametros before calling Nuevo;
' otherwise it calls Actualiza. The form closes on success. Callers must set Id_Local,
' Codigo_Producto and TBParametros before the form loads, because the Load handler reads them.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class Man_ParametroMax_Edit
    ''' <summary>
    ''' Shared by Inicio and Grabar. In edit mode it is replaced by the object Obtener returns, so
    ''' Actualiza receives that same object with the four edited fields overwritten.
    ''' </summary>
    Private BE As New ParametroMaximo_BE
    Private IdAuditoria As Integer

#Region "Declaracion de Variables"

    ''' <summary>
    ''' Backing field for TBParametros. It is read only in insert mode, and when it is Nothing the
    ''' duplicate check is skipped.
    ''' </summary>
    Dim _TBParametros As DataTable

    ''' <summary>
    ''' Acts as the mode switch: zero means insert, and any other value means edit the record found
    ''' by this value together with Codigo_Producto.
    ''' </summary>
    Public Property Id_Local As Integer

    Public Property Nombre_Local As String
    Public Property Codigo_Producto As String

    Public Property TBParametros As DataTable
        Get
            Return _TBParametros
        End Get
        Set(ByVal value As DataTable)
            _TBParametros = value
        End Set
    End Property

#End Region

#Region "Eventos"

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    Private Sub Man_ParametroMax_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

#End Region

#Region "Metodos"

    Public Sub ValidaUsuario()

        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The local list is loaded before the mode branch, so in edit mode the stored IdLocal is
    ''' assigned to a combo that already has its data source.
    ''' </summary>
    Public Sub Inicio()
        Try

            cboLocal.Properties.DataSource = ReposicionesLocal_BL.Listar_Locales_Difer_Corner_CD("")
            Call ValidaUsuario()
            If Id_Local = 0 Then
                lblParametro.Caption = "Parámetro Máximo"
                Me.Text = "Parámetro Máximo"
                cboLocal.Enabled = True
            Else
                lblParametro.Caption = "Parámetro Máximo"
                Me.cboLocal.Enabled = False
                Me.cboProductos.Enabled = False
                Me.Text = "Parámetro Máximo"
                ' Edit mode: the key pair comes from the caller's properties, and the controls are
                ' filled from the fetched entity. The local and product selectors stay disabled,
                ' so the key cannot change here.
                BE = ParametroMaximo_BL.Obtener(Id_Local, Codigo_Producto)
                txtParametroMaximo.EditValue = BE.ParametroMaximo
                txtParametroMinimo.EditValue = BE.ParametroMinimo
                cboLocal.EditValue = BE.IdLocal
                cboProductos.Codigo = BE.Codigo_Producto
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try

            ' The checks run in a fixed order: local, product, maximum, minimum, range, then the
            ' validation provider. The first failure shows an alert and leaves without saving.
            If cboLocal.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Local.", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            If cboProductos.Codigo = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Producto", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            If IsNothing(txtParametroMaximo.EditValue) Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un valor en el campo Parámetro Máximo.", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            ' Safe to call ToString here only because the IsNothing check above has already
            ' returned on Nothing.
            If txtParametroMaximo.EditValue.ToString().Trim() = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un valor en el campo Parámetro Máximo.", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            If IsNothing(txtParametroMinimo.EditValue) Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un valor en el campo Parámetro Minimo.", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            If txtParametroMinimo.EditValue.ToString().Trim() = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un valor en el campo Parámetro Minimo.", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            ' Val reads the leading numeric part of each value. For example, minimum 10 and
            ' maximum 5 gives 10 > 5 and is rejected, while equal values pass.
            If Val(txtParametroMinimo.EditValue) > Val(txtParametroMaximo.EditValue) Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un valor en el campo Parámetro Minimo menor al Parámetro Máximo.", "", My.Resources.Resources.problema)
                Exit Sub
            End If

            If Not DxValidationProvider1.Validate() Then
                Exit Sub
            End If

            ' A CInt conversion that fails throws, and the outer Catch reports it without saving.
            BE.IdLocal = CInt(cboLocal.EditValue)
            BE.ParametroMaximo = CInt(txtParametroMaximo.EditValue)
            BE.ParametroMinimo = CStr(txtParametroMinimo.EditValue)
            BE.Codigo_Producto = cboProductos.Codigo

            If Id_Local = 0 Then
                If Not IsNothing(TBParametros) Then
                    ' The filter matches rows with the selected idlocal and product code. Any
                    ' matching row counts as a duplicate, and the loop exits on the first one.
                    Dim filasDet As DataRow() = TBParametros.Select("idlocal='" & cboLocal.EditValue & "' and codigo_producto ='" & cboProductos.Codigo & "'")
                    For Each filaDet As DataRow In filasDet
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar un Parámetro Máximo duplicado, verifique.", "", My.Resources.Resources.problema)
                        Exit Sub
                    Next
                End If
            End If

            If Id_Local = 0 Then

                If ParametroMaximo_BL.Nuevo(BE) Then

                    ' On success the alert is shown and the form closes. On failure the form stays
                    ' open with the entered values so the user can retry.
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo parámetro: " & txtParametroMinimo.EditValue & " - " & txtParametroMaximo.EditValue, "Ok", My.Resources.Resources.ok)
                    Call Salir()

                Else

                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.Resources.problema)

                End If

            Else

                If ParametroMaximo_BL.Actualiza(BE) Then

                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el parámetro a: " & txtParametroMinimo.EditValue & " - " & txtParametroMaximo.EditValue, "Ok", My.Resources.Resources.ok)
                    Call Salir()

                Else

                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.Resources.problema)

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

#End Region

    Private Sub txtParametroMaximo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtParametroMaximo.KeyPress
        ' Suppresses every keystroke that is neither a digit nor a control character such as
        ' Backspace. This also blocks decimal points and minus signs typed into either field.
        e.Handled = Not IsNumeric(e.KeyChar) And Not Char.IsControl(e.KeyChar)
    End Sub

    Private Sub txtParametroMinimo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtParametroMinimo.KeyPress
        e.Handled = Not IsNumeric(e.KeyChar) And Not Char.IsControl(e.KeyChar)
    End Sub
End Class
