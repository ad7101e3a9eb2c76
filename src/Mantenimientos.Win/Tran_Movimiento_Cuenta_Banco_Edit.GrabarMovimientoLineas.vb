' Fills the form's movement entity BE from the header editors and the detail table TB, and lets
' the user add or edit one TB line through a modal dialog.
' Grabar_Movimiento_Cuenta_Banco_Ingreso_Egreso copies the chosen bank account and header fields,
' sums the TB amounts into the header amount, calls Grabar_Voucher, and then rebuilds BE.Detalles
' from TB with amounts in both currencies. No_Registrado writes its dialog results into that same
' TB, so lines added or changed there are what the save routine reads next. Both depend on form
' state (BE, TB, _Ingreso_Egreso, IdVoucher and the editors) kept elsewhere in the partial class.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Movimiento_Cuenta_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

#End Region

#Region "Graba"

    Public Sub Grabar_Movimiento_Cuenta_Banco_Ingreso_Egreso()

        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = IdVoucher

        ' Finds the account by its indice matching the combo value. If several rows match, the
        ' last one wins. If none match, bank, account and currency keep whatever BE already held.
        Dim Row_Banco_Cuenta() As DataRow = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
        For Each R In Row_Banco_Cuenta
            BE.Codigo_Banco = R.Item("codigo_banco")
            BE.Cuenta_Banco = R.Item("cuenta_banco")
            BE.Codigo_Moneda = R.Item("codigo_moneda")
        Next

        BE.Movimiento = _Id_Registro
        BE.Fecha = deFechaEmision.EditValue
        BE.Ingreso_Egreso = _Ingreso_Egreso
        BE.Descripcion = txtConcepto.EditValue
        BE.Tipo_Cambio = txtTipoCambio.EditValue

        ' Comparing with Nothing also matches an empty or zero code, so a search box left unset is
        ' stored as 0.
        If busProyecto.Codigo = Nothing Then
            BE.IdProyecto = 0
        Else
            BE.IdProyecto = busProyecto.Codigo
        End If

        If cbTipoAuxiliar.EditValue = Nothing Then
            BE.Tipo_Persona = 0
        Else
            BE.Tipo_Persona = cbTipoAuxiliar.EditValue
        End If

        If busAuxiliar.Codigo = Nothing Then
            BE.IdPersona = 0
        Else
            BE.IdPersona = busAuxiliar.Codigo
        End If

        BE.Automatico = "N"
        BE.Responsable = txtResponsable.EditValue

        ' Only "E" gives concept "06"; any other direction value gives "05".
        If _Ingreso_Egreso = "E" Then
            BE.Codigo_Concepto_Movimiento = "06"
        Else
            BE.Codigo_Concepto_Movimiento = "05"
        End If

        If busDocumento.Codigo = Nothing Then
            BE.Codigo_Documento = ""
        Else
            BE.Codigo_Documento = busDocumento.Codigo
        End If
        BE.Documento = txtDocumento.EditValue
        BE.Fecha_Documento_Caja = defechaDoc.EditValue
        BE.Flag_Inicial = "N"


        Dim Tot As Decimal = 0
        For Each R As DataRow In TB.Rows
            Tot = Tot + R.Item("importe")
        Next
        BE.Importe = Format(Tot, "n")

        ' Runs after the header fields are set but before BE.Detalles is rebuilt below, so at this
        ' point Detalles still holds its previous value.
        Grabar_Voucher()

        Dim Cont As Integer = 0
        Dim Lista As New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)
        Dim DetBE As Movimiento_Cuenta_Banco_BE.DetalleBE
        ' Secuencia is renumbered 1, 2, 3… in the table's row order rather than read from the
        ' secuencia column.
        For Each R1 As DataRow In TB.Rows
            Cont = Cont + 1
            DetBE = New Movimiento_Cuenta_Banco_BE.DetalleBE
            With DetBE
                .Secuencia = Cont
                .Cuenta = Trim(R1.Item("cuenta"))
                .Partida = Trim(R1.Item("partida"))
                .Codigo_Concepto = R1.Item("codigo_concepto")
                .IdAnexo = R1.Item("idanexo")
                .Tipo_Persona = R1.Item("tipo_persona")
                .IdPersona = R1.Item("idpersona")
                .Glosa = R1.Item("glosa")
                .Codigo_Documento = Trim(R1.Item("codigo_documento"))
                .Documento = Trim(R1.Item("documento"))
                .Centro_Costo = Trim(R1.Item("centro_costo"))
                .DH = R1.Item("dh")
                .Analitico_Contable = R1.Item("analitico_contable")
                .Importe = Format(R1.Item("importe"), "n")
                .Fecha_Emision = R1.Item("fecha_emision")
                ' A DBNull due date becomes Nothing rather than being copied as DBNull.
                If IsDBNull(R1.Item("fecha_vence")) Then
                    .Fecha_Vence = Nothing
                Else
                    .Fecha_Vence = R1.Item("fecha_vence")
                End If

                .Codigo_Moneda = BE.Codigo_Moneda

                ' Currency "01" keeps importe as the soles amount and divides by the exchange rate
                ' for dollars. Any other currency is treated as dollars and multiplied. The amount
                ' is first rounded through Format "n". For example, importe 370 at rate 3.70 gives
                ' soles "370.00" and dollars "100.00".
                If BE.Codigo_Moneda = "01" Then
                    .Importe_Soles = Format(R1.Item("importe"), "n")
                    .Importe_Dolares = Format(CDec(Format(R1.Item("importe"), "n")) / txtTipoCambio.EditValue, "n")
                Else
                    .Importe_Soles = Format(CDec(Format(R1.Item("importe"), "n")) * txtTipoCambio.EditValue, "n")
                    .Importe_Dolares = Format(R1.Item("importe"), "n")
                End If
            End With
            Lista.Add(DetBE)
        Next
        ' Replaces the whole detail list, so each save sends exactly the lines now in TB.
        BE.Detalles = Lista

    End Sub

