' Modal picker that lets the user link an entry to exactly one of an account, a budget item
' (partida) or an accounting concept, plus a cost center and an annex when the chosen item's
' account requires them. The caller fills the public properties before showing the form; Inicio
' uses them to preselect the matching toggle and search values. Toggling a type runs Validar,
' which reconfigures busGeneral; picking a value runs Buscar, which enables or clears the two
' dependent searches. Grabar checks the choice through Validar_Cabecera, writes it back into the
' properties and closes with Tag "1"; either exit path closes with Tag "0".
Imports DevExpress.XtraGauges.Win.Base
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Public Class Tran_Cuenta_Partida_Concepto

#Region "Propiedades"
    ''' <summary>
    ''' Year used in the account search filter and passed to every lookup that maps a partida or
    ''' concept to its account. The properties are inputs read by Inicio and outputs written by
    ''' Grabar.
    ''' </summary>
    Public Property Anio As Integer
    Public Property Cuenta As String
    Public Property Partida As String
    Public Property Codigo_Concepto As Integer
    Public Property Centro_Costo As String
    ''' <summary>
    ''' Kept as a String although Grabar assigns the number 0 when no annex is chosen, which becomes
    ''' "0" through implicit conversion.
    ''' </summary>
    Public Property IdAnexo As String
#End Region

#Region "Form"
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" lets the caller tell an exit apart from a save, which sets "1".
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Call Grabar()
    End Sub

    Private Sub btnPartida_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged
        Validar()
    End Sub

    Private Sub btnConcepto_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConcepto.CheckedChanged
        Validar()
    End Sub

    Private Sub btnCuenta_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuenta.CheckedChanged
        Validar()
    End Sub

    ''' <summary>
    ''' An empty code skips Buscar, whose lookups read the selected row or map the selected code to
    ''' an account.
    ''' </summary>
    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then Buscar()
    End Sub

#End Region

#Region "Metodos"
    ''' <summary>
    ''' Only the first checked toggle is applied, in the order partida, concept, account; if none is
    ''' checked, busGeneral keeps its previous type and filter but is still cleared.
    ''' </summary>
    Sub Validar()
        If btnPartida.Checked = True Then
            lbGeneral.Text = "Partida: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partida
            ' Restricts partidas to those marked 'E' that no other partida names as its parent, so
            ' only leaf partidas can be chosen.
            busGeneral.Filtro = "a.ingreso_egreso='E' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"
        ElseIf btnConcepto.Checked = True Then
            lbGeneral.Text = "Concepto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto_Plan
            busGeneral.Filtro = ""
        ElseIf btnCuenta.Checked = True Then
            lbGeneral.Text = "Cuenta: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta
            ' Reads the backing field of Anio, so accounts come only from that year, excluding
            ' automatic accounts and keeping last-level ones.
            busGeneral.Filtro = "a.anio='" & _Anio & "' AND ISNULL(flag_automatico,'N')<>'S' AND b.flag_ultimonivel='S'"
        End If
        ' Clearing the code and the shown text stops a value picked under one type from staying
        ' selected after the type changes.
        busGeneral.Codigo = ""
        busGeneral.popTexto.EditValue = ""
        busGeneral.Focus()
    End Sub

    Sub Inicio()
        Try
            If System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_concepto") = "S" Then
                btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_cuenta") = "S" Then
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' With all three flags off no type can be chosen, so the main search is disabled
            ' rather than left with a type the user cannot see.
            If System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_partida") <> "S" And System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_concepto") <> "S" And System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_cuenta") <> "S" Then
                busGeneral.Enabled = False
            End If
            ' Configures busGeneral from whichever toggle is checked at load time, before any
            ' preselection.
            Validar()
            ' Preselection priority is account, then partida, then concept. Checking the toggle
            ' first lets its CheckedChanged handler run Validar, which clears the code, before the
            ' incoming value is assigned.
            If _Cuenta <> "" Then
                btnCuenta.Checked = True
                busGeneral.Codigo = _Cuenta
            ElseIf _Partida <> "" Then
                btnPartida.Checked = True
                busGeneral.Codigo = _Partida
            ElseIf _Codigo_Concepto <> 0 Then
                btnConcepto.Checked = True
                busGeneral.Codigo = _Codigo_Concepto
            End If
            If _Centro_Costo <> "" Then
                busCentroCostos.Codigo = _Centro_Costo
            End If
            ' Grabar stores 0 when no annex was picked, so a value of "0" from an earlier save
            ' fails this test and leaves busAnexo empty.
            If _IdAnexo <> "" AndAlso _IdAnexo > 0 Then
                busAnexo.Codigo = _IdAnexo
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False at the first missing value, showing an alert and focusing that control; True
    ''' means the main value is set and every required dependent value is filled.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        If busGeneral.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Cuenta o la Partida o el Concepto", "error", My.Resources.problema)
            busGeneral.Focus()
            Return False
        End If

        ' For an account the flags are read straight from the first row of the search's table;
        ' partidas and concepts are first mapped to their account for the same year, and the flags
        ' are read from the chart of accounts.
        If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta Then
            If busGeneral.Tabla.Rows(0).Item("cc_obligatorio") = "S" Then
                If busCentroCostos.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Centro de Costos", "error", My.Resources.problema)
                    busCentroCostos.Focus()
                    Return False
                End If
            End If
            If busGeneral.Tabla.Rows(0).Item("anexo_obligatorio") = "S" Then
                If busAnexo.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Anexo", "error", My.Resources.problema)
                    busAnexo.Focus()
                    Return False
                End If
            End If
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partida Then
            If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "cc_obligatorio") = "S" Then
                If busCentroCostos.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Centro de Costos", "error", My.Resources.problema)
                    busCentroCostos.Focus()
                    Return False
                End If
            End If
            If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "anexo_obligatorio") = "S" Then
                If busAnexo.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Anexo", "error", My.Resources.problema)
                    busAnexo.Focus()
                    Return False
                End If
            End If
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto_Plan Then
            If Plan_Contable_BL.Obtener_Variable(Concepto_Contable_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "cc_obligatorio") = "S" Then
                If busCentroCostos.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Centro de Costos", "error", My.Resources.problema)
                    busCentroCostos.Focus()
                    Return False
                End If
            End If
            If Plan_Contable_BL.Obtener_Variable(Concepto_Contable_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "anexo_obligatorio") = "S" Then
                If busAnexo.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Anexo", "error", My.Resources.problema)
                    busAnexo.Focus()
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Nothing is written back unless validation passes, so a failed save leaves the properties as
    ''' the caller set them and the form open.
    ''' </summary>
    Sub Grabar()
        If Not Validar_Cabecera() Then
            Exit Sub
        End If

        ' Exactly one of the three targets receives the code and the other two are reset to "" or
        ' 0, so the caller can tell which type was chosen from the non-empty one.
        If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta Then
            _Cuenta = busGeneral.Codigo
            _Partida = ""
            _Codigo_Concepto = 0
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partida Then
            _Cuenta = ""
            _Partida = busGeneral.Codigo
            _Codigo_Concepto = 0
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto_Plan Then
            _Cuenta = ""
            _Partida = ""
            _Codigo_Concepto = busGeneral.Codigo
        End If

        If busCentroCostos.Codigo <> "" Then
            _Centro_Costo = busCentroCostos.Codigo
        Else
            _Centro_Costo = ""
        End If

        If busAnexo.Codigo <> "" Then
            _IdAnexo = busAnexo.Codigo
        Else
            ' Assigning 0 to a String property stores "0", which is the value Inicio treats as no
            ' annex on the next load.
            _IdAnexo = 0
        End If

        ' Tag "1" tells the caller the properties now hold a validated selection.
        Me.Tag = "1"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs after each new main selection. A cost center stays enabled and keeps its value when
    ''' required; otherwise it is disabled and cleared. The annex is cleared in both cases because
    ''' its allowed type depends on the new account.
    ''' </summary>
    Sub Buscar()
        Try
            If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta Then
                If busGeneral.Tabla.Rows(0).Item("cc_obligatorio") = "S" Then
                    busCentroCostos.Enabled = True
                Else
                    busCentroCostos.Enabled = False
                    busCentroCostos.Codigo = ""
                    busCentroCostos.popTexto.EditValue = ""
                End If
                If busGeneral.Tabla.Rows(0).Item("anexo_obligatorio") = "S" Then
                    busAnexo.Enabled = True
                    ' Single quotes are doubled so the annex type embeds as a literal; a type
                    ' value A'B yields the filter idtipoanexo='A''B'.
                    busAnexo.Filtro = "idtipoanexo='" & Replace(busGeneral.Tabla.Rows(0).Item("idtipoanexo").ToString(), "'", "''") & "'"
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                Else
                    busAnexo.Enabled = False
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                End If
            ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partida Then
                If Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "cc_obligatorio") = "S" Then
                    busCentroCostos.Enabled = True
                Else
                    busCentroCostos.Enabled = False
                    busCentroCostos.Codigo = ""
                    busCentroCostos.popTexto.EditValue = ""
                End If
                ' The partida is resolved to its account once here and reused for both the annex
                ' flag and the annex type.
                Dim cuentaPartida As String = Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio)
                If Plan_Contable_BL.Obtener_Variable(cuentaPartida, _Anio, "anexo_obligatorio") = "S" Then
                    busAnexo.Enabled = True
                    busAnexo.Filtro = "idtipoanexo='" & Replace(Plan_Contable_BL.Obtener_Variable(cuentaPartida, _Anio, "idtipoanexo"), "'", "''") & "'"
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                Else
                    busAnexo.Enabled = False
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                End If
            ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto_Plan Then
                If Plan_Contable_BL.Obtener_Variable(Concepto_Contable_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "cc_obligatorio") = "S" Then
                    busCentroCostos.Enabled = True
                Else
                    busCentroCostos.Enabled = False
                    busCentroCostos.Codigo = ""
                    busCentroCostos.popTexto.EditValue = ""
                End If
                ' Same as the partida branch, but the account comes from the concept for the same
                ' year.
                Dim cuentaConcepto As String = Concepto_Contable_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio)
                If Plan_Contable_BL.Obtener_Variable(cuentaConcepto, _Anio, "anexo_obligatorio") = "S" Then
                    busAnexo.Enabled = True
                    busAnexo.Filtro = "idtipoanexo='" & Replace(Plan_Contable_BL.Obtener_Variable(cuentaConcepto, _Anio, "idtipoanexo"), "'", "''") & "'"
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                Else
                    busAnexo.Enabled = False
                    busAnexo.Codigo = ""
                    busAnexo.popTexto.EditValue = ""
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
