' A dialog for choosing an accounting period (year and month), with an optional ledger book, a
' note, an issue date and an optional exchange rate, that returns the choices through its
' properties. Values set on the properties before the form loads are copied into the controls by
' Inicio. Grabar checks the issue date against the period and, when a book is set, checks that the
' period is not closed. Only if every check passes does it write the control values back into the
' fields and close with Tag "1". Both exit buttons close with Tag "0" and leave the fields as they
' were.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Periodo

    Private _Anio_Contable As Integer
    Private _Mes_Contable As Integer
    Private _Codigo_Libro As String
    Private _Obs As String
    Private _Fecha As Date
    ''' <summary>
    ''' When True, the issue date drives the period: the date editor is enabled, the year and month
    ''' editors are locked, and er recomputes year and month from the date.
    ''' </summary>
    Private _Cambiar_Fecha As Boolean
    Private _Desabilitar_Glosa As Boolean
    ''' <summary>
    ''' Only when True is the book combo enabled, and only then is its selection copied back into
    ''' Codigo_Libro by Grabar.
    ''' </summary>
    Private _Cambiar_Libro As Boolean
    ''' <summary>
    ''' When True, the exchange rate box is shown, refreshed whenever the date changes, and copied
    ''' into TC on save.
    ''' </summary>
    Private _Mostrar_TC As Boolean
    Private _TC As Decimal

    Public Property Anio_Contable() As Integer
        Get
            Return _Anio_Contable
        End Get
        Set(ByVal value As Integer)
            _Anio_Contable = value
        End Set
    End Property

    Public Property Mes_Contable() As Integer
        Get
            Return _Mes_Contable
        End Get
        Set(ByVal value As Integer)
            _Mes_Contable = value
        End Set
    End Property

    Public Property Codigo_Libro() As String
        Get
            Return _Codigo_Libro
        End Get
        Set(ByVal value As String)
            _Codigo_Libro = value
        End Set
    End Property

    Public Property Obs() As String
        Get
            Return _Obs
        End Get
        Set(ByVal value As String)
            _Obs = value
        End Set
    End Property

    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property

    Public Property Cambiar_Fecha() As Boolean
        Get
            Return _Cambiar_Fecha
        End Get
        Set(ByVal value As Boolean)
            _Cambiar_Fecha = value
        End Set
    End Property

    Public Property Desabilitar_Glosa() As Boolean
        Get
            Return _Desabilitar_Glosa
        End Get
        Set(ByVal value As Boolean)
            _Desabilitar_Glosa = value
        End Set
    End Property

    Public Property Cambiar_Libro() As Boolean
        Get
            Return _Cambiar_Libro
        End Get
        Set(ByVal value As Boolean)
            _Cambiar_Libro = value
        End Set
    End Property

    Public Property Mostrar_TC() As Boolean
        Get
            Return _Mostrar_TC
        End Get
        Set(ByVal value As Boolean)
            _Mostrar_TC = value
        End Set
    End Property

    Public Property TC() As Decimal
        Get
            Return _TC
        End Get
        Set(ByVal value As Decimal)
            _TC = value
        End Set
    End Property

    '********************************************************************
    'Purpose : Shows a form.
    'Inputs  : sender, e - Event arguments.
    '********************************************************************
    Private Sub Tran_VentaRapida_Load( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    '********************************************************************
    'Purpose : Handles clicking on the exit button.
    '********************************************************************
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" marks a close without saving, so the properties still hold the values they had
        ' on entry.
        Me.Tag = "0"
        Me.Close()
    End Sub

    '********************************************************************
    'Purpose : Handles clicking on the exit button.
    '********************************************************************
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    '********************************************************************
    'Purpose : Handles clicking on the Save button.
    '********************************************************************
    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    '********************************************************************
    'Purpose : Invocado al cambiar la fecha de emision
    '********************************************************************
    Private Sub deFechaEmision_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        ' Comparing against the old value skips the work when the value is set but unchanged.
        If deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            If _Cambiar_Fecha Then er()
            ' The rate is fetched again for currency code "02" at the new date.
            If _Mostrar_TC Then Tipo_Cambio("02", deFechaEmision.EditValue)
        End If
    End Sub

    '********************************************************************
    'Purpose : Initializes the form controls.
    'Inputs  : -
    '********************************************************************
    Public Sub Inicio()

        Try
            If Desabilitar_Glosa Then txtObs.Enabled = False
            ' In Visual Basic, a Nothing string also equals "", so an unset book code hides the
            ' book controls and also makes Grabar skip the closed-period check.
            If _Codigo_Libro = "" Then
                lbLibro.Visible = False
                cbLibro.Visible = False
            Else
                cbLibro.Properties.DataSource = Libro_Contable_BL.Lista_CB(False)
                cbLibro.EditValue = _Codigo_Libro : If _Cambiar_Libro Then cbLibro.Enabled = True
            End If
            ' The year is limited to the range from 1900 to the current year.
            spAnio.Properties.MinValue = 1900 : spAnio.Properties.MaxValue = Now.Year
            spAnio.EditValue = _Anio_Contable
            ' The stored month number is cast to the eMeses enum so that it matches the combo's
            ' items, and Grabar converts it back with CInt.
            cbMes.Properties.DataSource = System.Enum.GetValues(GetType(Definiciones.eMeses)) : cbMes.EditValue = CType(_Mes_Contable, Definiciones.eMeses)
            txtObs.EditValue = _Obs
            deFechaEmision.EditValue = _Fecha
            ' In a single-line If, every statement joined by colons runs only when the condition
            ' holds, so all three assignments depend on _Mostrar_TC.
            If _Mostrar_TC Then lbTipoCambio.Visible = True : txtTipoCambio.Visible = True : txtTipoCambio.EditValue = _TC
            If _Cambiar_Fecha Then deFechaEmision.Enabled = True : spAnio.Enabled = False : cbMes.Enabled = False

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    '********************************************************************
    'Purpose : Actualizar Año y Mes
    '********************************************************************
    Public Sub er()
        ' The flag is checked here so that Grabar can call er without checking it first.
        If _Cambiar_Fecha Then
            spAnio.EditValue = CDate(deFechaEmision.EditValue).Year
            cbMes.EditValue = CType(CDate(deFechaEmision.EditValue).Month, Definiciones.eMeses)
        End If
    End Sub

    '********************************************************************
    'Purpose : Mostrar tipo de cambio
    '********************************************************************
    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As DateTime)
        Try
            ' The sale rate ("tc_venta") for the given currency and date is placed in the box. A
            ' lookup failure is shown as an alert, and the box keeps its previous value.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_Variable(Codigo_Moneda, Fecha, "tc_venta")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    '********************************************************************
    'Purpose : Grabar.
    'Inputs  : -
    '********************************************************************
    Public Sub Grabar()
        ' If _Cambiar_Fecha is set, er first resyncs year and month from the date, so the checks
        ' below compare the date with its own period.
        txtObs.Focus() : er()
        ' The period end is the last day of the chosen month, because DateSerial with day 0 of the
        ' next month returns the last day of this month. For example, month 2 in a leap year gives
        ' day 29, and month 12 rolls over to the 31st of December. Any issue date after that day
        ' is rejected.
        If New Date(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, CDate(deFechaEmision.EditValue).Day) > New Date(CInt(spAnio.EditValue), CInt(cbMes.EditValue), DateSerial(CInt(spAnio.EditValue), CInt(cbMes.EditValue + 1), 0).Day) Then
            AlertControl1.Show(Me, "Error", "La Fecha no puede ser superior al Periodo", "error", My.Resources.problema)
            deFechaEmision.Focus()
        ElseIf DateDiff(DateInterval.Month, New Date(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, CDate(deFechaEmision.EditValue).Day), New Date(CInt(spAnio.EditValue), CInt(cbMes.EditValue), DateSerial(CInt(spAnio.EditValue), CInt(cbMes.EditValue + 1), 0).Day)) > 12 Then
            AlertControl1.Show(Me, "Error", "La Fecha no puede ser menor de 12 meses al Periodo", "error", My.Resources.problema)
            deFechaEmision.Focus()
        Else
            If _Codigo_Libro <> "" Then
                ' The check uses the book chosen in the combo, not the field. "S" marks a closed
                ' period: the dialog stays open and focus moves to the month.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(spAnio.EditValue, cbMes.EditValue, cbLibro.EditValue) = "S" Then
                    AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                    cbMes.Focus() : Exit Sub
                End If
            End If
            ' The fields are written only after every check has passed, so an exit or a failed
            ' save never changes what the properties return.
            _Anio_Contable = spAnio.EditValue
            _Mes_Contable = cbMes.EditValue
            _Obs = txtObs.EditValue
            _Fecha = deFechaEmision.EditValue
            If _Cambiar_Libro Then _Codigo_Libro = cbLibro.EditValue
            If _Mostrar_TC Then _TC = txtTipoCambio.EditValue
            ' Tag "1" marks that the dialog closed through a successful save.
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub
End Class