#End Region

    ''' <summary>
    ''' With Editar True, the focused grid line is loaded into the dialog and updated; with False, a
    ''' blank dialog is opened and a new line is appended. The dialog accepts only by setting Tag to
    ''' "1"; any other Tag leaves TB untouched.
    ''' </summary>
    Public Sub No_Registrado(ByVal Editar As Boolean)

        Dim frm As New Tran_Movimiento_Cuenta_Banco_No_Registrado
        frm.Ingreso_Egreso = _Ingreso_Egreso

        If Editar = True Then
            frm.BE.Cuenta = Trim(GridView2.GetFocusedRowCellValue("cuenta"))
            frm.BE.Partida = Trim(GridView2.GetFocusedRowCellValue("partida"))
            frm.BE.Codigo_Concepto = GridView2.GetFocusedRowCellValue("codigo_concepto")
            frm.BE.Glosa = GridView2.GetFocusedRowCellValue("glosa")
            frm.BE.Tipo_Persona = GridView2.GetFocusedRowCellValue("tipo_persona")
            frm.BE.IdPersona = GridView2.GetFocusedRowCellValue("idpersona")
            frm.BE.Analitico_Contable = GridView2.GetFocusedRowCellValue("analitico_contable")
            frm.BE.Centro_Costo = Trim(GridView2.GetFocusedRowCellValue("centro_costo"))
            frm.BE.Codigo_Documento = Trim(GridView2.GetFocusedRowCellValue("codigo_documento"))
            frm.BE.Documento = GridView2.GetFocusedRowCellValue("documento")
            frm.BE.Importe = GridView2.GetFocusedRowCellValue("importe")
            frm.BE.DH = GridView2.GetFocusedRowCellValue("dh")
            frm.BE.Fecha_Emision = GridView2.GetFocusedRowCellValue("fecha_emision")
            ' A DBNull due date is passed to the dialog as Nothing.
            frm.BE.Fecha_Vence = IIf(IsDBNull(GridView2.GetFocusedRowCellValue("fecha_vence")), Nothing, GridView2.GetFocusedRowCellValue("fecha_vence"))
            frm.BE.IdAnexo = GridView2.GetFocusedRowCellValue("idanexo")
            frm.ShowDialog()

            If frm.Tag = "1" Then
                ' Matches TB rows on the focused line's secuencia, so every row sharing that
                ' number receives the same edit.
                Dim Rows() As DataRow = TB.Select("secuencia='" & GridView2.GetFocusedRowCellValue("secuencia") & "'")
                For Each R As DataRow In Rows
                    R.Item("cuenta") = frm.BE.Cuenta
                    R.Item("partida") = frm.BE.Partida
                    R.Item("codigo_concepto") = frm.BE.Codigo_Concepto
                    R.Item("glosa") = frm.BE.Glosa
                    R.Item("tipo_persona") = frm.BE.Tipo_Persona
                    R.Item("idpersona") = frm.BE.IdPersona
                    R.Item("persona") = frm.BE.Persona
                    R.Item("analitico_contable") = frm.BE.Analitico_Contable
                    R.Item("codigo_documento") = frm.BE.Codigo_Documento
                    R.Item("documento") = frm.BE.Documento
                    R.Item("centro_costo") = frm.BE.Centro_Costo
                    R.Item("dh") = frm.BE.DH
                    R.Item("importe") = frm.BE.Importe
                    R.Item("fecha_emision") = frm.BE.Fecha_Emision
                    R.Item("fecha_vence") = frm.BE.Fecha_Vence
                    ' codigo, descripcion and tipo prefer the account, then the partida, then the
                    ' concept. For example, cuenta "" with partida "P1" gives codigo "P1" and tipo
                    ' "PARTIDA". IIf evaluates every branch, so all the name properties are read
                    ' either way.
                    R.Item("codigo") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta, IIf(frm.BE.Partida <> "", frm.BE.Partida, frm.BE.Codigo_Concepto))
                    R.Item("descripcion") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre))
                    R.Item("tipo") = IIf(frm.BE.Cuenta <> "", "CUENTA", IIf(frm.BE.Partida <> "", "PARTIDA", "CONCEPTO"))
                    R.Item("doc") = frm.BE.Doc
                    R.Item("idanexo") = frm.BE.IdAnexo
                    R.Item("anexo") = frm.BE.Anexo
                Next
            End If
        Else

            ' A new line starts with no account, no partida and concept 0. The auxiliary type and
            ' person are defaulted from the header.
            frm.BE.Cuenta = ""
            frm.BE.Partida = ""
            frm.BE.Codigo_Concepto = 0
            frm.Tipo_Persona = cbTipoAuxiliar.EditValue

            If busAuxiliar.Codigo = Nothing Then
                frm.IdPersona = 0
            Else
                frm.IdPersona = busAuxiliar.Codigo
            End If

            ' The first line takes its glosa from the header concept; later lines copy the glosa
            ' of the first row.
            If TB.Rows.Count = 0 Then
                frm.Glosa = txtConcepto.EditValue
            Else
                frm.Glosa = TB.Rows(0).Item("glosa")
            End If

            frm.Fecha = deFechaEmision.EditValue

            frm.ShowDialog()

            If frm.Tag = "1" Then
                Dim Row As DataRow = TB.NewRow
                ' The next number is the current row count plus one, so three existing rows give
                ' secuencia 4.
                Row.Item("secuencia") = TB.Rows.Count + 1
                Row.Item("cuenta") = frm.BE.Cuenta
                Row.Item("partida") = frm.BE.Partida
                Row.Item("codigo_concepto") = frm.BE.Codigo_Concepto
                Row.Item("glosa") = frm.BE.Glosa
                Row.Item("tipo_persona") = frm.BE.Tipo_Persona
                Row.Item("idpersona") = frm.BE.IdPersona
                Row.Item("persona") = frm.BE.Persona
                Row.Item("analitico_contable") = frm.BE.Analitico_Contable
                Row.Item("codigo_documento") = frm.BE.Codigo_Documento
                Row.Item("documento") = frm.BE.Documento
                Row.Item("centro_costo") = frm.BE.Centro_Costo
                Row.Item("dh") = frm.BE.DH
                Row.Item("importe") = frm.BE.Importe
                Row.Item("fecha_emision") = frm.BE.Fecha_Emision
                Row.Item("fecha_vence") = frm.BE.Fecha_Vence
                Row.Item("codigo") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta, IIf(frm.BE.Partida <> "", frm.BE.Partida, frm.BE.Codigo_Concepto))
                Row.Item("descripcion") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre))
                Row.Item("tipo") = IIf(frm.BE.Cuenta <> "", "CUENTA", IIf(frm.BE.Partida <> "", "PARTIDA", "CONCEPTO"))
                Row.Item("doc") = frm.BE.Doc
                Row.Item("idanexo") = frm.BE.IdAnexo
                Row.Item("anexo") = frm.BE.Anexo
                TB.Rows.Add(Row)
            End If
        End If

        ' Disposed only after every BE value has been copied into TB.
        frm.Dispose()

        ' Marks all rows unchanged, so TB holds no pending added or modified state; the grid is
        ' then refreshed and its columns are refitted to the new content.
        TB.AcceptChanges()

        GridView2.RefreshData()
        GridView2.BestFitColumns()

    End Sub

End Class
