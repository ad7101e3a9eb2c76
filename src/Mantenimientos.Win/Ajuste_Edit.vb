''' <summary>
''' Collects a warehouse code, an inbound movement code, an outbound movement code, and whether the
''' adjustment targets an adjustments warehouse. Load and each radio change call Opciones, which
''' clears the three lookups. Option 0 locks the warehouse lookup and refills all three from the
''' properties, while option 1 filters them to flag_ajuste='S'. Grabar validates, confirms, writes
''' the selections back into the properties and closes with Tag "1". Salir closes with Tag "0", so
''' the caller checks Tag before reading the properties.
''' </summary>
Public Class Ajuste_Edit
#Region "prop"
    ''' <summary>
    ''' Preset value shown in option 0; Grabar overwrites it with the chosen warehouse.
    ''' </summary>
    Private _Codigo_Alamcen As String
    Public Property Codigo_Alamcen() As String
        Get
            Return _Codigo_Alamcen
        End Get
        Set(ByVal Value As String)
            _Codigo_Alamcen = Value
        End Set
    End Property

    ''' <summary>
    ''' Written only by Grabar: False for option 0, True for option 1.
    ''' </summary>
    Private _Flag_Alamcen_Ajustes As Boolean
    Public Property Flag_Alamcen_Ajustes() As Boolean
        Get
            Return _Flag_Alamcen_Ajustes
        End Get
        Set(ByVal Value As Boolean)
            _Flag_Alamcen_Ajustes = Value
        End Set
    End Property

    Private _Codigo_Movimiento_Ingreso As Integer
    Public Property Codigo_Movimiento_Ingreso() As Integer
        Get
            Return _Codigo_Movimiento_Ingreso
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Movimiento_Ingreso = Value
        End Set
    End Property

    Private _Codigo_Movimiento_Salida As Integer
    Public Property Codigo_Movimiento_Salida() As Integer
        Get
            Return _Codigo_Movimiento_Salida
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Movimiento_Salida = Value
        End Set
    End Property

#End Region

#Region "Eventos"
    Private Sub rgOpciones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgOpciones.SelectedIndexChanged
        Opciones()
    End Sub

    Private Sub Man_Inventario_Ajuste_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Opciones()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub Salir()
        ' Tag "0" marks a cancel, as opposed to the "1" that Grabar sets.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Public Sub Opciones()
        ' Clearing first means a switch to option 1 starts empty, while a switch back to option 0
        ' restores the preset codes.
        busAlmacen.Limpiar()
        busMovIng.Limpiar()
        busMovSal.Limpiar()

        If rgOpciones.SelectedIndex = 0 Then
            busAlmacen.Enabled = False
            ' Filters are removed before the preset codes are assigned.
            busAlmacen.Filtro = Nothing
            busMovIng.Filtro = Nothing
            busMovSal.Filtro = Nothing

            busAlmacen.Codigo = _Codigo_Alamcen
            busMovIng.Codigo = Codigo_Movimiento_Ingreso
            busMovSal.Codigo = Codigo_Movimiento_Salida

        ElseIf rgOpciones.SelectedIndex = 1 Then
            ' Option 1 lets the user choose the warehouse, and all three lookups offer only rows
            ' flagged 'S'.
            busAlmacen.Enabled = True
            busAlmacen.Filtro = "flag_ajuste='S'"

            busMovIng.Filtro = "flag_ajuste='S'"
            busMovSal.Filtro = "flag_ajuste='S'"
        End If
    End Sub

    Public Sub Grabar()
        ' Or evaluates every comparison, so any unset code shows the alert instead of the
        ' confirmation.
        If busAlmacen.Codigo = Nothing Or busMovIng.Codigo = Nothing Or busMovSal.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Faltan datos por ingresar aun", "error", My.Resources.Resources.problema)
        Else
            Dim FRM As New Mantenimientos.Win.Mensaje_Confirmacion

            FRM.Titulo = "Generar Ajuste"
            If rgOpciones.SelectedIndex = 0 Then
                FRM.Mensaje = "¿Desea Generar el Ajuste en el mismo Almacén?"
            ElseIf rgOpciones.SelectedIndex = 1 Then
                FRM.Mensaje = "¿Desea Generar el Ajuste contra el Almacén de Ajustes?"
            End If
            FRM.ShowDialog()
            ' The form closes only if the dialog's Tag is "1" and Respuesta is True; otherwise the
            ' properties stay unchanged.
            If FRM.Tag = "1" Then
                If FRM.Respuesta = True Then
                    Codigo_Alamcen = busAlmacen.Codigo

                    If rgOpciones.SelectedIndex = 0 Then
                        _Flag_Alamcen_Ajustes = False
                    ElseIf rgOpciones.SelectedIndex = 1 Then
                        _Flag_Alamcen_Ajustes = True
                    End If
                    _Codigo_Movimiento_Ingreso = busMovIng.Codigo
                    _Codigo_Movimiento_Salida = busMovSal.Codigo

                    Me.Tag = "1"
                    Me.Close()
                End If
            End If
            ' Runs whether or not the user confirmed, so the dialog is always released.
            FRM.Dispose()
        End If

    End Sub
#End Region

End Class
