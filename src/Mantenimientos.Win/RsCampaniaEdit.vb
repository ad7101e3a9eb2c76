' Creates or edits one RS campaign record through a Windows form. On load, inicio fills the motor,
' ecommerce and brand lookups and, when Id is nonzero, loads the record through Persona_BL and
' copies its fields into the controls. Saving runs validar, then preparar copies the controls into
' the shared BE object, and BE is inserted when Id is 0 or updated otherwise. After a successful
' save the form sets Tag to "1" and closes, so the caller can tell whether anything was saved. Id
' has to be set before the form loads, because inicio reads it from the Load handler.
Imports TelviZo.BusinessEntities.Persona_BE
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class RsCampaniaEdit
    ''' <summary>
    ''' Holds the record loaded in inicio and is overwritten field by field in preparar; this same
    ''' object is passed to the insert or update call.
    ''' </summary>
    Dim BE As New RsCampaniaBE
    Dim TB As New DataTable
    Dim BL As New Persona_BL
    Dim TBMotor As DataTable
    Dim TBEcommerce As DataTable
    Dim TBMarca As DataTable
    Dim MotorPromocionesBL As New MotorPromociones_BL
    Dim PedidosBL As New Pedidos_BL
    Dim _id As Integer
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Sub inicio()
        Try

            TBMotor = MotorPromocionesBL.TraerTodos(Date.MinValue, Date.MinValue)
            cbMotor.Properties.DataSource = TBMotor

            TBEcommerce = PedidosBL.traerPedidosEcommerce("")
            cbEcommerce.Properties.DataSource = TBEcommerce

            TBMarca = Marca_BL.Lista_CB(False, False)
            cbMarca.Properties.DataSource = TBMarca

            ' An Id of 0 means a new campaign, so the controls keep their designer defaults; any
            ' other value loads and shows the stored record.
            If Id = 0 Then
            Else
                BE = BL.traerRsCampaniaPorID(Id)
                lblTipoPromo.Caption = "Campaña RS (# " & Id & ")"
                Me.Text = "Campaña RS (# " & Id & ")"
                txtCampania.Text = BE.Campania
                txtIdOrder.Text = BE.IdOrder
                chkCosecha.EditValue = BE.Flag_Cosecha
                cbMotor.EditValue = BE.IdMotor
                cbEcommerce.EditValue = BE.IdEcommerce
                cbMarca.EditValue = BE.Codigo_Marca
                chkActivo.EditValue = BE.Codigo_Estado
                txtPorcentajeDescuento.EditValue = BE.Descuento
                txtDiasVigencia.Text = BE.Dias_Vigencia
            End If
        Catch ex As Exception
            ' Any failure while filling the lookups or loading the record is shown as an alert
            ' with the exception message, and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub guardar()
        Try
            ' validar returns True when a check fails, so the save stops before preparar changes
            ' BE.
            If validar() = True Then Exit Sub
            preparar()
            If Id = 0 Then
                If Persona_BL.nuevoRsCampania(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag is set only when the business call returns True; a False result leaves
                    ' the form open without any message.
                    Me.Tag = "1"
                    Me.Close()
                End If
            Else
                If Persona_BL.actualizarRsCampania(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Tag = "1"
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True on failure. Every check runs, so several alerts can appear at once, and focus
    ''' ends on the last failing control.
    ''' </summary>
    Public Function validar() As Boolean
        validar = False
        If txtCampania.EditValue = Nothing Or txtCampania.EditValue = String.Empty Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar Campaña.", "", My.Resources.problema)
            validar = True
            txtCampania.Focus()
        End If
        If txtIdOrder.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar Id Order.", "", My.Resources.problema)
            validar = True
            txtIdOrder.Focus()
        End If
        If txtPorcentajeDescuento.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar Descuento.", "", My.Resources.problema)
            validar = True
            txtPorcentajeDescuento.Focus()
        End If
        If cbEcommerce.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar Ecommerce.", "", My.Resources.problema)
            validar = True
            cbEcommerce.Focus()
        End If
        If cbMarca.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar Marca.", "", My.Resources.problema)
            validar = True
            cbMarca.Focus()
        End If
        ' The motor is required only while chkCosecha is checked, which matches preparar clearing
        ' IdMotor otherwise.
        If chkCosecha.Checked Then
            If cbMotor.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar Motor Promociones.", "", My.Resources.problema)
                validar = True
                cbMotor.Focus()
            End If
        End If
        ' A day count of zero is treated the same as a missing value.
        If txtDiasVigencia.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar Dias Vigencia.", "", My.Resources.problema)
            validar = True
            txtDiasVigencia.Focus()
        End If
    End Function
    ''' <summary>
    ''' Also copies Id into BE, so an update targets the record that inicio loaded.
    ''' </summary>
    Public Sub preparar()
        BE.Id_Campania = Id
        BE.Campania = txtCampania.Text
        BE.IdOrder = txtIdOrder.Text
        BE.Flag_Cosecha = chkCosecha.EditValue
        BE.IdMotor = cbMotor.EditValue
        BE.IdEcommerce = cbEcommerce.EditValue
        BE.Codigo_Marca = cbMarca.EditValue
        BE.Codigo_Estado = chkActivo.EditValue
        BE.Dias_Vigencia = txtDiasVigencia.EditValue
        BE.Descuento = txtPorcentajeDescuento.EditValue
        ' With chkCosecha unchecked, IdMotor is reset to Nothing so that a motor picked earlier is
        ' not saved.
        If chkCosecha.Checked Then
        Else
            BE.IdMotor = Nothing
        End If
    End Sub
    Private Sub RsCampaniaEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub
    ''' <summary>
    ''' Read by inicio and guardar; 0 selects the insert path, and any other value selects load and
    ''' update.
    ''' </summary>
    Property Id As Integer
        Get
            Id = _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        guardar()
    End Sub

    ''' <summary>
    ''' Keeps cbMotor usable only while chkCosecha is on, matching validar and preparar, which
    ''' ignore the motor otherwise.
    ''' </summary>
    Private Sub chkCosecha_CheckedChanged(sender As Object, e As EventArgs) Handles chkCosecha.CheckedChanged
        If chkCosecha.EditValue = "S" Then
            cbMotor.Enabled = True
        Else
            cbMotor.Enabled = False
        End If
    End Sub
End Class
