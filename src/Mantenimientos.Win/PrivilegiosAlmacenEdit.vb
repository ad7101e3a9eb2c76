' Load binds the user and movement lookups. Picking both shows the flags that
' almacenesPrivilegiosTable already holds for that pair. Grabar sends the three S/N flags for
' IdAlmacen and closes. Tag stays 0 unless the save succeeds, so whoever opens the screen can tell
' a save from a cancel.
Imports TelviZo.BusinessLogic

''' <summary>Sets what a user may do (read, write, delete) with a movement type in the warehouse IdAlmacen. The flags
''' already granted are read from almacenesPrivilegiosTable (the list's table). Tag 1 when saved.</summary>
Public Class PrivilegiosAlmacenEdit

    Public Property IdAlmacen As Integer
    Public Property almacenesPrivilegiosTable As DataTable

    ''' <summary>
    ''' Binds a lookup to its table and shows only the Texto column, with no header. The empty
    ''' NullText makes "no choice" show as blank.
    ''' </summary>
    Private Shared Sub Preparar(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal Tabla As DataTable, ByVal Texto As String, ByVal Valor As String)
        cbo.Properties.DataSource = Tabla
        cbo.Properties.DisplayMember = Texto
        cbo.Properties.ValueMember = Valor
        cbo.Properties.ShowHeader = False
        cbo.Properties.NullText = ""
        cbo.Properties.Columns.Clear()
        cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(Texto, ""))
    End Sub

    Private Sub PrivilegiosAlmacenEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Tag is reset on every load, so a window closed by Salir or after a failed save reports
        ' 0.
        Me.Tag = 0
        Try
            Preparar(cboUsuario, Usuario_BL.Lista_CB(""), "nombre", "codigo_usuario")
            Preparar(cboMovimiento, Almacen_Movimiento_BL.Lista_CB(""), "movimiento_almacen", "idmovimiento")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Shows the flags the chosen user already has for the chosen movement.</summary>
    Private Sub Seleccion_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboUsuario.EditValueChanged, cboMovimiento.EditValueChanged
        ' Every box is cleared first, so a pair with no saved row shows as all denied.
        chkLeer.Checked = False : chkEscribir.Checked = False : chkEliminar.Checked = False
        ' Nothing is looked up until both are chosen. A movement that Val reads as 0 counts as not
        ' chosen.
        If almacenesPrivilegiosTable Is Nothing OrElse cboUsuario.EditValue Is Nothing OrElse Val(cboMovimiento.EditValue) = 0 Then Exit Sub
        For Each r As DataRow In almacenesPrivilegiosTable.Rows
            ' Every row is scanned, so if the pair appears twice, the last row's flags are the
            ' ones shown.
            If CStr(r("CODIGO_USUARIO")) = CStr(cboUsuario.EditValue) AndAlso CInt(r("idmovimiento")) = CInt(Val(cboMovimiento.EditValue)) Then
                ' Appending "" turns a DBNull flag into "", so a null flag reads as unchecked.
                chkLeer.Checked = CStr(r("FLAG_R") & "") = "S"
                chkEscribir.Checked = CStr(r("FLAG_W") & "") = "S"
                chkEliminar.Checked = CStr(r("FLAG_D") & "") = "S"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps a box to the "S"/"N" values that the FLAG_ columns hold.
    ''' </summary>
    Private Shared Function SN(ByVal c As DevExpress.XtraEditors.CheckEdit) As String
        Return If(c.Checked, "S", "N")
    End Function

    Public Sub Grabar()
        ' The same test as the display handler, so a pair that can't be shown can't be saved
        ' either.
        If cboUsuario.EditValue Is Nothing OrElse Val(cboMovimiento.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar el Usuario y el Movimiento.", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            Almacen_Privilegio_BL.Grabar(IdAlmacen, CStr(cboUsuario.EditValue), CInt(Val(cboMovimiento.EditValue)), SN(chkLeer), SN(chkEscribir), SN(chkEliminar))
            Me.Tag = 1
            Me.Close()
        Catch ex As Exception
            ' On a failure Tag stays 0 and the window stays open with its values.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
