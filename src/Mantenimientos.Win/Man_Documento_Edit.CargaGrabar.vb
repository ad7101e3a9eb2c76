' Loads a document type into the edit screen and saves it back through Documento_BL. Load and
' Grabar both walk the same Marcas map, reading or writing each S/N flag property by name with
' CallByName, so each check box and its flag are paired in one place only. Grabar updates when
' Id_Registro holds a code and otherwise creates the type, then takes the new code from BE.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The document type edit screen's work: Id_Registro is the document code ("" for a new type).
Partial Public Class Man_Documento_Edit

    ' Each check box of the screen and the flag of Documento_BE it stands for.
    Private Function Marcas() As Dictionary(Of DevExpress.XtraEditors.CheckEdit, String)
        ' The strings are Documento_BE property names used through CallByName, so a name that
        ' matches no property fails at run time, not at compile time. A new flag needs one entry
        ' here, and both Load and Grabar pick it up.
        Return New Dictionary(Of DevExpress.XtraEditors.CheckEdit, String) From {
            {chSerie, "Flag_Serie"}, {chCredito, "Flag_Credito"}, {chVenta, "Flag_Venta"}, {chAlmacen, "Flag_Almacen"},
            {chNotaCredito, "Flag_NotaCredito"}, {chRPH, "Flag_RPH"}, {chOS, "Flag_OS"}, {chPercepcion, "Flag_Percepcion"},
            {chCotizacion, "Flag_Cotizacion"}, {chPOS, "FLag_Pos"}, {chOPago, "Flag_OPago"}, {chPagoAdelantado, "Flag_PagoAdelantado"},
            {chRetencion, "Flag_Retencion"}, {chCompra, "Flag_Compra"}, {chLetraCobrar, "Flag_LetraXCobrar"}, {chLetra, "Flag_Letra"},
            {chGasto, "Flag_Gasto"}, {chIGV, "Flag_IGV"}}
    End Function

    Private Sub Man_Documento_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' An empty code means a new type, so nothing is fetched and the controls keep their
            ' designer defaults.
            If _Id_Registro <> "" Then
                BE = Documento_BL.Obtener(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                txtDesc.EditValue = BE.Documento
                txtAbrev.EditValue = BE.Abreviado
                txtCodTributario.EditValue = BE.Codigo_Tributario
                rgDH.EditValue = BE.DH
                chEstado.EditValue = BE.Codigo_Estado
                For Each m In Marcas()
                    ' A flag that is Nothing stays Nothing through CStr, so it loads as "N", the
                    ' same value Grabar writes for a cleared box.
                    m.Key.EditValue = If(CStr(CallByName(BE, m.Value, CallType.Get)), "N")
                Next
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' CStr of Nothing compares equal to "" in VB, so an empty description and one never filled
        ' in both stop the save here.
        If CStr(txtDesc.EditValue) = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el documento", "", My.Resources.problema)
            txtDesc.Focus()
            Exit Sub
        End If
        Try
            ' For a new type this is "", and the code left in BE by Documento_BL.Nuevo is read
            ' back after that call.
            BE.Codigo_Documento = _Id_Registro
            BE.Documento = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Codigo_Tributario = txtCodTributario.EditValue
            BE.DH = rgDH.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            For Each m In Marcas()
                ' Checked alone decides the value, so every flag is rewritten as "S" or "N"
                ' whatever was loaded.
                CallByName(BE, m.Value, CallType.Let, If(m.Key.Checked, "S", "N"))
            Next
            If _Id_Registro <> "" Then
                ' If Actualiza or Nuevo returns False, no alert is shown and the form stays open
                ' with its edits. Only an exception reaches the Catch.
                If Documento_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el documento: " & BE.Documento, "Ok", My.Resources.ok)
                    Me.Close()
                End If
            ElseIf Documento_BL.Nuevo(BE) Then
                _Id_Registro = BE.Codigo_Documento
                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el documento: " & BE.Documento, "Ok", My.Resources.ok)
                Me.Close()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
