''' <summary>
''' Lets the user look at one accounting voucher: it shows its number and its year, month and book,
''' and offers a printable report, an edit view or a print exit. The caller must set the public
''' properties before the form opens, because the Load handler reads the backing fields once to fill
''' the editors and the caption. Each action checks that IdRegistro is above zero, so a form opened
''' without a voucher does nothing on those buttons. Errors in loading and in report preview appear
''' in the alert control, not as exceptions.
''' </summary>
Public Class Tran_Voucher_Imprimir
    Private _IdRegistro As Integer
    Private _Anio_Contable As Integer
    Private _Mes_Contable As Integer
    Private _Codigo_Libro As String
    Private _Programa As TelviZo.BusinessEntities.General.ePrograma
    Private _Flag_Imprimir As Boolean

    ''' <summary>
    ''' These setters only store values, and later changes after Load do not refresh the editors,
    ''' since only Inicio copies the fields into them.
    ''' </summary>
    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property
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
    Public Property Programa() As TelviZo.BusinessEntities.General.ePrograma
        Get
            Return _Programa
        End Get
        Set(ByVal value As TelviZo.BusinessEntities.General.ePrograma)
            _Programa = value
        End Set
    End Property
    Public Property Flag_Imprimir() As Boolean
        Get
            Return _Flag_Imprimir
        End Get
        Set(ByVal value As Boolean)
            _Flag_Imprimir = value
        End Set
    End Property

    '---------------------------------------------------------------------------------------------------------------------
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Inicio runs once here, after the caller has set the properties.
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirAsiento.ItemClick
        Imprimir_Asiento()
    End Sub
    Private Sub btnVerAsiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub
    Private Sub btnImprimir_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub
    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Inicio()
        Try
            Valida_Usuario()

            ' The month combo is bound to every value of the month enum, and the book combo to the
            ' list returned by the business layer.
            cbMes.Properties.DataSource = [Enum].GetValues(GetType(TelviZo.BusinessEntities.Definiciones.eMeses))
            cbLibro.Properties.DataSource = TelviZo.BusinessLogic.Libro_Contable_BL.Lista_CB(False)

            ' Years run from 2000 to the current year on the machine's clock.
            spAnio.Properties.MinValue = 2000
            spAnio.Properties.MaxValue = Now.Year
            spAnio.EditValue = _Anio_Contable
            ' The stored integer month is cast to the enum so the selection matches an item of the
            ' enum-bound data source.
            cbMes.EditValue = CType(_Mes_Contable, TelviZo.BusinessEntities.Definiciones.eMeses)
            cbLibro.EditValue = _Codigo_Libro

            ' The voucher number is padded to five digits, so a number such as 42 shows as
            ' "Comprobante N° 00042".
            lbVoucher.Text = "Comprobante N° " & TelviZo.BusinessLogic.Voucher_BL.Obtener_Voucher(_IdRegistro).ToString("00000")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Sub Imprimir_Asiento()
        Try
            If _IdRegistro > 0 Then
                Dim lista As New DataSet
                lista = TelviZo.BusinessLogic.Rpt_Contabilidad_BL.Listar_Voucher(_IdRegistro)
                Dim frm As New Reportes.Win.Rpt_Voucher
                ' The report's connection string is set before its data source and preview.
                frm.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
                frm.DataSource = lista
                frm.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Ver_Asiento()
        If _IdRegistro > 0 Then
            Dim Frm As New Mantenimientos.Win.Tran_Voucher_Edit
            Frm.Id_Registro = _IdRegistro
            ' Year, month and book come from the editors, not the fields. So the user's changes on
            ' this form reach the edit form, which opens modally. This method has no Try, so its
            ' errors reach the caller.
            Frm.Anio_Contable = spAnio.EditValue
            Frm.Mes_Contable = cbMes.EditValue
            Frm.Codigo_Libro = cbLibro.EditValue
            ' The tag joins a prefix and the id, so voucher 15 gets "ASIENTO-15".
            Frm.Tag = "ASIENTO-" & _IdRegistro
            Frm.MdiParent = MdiParent
            Frm.ShowDialog()
        End If
    End Sub
    Sub Imprimir()
        ' The close buttons leave Tag unchanged. This exit sets Tag to "1" before closing, so code
        ' holding the form can tell the two apart afterwards.
        Me.Tag = "1"
        Me.Close()
    End Sub


End Class
