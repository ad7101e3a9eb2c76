' Printing and viewing the entry run only once the movement is saved and has a voucher, meaning
' both ids are positive. Printing fills the voucher report from that voucher and previews it.
' Viewing opens the voucher editor for the year and month of the emission date. Line changes go
' through No_Registrado in edit mode, and only for lines flagged "S" as unregistered.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The print, view-entry and change-line buttons of this screen; the ledger is the income or
' expense book of this movement.
Partial Public Class Tran_Movimiento_Cuenta_Banco_Edit

    Public Sub Imprimir()
        Try
            If _Id_Registro > 0 And IdVoucher > 0 Then
                Dim _DataSet As DataSet = Rpt_Contabilidad_BL.Listar_Voucher(IdVoucher)
                Dim Reporte As New Reportes.Win.Rpt_Voucher
                ' The report's own connection is pointed at the current database before the
                ' dataset is bound.
                Reporte.SqlConnection1.ConnectionString = General.Conexion()
                Reporte.DataSource = _DataSet
                Reporte.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Ver_Asiento()
        If _Id_Registro > 0 And IdVoucher > 0 Then
            If Me.MdiParent IsNot Nothing Then
                For Each frm As Form In Me.MdiParent.MdiChildren
                    ' This matches the Tag set further down, so a repeated request focuses the
                    ' open editor instead of opening another; voucher 57 gives "ASIENTO-57".
                    If frm.Tag = "ASIENTO-" & IdVoucher Then
                        frm.Focus()
                        Exit Sub
                    End If
                Next
            End If
            Dim _Tran_Voucher_Edit As New Tran_Voucher_Edit
            _Tran_Voucher_Edit.Id_Registro = IdVoucher
            _Tran_Voucher_Edit.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            _Tran_Voucher_Edit.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            _Tran_Voucher_Edit.Codigo_Libro = ConfigurationManager.AppSettings(IIf(_Ingreso_Egreso = "E", "codigo_libro_egreso", "codigo_libro_ingreso"))
            _Tran_Voucher_Edit.Tag = "ASIENTO-" & IdVoucher
            _Tran_Voucher_Edit.MdiParent = Me.MdiParent
            _Tran_Voucher_Edit.Show()
        End If
    End Sub

    ''' <summary>Opens the focused unregistered line to change its account, budget item or concept.</summary>
    Public Sub Cambiar_Cuenta_Partida_Concepto()
        If GridView2.GetFocusedRowCellValue("no_registrado") = "S" Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "Solo se puede cambiar la cuenta, partida o concepto de una linea no registrada", "error", My.Resources.problema)
        End If
    End Sub

End Class
