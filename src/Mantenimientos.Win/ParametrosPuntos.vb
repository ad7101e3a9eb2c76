' Loads the points-parameter record for the company named by the "idempresa" app setting, shows it
' in DevExpress editors, and lets the user tick branches in a grid before saving it back. On load,
' inicio reads the record and the branch list and marks the branches already linked. It then
' copies the record into the editors with fillForm, which matches each control's Tag to a property
' name of BE. On save, guardar calls preparar, which runs fillBE to copy the editors back into BE
' and gathers the ticked branches. guardar then inserts the record or updates it depending on
' idparametro. BE and TBSucursales are the state these steps share, so inicio must run before
' guardar.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports System.Configuration
Imports System.Reflection

Public Class ParametrosPuntos

    ''' <summary>
    ''' Holds the record between loading and saving; an idparametro of 0 means no stored record
    ''' exists yet.
    ''' </summary>
    Dim BE As New ParametrosPuntos_BE
    Dim TB As New DataTable
    ''' <summary>
    ''' All branches plus a local Boolean "ok" column; it is the grid's data source, and preparar
    ''' reads the ticked rows from it.
    ''' </summary>
    Dim TBSucursales As New DataTable

    Dim BL As New ParametrosPuntos_BL
    Dim BLSucursales As New Sucursal_BL

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Private _id As Integer
#Region "METODOS PERSONALIZADOS"
    Sub inicio()
        Try
            ' One parameter record per company, chosen by the "idempresa" value from the
            ' application settings.
            BE = BL.traerPorID(ConfigurationManager.AppSettings("idempresa"))

            TBSucursales = BLSucursales.traerTodos

            ' The "ok" column is added to the loaded table, so every row needs the default False
            ' set below.
            TBSucursales.Columns.Add("ok", GetType(Boolean))

            For Each row As DataRow In TBSucursales.Rows
                row.Item("ok") = False
            Next
            ' Commits the False defaults so they become the rows' starting state and not pending
            ' edits.
            TBSucursales.AcceptChanges()


            Dim TBS As New DataTable
            TBS = BL.traerSucursales()
            For Each row As DataRow In TBS.Rows
                ' Builds a string filter per linked branch; a linked idsucursal of 7 gives
                ' idsucursal='7', which ticks the matching row, and a repeated id just ticks the
                ' same row again.
                Dim rows() As DataRow = TBSucursales.Select("idsucursal='" & row("idsucursal") & "'")
                For Each item As DataRow In rows
                    item.Item("ok") = True
                Next
            Next

            TBSucursales.AcceptChanges()
            gcPrincipal.DataSource = TBSucursales
            gvPrincipal.BestFitColumns()

            ' With no stored record the editors keep their designer defaults and only the grid is
            ' filled.
            If BE.idparametro = 0 Then
            Else
                fillForm()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' For each property of BE, searches the form's controls up to four levels deep (form,
    ''' container, child, grandchild). A control whose Tag equals the property name gets the
    ''' property's value. A control with children is descended into, not assigned, and only the
    ''' editor types accepted by controlValido are written.
    ''' </summary>
    Sub fillForm()
        For Each p As PropertyInfo In BE.GetType().GetProperties()
            For Each c As Object In Controls
                If c.hasChildren Then
                    For Each d As Object In c.controls
                        If d.hasChildren Then
                            For Each e As Object In d.controls
                                If e.hasChildren Then
                                    For Each ctrl As Object In e.controls
                                        If controlValido(ctrl) Then
                                            If p.Name = ctrl.tag Then
                                                ctrl.editvalue = p.GetValue(BE, Nothing)
                                            End If
                                        ElseIf controlValido(c) AndAlso controlVSentidad(p.Name, ctrl.tag) Then
                                            ctrl.editvalue = p.GetValue(BE, Nothing)
                                        End If
                                    Next
                                ElseIf controlValido(e) AndAlso controlVSentidad(p.Name, e.tag) Then
                                    e.editvalue = p.GetValue(BE, Nothing)
                                End If
                            Next
                        ElseIf controlValido(d) AndAlso controlVSentidad(p.Name, d.tag) Then
                            d.editvalue = p.GetValue(BE, Nothing)
                        End If
                    Next
                ElseIf controlValido(c) AndAlso controlVSentidad(p.Name, c.tag) Then
                    c.editvalue = p.GetValue(BE, Nothing)
                End If
            Next
        Next

        ' Set directly after the reflective pass, so these two editors show the values even if
        ' their Tag does not match.
        txtTipoCambio.EditValue = BE.tipo_Cambio
        txtFactorImportacion.EditValue = BE.factor_importacion
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' A True result makes guardar stop before anything is saved.
    ''' </summary>
    Function validar() As Boolean
        Dim rpta As Boolean = False

        Return rpta
    End Function
    Sub guardar()
        Try
            Dim rpta As Boolean = validar()

            If rpta = True Then
                Exit Sub
            End If

            ' Moving focus away from the grid ends any open cell editor, and UpdateCurrentRow then
            ' posts the row. This is needed so a just-clicked "ok" checkbox reaches TBSucursales
            ' before preparar reads it.
            txtPorcentajePuntos.Focus()

            gvPrincipal.UpdateCurrentRow()

            txtPorcentajePuntos.Focus()

            ' Must run before the insert/update choice because it refreshes BE, including its
            ' branch list, from the screen.
            preparar()

            ' The same idparametro test as in inicio chooses between insert and update. On success
            ' the form's Tag becomes "1" and the form closes; on failure it stays open with the
            ' user's edits intact.
            If BE.idparametro = 0 Then
                Dim ok = BL.nuevo(BE)
                If ok Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                Dim ok = BL.actualizar(BE)
                If ok Then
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
        fillBE()
        Dim be_s As ParametrosPuntos_BE.SucursalesBE
        Dim list As New List(Of ParametrosPuntos_BE.SucursalesBE)
        ' Concatenating True gives the filter ok='True', which matches only ticked rows. With
        ' three branches of which two are ticked, the list ends with two entries.
        For Each r As DataRow In TBSucursales.Select("ok='" & True & "'")
            be_s = New ParametrosPuntos_BE.SucursalesBE
            be_s.idsucursal = r.Item("idsucursal")
            list.Add(be_s)
        Next
        ' Replaces the whole branch list, so branches left unticked are simply not present.
        BE.sucursales = list
    End Sub
    Sub validarUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "EVENTOS"
    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
    ''' <summary>
    ''' Any EditValue other than "S", such as "N" or Nothing, disables the sender, subject and
    ''' message editors.
    ''' </summary>
    Private Sub chkFlagEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmailBienvenida.CheckedChanged

        If chkEmailBienvenida.EditValue = "S" Then
            txtRemitente.Enabled = True
            txtAsunto.Enabled = True
            txtMensaje.Enabled = True
        Else
            txtRemitente.Enabled = False
            txtAsunto.Enabled = False
            txtMensaje.Enabled = False
        End If
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        ' A record that has never been loaded keeps idauditoria at 0, so the audit viewer opens
        ' only for a loaded record.
        If BE.idauditoria > 0 Then
            Util.Auditoria(BE.idauditoria)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btnEnviarMensaje_Click(sender As Object, e As EventArgs) Handles btnEnviarMensaje.Click
        Dim mensaje As String
        ' Sends a test email using the values currently typed in the editors, not those saved in
        ' BE, so settings can be tried before saving.
        mensaje = Util.mensajePrueba(txtServidor.EditValue, txtPuerto.EditValue, txtUsuario.EditValue, txtClave.EditValue, chkAutenticacion.EditValue, txtEmailPrueba.EditValue)
        AlertControl1.Show(Me, "Estado", mensaje, "", My.Resources.animacion)

    End Sub
#End Region

    ''' <summary>
    ''' Mirror of fillForm: copies each matching editor's value into the same-named property of BE,
    ''' walking the same four levels. Decimal properties go through CDec, so an editor holding "3.5"
    ''' stores 3.5D and an empty (Nothing) editor stores 0. Exit For leaves only the innermost loop
    ''' once a match is written.
    ''' </summary>
    Sub fillBE()
        For Each p As PropertyInfo In BE.GetType().GetProperties()
            For Each c As Object In Controls
                If c.hasChildren Then
                    For Each d As Object In c.controls
                        If d.hasChildren Then
                            For Each e As Object In d.controls
                                If e.hasChildren Then
                                    For Each ctrl As Object In e.controls
                                        If controlValido(ctrl) Then
                                            If p.Name = ctrl.tag Then
                                                If p.PropertyType.Name = "Decimal" Then
                                                    p.SetValue(BE, CDec(ctrl.editvalue), Nothing)
                                                    Exit For
                                                Else
                                                    p.SetValue(BE, ctrl.editvalue, Nothing)
                                                    Exit For
                                                End If
                                            End If
                                        ElseIf controlValido(ctrl) Then
                                            If p.PropertyType.Name = "Decimal" Then
                                                If controlVSentidad(p.Name, ctrl.tag) Then
                                                    p.SetValue(BE, CDec(ctrl.editvalue), Nothing)
                                                    Exit For
                                                End If
                                            Else
                                                If controlVSentidad(p.Name, ctrl.tag) Then
                                                    p.SetValue(BE, ctrl.editvalue, Nothing)
                                                    Exit For
                                                End If
                                            End If

                                        End If
                                    Next
                                ElseIf controlValido(e) Then
                                    If p.PropertyType.Name = "Decimal" Then
                                        If controlVSentidad(p.Name, e.tag) Then
                                            p.SetValue(BE, CDec(e.editvalue), Nothing)
                                            Exit For
                                        End If
                                    Else
                                        If controlVSentidad(p.Name, e.tag) Then
                                            p.SetValue(BE, e.editvalue, Nothing)
                                            Exit For
                                        End If
                                    End If

                                End If
                            Next
                        ElseIf controlValido(d) Then
                            If p.PropertyType.Name = "Decimal" Then
                                If controlVSentidad(p.Name, d.tag) Then
                                    p.SetValue(BE, CDec(d.editvalue), Nothing)
                                    Exit For
                                End If
                            Else
                                If controlVSentidad(p.Name, d.tag) Then
                                    p.SetValue(BE, d.editvalue, Nothing)
                                    Exit For
                                End If
                            End If

                        End If
                    Next
                ElseIf controlValido(c) Then
                    If p.PropertyType.Name = "Decimal" Then
                        If controlVSentidad(p.Name, c.tag) Then
                            p.SetValue(BE, CDec(c.editvalue), Nothing)
                            Exit For
                        End If
                    Else
                        If controlVSentidad(p.Name, c.tag) Then
                            p.SetValue(BE, c.editvalue, Nothing)
                            Exit For
                        End If
                    End If
                End If
            Next
        Next
        ' Assigned after the reflective pass so these two values always come from their own
        ' editors, whatever their Tag.
        BE.tipo_Cambio = txtTipoCambio.EditValue
        BE.factor_importacion = txtFactorImportacion.EditValue
    End Sub
    ''' <summary>
    ''' Plain string equality between a property name and a control's Tag; a Tag of Nothing compares
    ''' as an empty string and so matches no property name.
    ''' </summary>
    Function controlVSentidad(propName As String, tag As String) As Boolean
        Dim resp As Boolean = False
        If propName = tag Then resp = True
        Return resp
    End Function
    Function controlValido(ctrl As Control) As Boolean
        Dim rpta As Boolean = False
        ' Or evaluates every TypeOf test. Only these editor types, and the custom search control,
        ' take part in the Tag-to-property copying.
        If TypeOf ctrl Is CheckEdit Or TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Or TypeOf ctrl Is UC_Buscador_Nuevo Then
            rpta = True
        End If
        Return rpta
    End Function

End Class
