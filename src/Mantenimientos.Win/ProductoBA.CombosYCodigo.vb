' Fills this product-plan screen's lookup editors and builds its parent code. Category, line and
' sub-line load in cascade: Cargar_Linea clears both lower editors and reloads lines for the
' category, and Cargar_SubLinea reloads sub-lines for category and line, going straight to
' Cargar_Codigo when the line has none. Two routines write txtPadre: generico joins season, brand
' and line abbreviations when no existing product is picked, and Cargar_Codigo, for a new record
' only, joins category, line and sub-line parts with the sequence chosen by the system credential.
' validar reports each missing field, and LLenarTallas lists the size runs the plan already holds.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Mantenimientos
Imports Notificaciones
Imports RabbitMQ.Client
Imports Reportes
Imports System.Data
Imports System.Data.SqlClient
Imports System.Messaging
Imports System.Net.Mail
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Utils
' Methods this screen calls, as its twin ProductoTerminadoEdit has them.
Partial Public Class ProductoBA

    ''' <summary>The size runs ("S-M-L" ...) already in the plan, for the sizes editor, whose value is the run itself.</summary>
    Public Sub LLenarTallas()
        ' Both columns hold the run itself, so the editor's key and its shown text are the same
        ' string, such as "S-M-L".
        Dim tb As New DataTable
        tb.Columns.Add("idtallas", GetType(String))
        tb.Columns.Add("tallas", GetType(String))
        ' Empty runs are skipped and Distinct keeps one entry per run, so two plan rows with
        ' "S-M-L" give a single choice.
        For Each t As String In (From r As DataRow In TBCodigos.Select() Where r("tallas").ToString <> "" Select s = r("tallas").ToString Distinct)
            tb.Rows.Add(t, t)
        Next
        cbTallas.Properties.DataSource = tb
    End Sub

    Public Sub Cargar_Linea()
        Try
            ' Sources and values are cleared before the reload, so no line or sub-line of the
            ' previous category stays selected; if the reload fails, both editors stay empty and
            ' the alert shows the error.
            cbLinea.Properties.DataSource = Nothing
            cbSubLinea.Properties.DataSource = Nothing

            cbLinea.EditValue = Nothing
            cbSubLinea.EditValue = Nothing

            TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)

            cbLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea
            ' When the chosen line has no sub-lines but lines were loaded, the parent code is
            ' built at once.
            If TB_SubLinea.Rows.Count = 0 And Not TB_Linea.Rows.Count = 0 Then
                Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub generico()

        ' Runs only while no existing product is picked. Example: season "V1", brand "AB" and line
        ' "CDE" give "V1ABCDE" (7 chars), the length RehacerGenerico uses to look up the sequence
        ' by the season's abbreviation length; purchase type 916 appends "7", making 8.
        If cboProducto.Codigo = Nothing Then
            If Val(cboTemporada.Codigo) > 0 Then
                ' The season's abbreviation comes from the first row of the season editor's table.
                codigo_generico = cboTemporada.Tabla.Rows(0)("abreviado")
            Else
                codigo_generico = ""
            End If
            If Val(Me.cbMarca.EditValue) > 0 Then
                ' Each matching brand row appends its abbreviation; a brand with no row in
                ' TBMarcas appends nothing.
                Dim Mar As DataRow() = TBMarcas.Select("codigo_marca='" & Me.cbMarca.EditValue & "'")
                For i As Integer = 0 To Mar.Length - 1
                    Dim dr As DataRow = Mar(i)
                    codigo_generico += dr("abreviado")
                Next
            End If
            If Val(Me.cbLinea.EditValue) > 0 Then
                Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                For h As Integer = 0 To Lin.Length - 1
                    Dim dr As DataRow = Lin(h)
                    codigo_generico += dr("abreviado")
                Next

            End If
            If Val(cboTipoCompra.Codigo) = 916 Then
                codigo_generico += "7"
            End If
            txtPadre.EditValue = Trim(codigo_generico)
            txtProducto.EditValue = cbLinea.Text
        End If
    End Sub

    ''' <summary>
    ''' Returns True when something is missing, False when all is filled. Every check runs, so each
    ''' missing field raises its own alert and focus ends on the last missing one.
    ''' </summary>
    Public Function validar() As Boolean
        Dim resultado As Boolean = False
        If Val(cboTemporada.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            resultado = True
        End If

        If Val(cbMarca.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Marca.", "", My.Resources.problema)
            cbMarca.Focus()
            resultado = True
        End If

        If Val(cbCategoria.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Categoria.", "", My.Resources.problema)
            cbCategoria.Focus()
            resultado = True
        End If

        If Val(cbLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Linea.", "", My.Resources.problema)
            cbLinea.Focus()
            resultado = True
        End If

        If Val(cbSubLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Sub Linea.", "", My.Resources.problema)
            cbSubLinea.Focus()
            resultado = True
        End If

        If Val(cbUnidadMedida.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una U." & ChrW(46) & "M. .", "", My.Resources.problema)
            cbUnidadMedida.Focus()
            resultado = True
        End If

        If txtPadre.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "No se a ingresado el código Padre " & ChrW(46), "", My.Resources.problema)
            txtPadre.Focus()
            resultado = True
        End If

        If txtProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Descripción" & ChrW(46), "", My.Resources.problema)
            txtProducto.Focus()
            resultado = True
        End If

        If txtNombreProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nombre Producto" & ChrW(46), "", My.Resources.problema)
            txtNombreProducto.Focus()
            resultado = True
        End If
        If txtSecuencia.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Secuencia" & ChrW(46), "", My.Resources.problema)
            txtSecuencia.Focus()
            resultado = True
        End If

        ' A plan line carries no characteristics (this screen has no GENERO to check, unlike its twin).

        Return resultado
    End Function


    Public Sub Cargar_Codigo()
        Try

            ' Only a new record (empty _Id_Registro) gets a code; an edited one keeps its own.
            If _Id_Registro = "" Then
                txtPadre.EditValue = ""
                Secuencia_Producto = 0
                ' 2-char category, 3-char line and 3-char sub-line abbreviations sit at positions
                ' 1, 3 and 6, and the filter asks Obtener_Codigo_Top for the sequence of codes
                ' with that prefix: "AB", "CDE", "FGH" and sequence 12 give "ABCDEFGH0012".
                If General.CredencialSistema = General.eCredencial.FabricaHD Or (General.CredencialSistema = General.eCredencial.Bross_Lew Or General.CredencialSistema = General.eCredencial.Bross_Damas) Then
                    ' If a selected value has no row in its table, indexing (0) raises and the
                    ' Catch shows the message with txtPadre left empty.
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim Sub_ As DataRow() = TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Cat(0)("abreviado") & "' AND SUBSTRING(codigo_producto,3,3)='" & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,6,3)='" & Sub_(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Sub_(0)("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.AzUrDeNiL Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim Sub_ As DataRow() = TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    ' The category and line abbreviations are matched together in the first three
                    ' characters and the sub-line in the next two, with a four-digit sequence
                    ' after them.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "' AND SUBSTRING(codigo_producto,4,2)='" & Sub_(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Sub_(0)("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.MiningHardware Then
                    Dim Cat As DataRow() = TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim Lin As DataRow() = TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    ' Without a sub-line, the sequence is padded to five digits: "ABC" and 7 give
                    ' "ABC00007".
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Cat(0)("abreviado") & Lin(0)("abreviado") & "'")
                    txtPadre.EditValue = Cat(0)("abreviado") & Lin(0)("abreviado") & Secuencia_Producto.ToString("00000")
                ElseIf General.CredencialSistema = General.eCredencial.LegacyDJ Then
                Else
                    ' Other credentials use the raw selected values instead of abbreviations;
                    ' LegacyDJ, caught by the empty branch above, keeps the empty code and
                    ' sequence 0 set at the start.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Me.cbCategoria.EditValue & "' AND SUBSTRING(codigo_producto,3,3)='" & Me.cbLinea.EditValue & "' AND SUBSTRING(codigo_producto,6,3)='" & Me.cbSubLinea.EditValue & "'")
                    txtPadre.EditValue = Me.cbCategoria.EditValue & Me.cbLinea.EditValue & Me.cbSubLinea.EditValue & Secuencia_Producto.ToString("0000")
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
