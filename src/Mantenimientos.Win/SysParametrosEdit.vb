' Edits one period's tax parameters, such as the IGV rate, UIT, withholding, ITF and perception
' values. On load, inicio fills the controls from the record for Anio and mes when Anio is
' non-zero. Saving runs validar, then preparar copies the controls into the shared BE. If Anio is
' 0 the record is inserted, otherwise it is updated. Anio and mes must be set before the form
' loads.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Public Class SysParametrosEdit
    ''' <summary>
    ''' Together with Anio, this picks the record that inicio loads.
    ''' </summary>
    Public Property mes As Integer

    ''' <summary>
    ''' inicio fills BE and later preparar overwrites it, so an update sends the loaded entity with
    ''' the edited values on top.
    ''' </summary>
    Dim BE As New SysParametros_BE
    Dim TB As New DataTable
    Dim BL As New SysParametros_BL
    Private _anio As Integer

    ''' <summary>
    ''' Also acts as the mode switch: 0 means a new record, and any other value means editing the
    ''' record for Anio and mes.
    ''' </summary>
    Public Property Anio As Integer
        Get
            Return _anio
        End Get
        Set(ByVal value As Integer)
            _anio = value
        End Set
    End Property


    Sub inicio()
        Try
            ' New record: the controls are left empty.
            If Anio = 0 Then
                Return
            Else
                ' Any failure in this lookup or in filling the controls is shown by the handler
                ' below, and the form stays open.
                BE = BL.traerPorID(Anio, mes)
                txtPeriodo.EditValue = BE.anio
                txtMes.EditValue = BE.mes
                txtTasaIGV.EditValue = BE.tasa_igv
                txtUIT.EditValue = BE.uit
                txtTasaRenta4ta.EditValue = BE.tasa_renta_4ta
                txtTasaRentecionIGV.EditValue = BE.tasa_retencion_igv
                txtBaseRetencionIGV.EditValue = BE.base_retencion_igv
                txtTasaITF.EditValue = BE.tasa_itf
                txtBasePercepcion.EditValue = BE.base_percepcion
                txtPorcPercepcion.EditValue = BE.porc_percepcion_normal
                txtPorcPercepcionAgente.EditValue = BE.porc_percepcion_agente
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub producto()


    End Sub

    Sub eliminar()

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when input is missing, so True means stop. Both checks always run. With both
    ''' fields empty, two alerts appear and focus ends on txtMes.
    ''' </summary>
    Function validar() As Boolean
        validar = False
        If txtPeriodo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Periodo", "", My.Resources.problema)
            Me.txtPeriodo.Focus()
            validar = True
        End If
        If txtMes.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Mes", "", My.Resources.problema)
            Me.txtMes.Focus()
            validar = True
        End If

    End Function

    Sub guardar()
        Try

            If validar() = True Then
                Return
            End If

            ' This must run before nuevo or actualizar, because both send BE as it stands.
            preparar()
            If (Anio = 0) Then
                If BL.nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    ' Tag is set to "1" only on a successful save. After a failed save the form
                    ' stays open and Tag is unchanged.
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub preparar()
        ' Each assignment converts EditValue implicitly. A value that cannot convert raises an
        ' exception, which guardar's handler reports.
        BE.anio = txtPeriodo.EditValue
        BE.mes = txtMes.EditValue
        BE.tasa_igv = txtTasaIGV.EditValue
        BE.uit = txtUIT.EditValue
        BE.tasa_renta_4ta = txtTasaRenta4ta.EditValue
        BE.tasa_retencion_igv = txtTasaRentecionIGV.EditValue
        BE.base_retencion_igv = txtBaseRetencionIGV.EditValue
        BE.tasa_itf = txtTasaITF.EditValue
        BE.base_percepcion = txtBasePercepcion.EditValue
        BE.porc_percepcion_normal = txtPorcPercepcion.EditValue
        BE.porc_percepcion_agente = txtPorcPercepcionAgente.EditValue

    End Sub

    Sub validarUsuario()

        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub plantilla_editar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading is the only trigger for filling the controls.
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
End Class
