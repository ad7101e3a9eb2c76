' Edits one document series record, meaning its series number, counter, item count, template,
' branch, default flag and optional cash account, as a form that either creates the record or
' updates it. The mode is chosen by Codigo_Documento and Serie: an empty code with serie 0 means
' new, anything else means update. CargarDatos fills the shared tablaCaja and, when updating, the
' shared BE. Grabar later reads both, copies the controls into BE and sends it to Nuevo or
' actualiza. Codigo_Documento and Serie must therefore be set before the form loads.
#Region "Importaciones"

Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports System.Configuration
Imports System.Data

#End Region

Public Class SerieDocumentoEdit

#Region "Atributos y Propiedades"

    ''' <summary>
    ''' Record being edited; in update mode CargarDatos replaces it with the object from traerSerie,
    ''' so Grabar overwrites and sends that same instance.
    ''' </summary>
    Private BE As New Documento_Serie_BE

    ''' <summary>
    ''' Cash accounts behind cbCaja; Grabar finds the chosen account here through its indice column.
    ''' </summary>
    Private tablaCaja As New DataTable

    Private _Codigo_Documento As String
    Private _serie As Integer

    Private _idauditoria As Integer

#End Region

#Region "Propiedades"

    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

    Public Property Serie() As Integer
        Get
            Return _serie
        End Get
        Set(ByVal value As Integer)
            _serie = value
        End Set
    End Property

    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Dim _Id_Registro As String
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
            ' Setting this reloads the form; the stored value itself is not read by CargarDatos,
            ' and Load calls CargarDatos again.
            CargarDatos()
        End Set
    End Property

#End Region

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()

    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnComentario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComentario.ItemClick

        CambiarComentario()

    End Sub

#Region "Mis Metodos"

    Public Sub Salir()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Errors, including those from the data layer, are caught and shown as an alert with the
    ''' exception message, leaving the form open.
    ''' </summary>
    Public Sub CargarDatos()
        Try
            '----------------------------------------------------
            'Listando las cuentas bancarias que tienen como código de banco 000 y que se identifican como cajas
            '----------------------------------------------------
            tablaCaja = CuentaBanco_BL.Lista_CB(False, "a.codigo_banco='000'")


            '----------------------------------------------------------------------------------
            'A. CUANDO ES NUEVO
            '----------------------------------------------------------------------------------
            If Codigo_Documento = "" And Serie = 0 Then

                lbCaja.Caption = "Serie de Documento"
                Me.Text = "Serie de Documento"

                cbCaja.Properties.DataSource = tablaCaja

                cboSucursales.Filtro = " idempresa=" & ConfigurationManager.AppSettings("idempresa")


                '----------------------------------------------------------------------------------
                'B. CUANDO SE QUIERE ACTUALIZAR
                '----------------------------------------------------------------------------------
            Else

                ' The third argument is passed as 0 here; the result supplies every control value
                ' below.
                BE = Documento_Serie_BL.traerSerie(Codigo_Documento, Serie, 0)

                txtSerie.EditValue = BE.NumeroSerie
                seNumerador.EditValue = BE.NumeroActual
                seItems.EditValue = BE.NumeroItems
                cboDocumentos.Codigo = BE.Codigo_documento
                cboPlantillas.Codigo = BE.Idplantilla
                chkPredeterminado.EditValue = BE.Flag_predeterminado
                cboSucursales.Codigo = BE.Idsucursal
                ' Set again in Grabar, so the audit id on the saved record comes from the property
                ' at save time.
                BE.IdAuditoria = Idauditoria

                Dim fila As DataRow
                Dim indice As Integer
                ' Numbers the rows 1..n in table order, e.g. three accounts get indice 1, 2 and 3,
                ' so a match can be turned into a list position.
                For Each fila In tablaCaja.Rows
                    indice += 1
                    fila("indice") = indice
                Next

                cbCaja.Properties.DataSource = tablaCaja

                indice = 0

                ' Looks for the row whose bank code and account both match the stored record; if
                ' none match, indice stays 0.
                For Each fila In tablaCaja.Rows
                    If fila("codigo_banco") = BE.Codigo_banco And fila("cuenta_banco") = BE.cuenta_banco Then
                        indice = fila("indice")
                        Exit For
                    End If
                Next

                ' Converts the 1-based indice to a 0-based position: a match on the second row
                ' gives ItemIndex 1, and no match gives -1, leaving no cash account selected.
                cbCaja.ItemIndex = indice - 1

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when any check fails, so True means "stop"; every failing check shows its own
    ''' alert, and focus ends on the last failing control.
    ''' </summary>
    Public Function valida() As Boolean

        valida = False

        If cboDocumentos.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el tipo de Documento.", "", My.Resources.problema)
            cboDocumentos.Focus()
            valida = True
        End If

        If txtSerie.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Nro de Serie válido.", "", My.Resources.problema)
            txtSerie.Focus()
            valida = True
        End If

        If seItems.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el Nro de Items.", "", My.Resources.problema)
            seItems.Focus()
            valida = True
        End If

    End Function

    Public Sub Grabar()

        Try

            ' Nothing is written to BE if validation fails.
            If valida() Then Return

            BE.Codigo_documento = cboDocumentos.Codigo
            BE.NumeroSerie = txtSerie.EditValue
            BE.NumeroActual = seNumerador.EditValue
            BE.NumeroItems = seItems.EditValue
            BE.Idplantilla = Val(cboPlantillas.Codigo)
            ' Every save, new or update, forces state code "01".
            BE.CodigoEstado = "01"
            ' A branch code that Val reads as 0, such as an empty one, is stored as 0; otherwise
            ' the combo's code is stored.
            BE.Idsucursal = IIf(Val(cboSucursales.Codigo) = 0, 0, cboSucursales.Codigo)
            BE.IdAuditoria = Idauditoria

            ' With no cash account chosen, both bank fields are blanked, so an update clears any
            ' earlier account.
            If cbCaja.EditValue = Nothing Then
                BE.Codigo_banco = ""
                BE.cuenta_banco = ""
            Else

                ' If several rows share the indice, the loop leaves the last row's values; if none
                ' match, BE keeps whatever bank values it already held.
                Dim filas() As DataRow = tablaCaja.Select("indice=" & cbCaja.EditValue)

                Dim fila As DataRow
                Dim indice As Integer

                For indice = 0 To filas.Length - 1

                    fila = filas(indice)

                    BE.Codigo_banco = fila("codigo_banco")
                    BE.cuenta_banco = fila("cuenta_banco")

                Next

            End If

            BE.Flag_predeterminado = chkPredeterminado.EditValue


            '----------------------------------------------------------------------------------
            'A. CUANDO ES NUEVO
            '----------------------------------------------------------------------------------
            If Codigo_Documento = "" And Serie = 0 Then

                'Vericar si el número de serie existe

                Dim dtSerie As New Documento_Serie_BE

                ' The duplicate check runs only for new records. A serie number is unique per
                ' document whatever its branch, so no branch is filtered.
                dtSerie = Documento_Serie_BL.buscarSeriePorDocumento(cboDocumentos.Codigo, "numero_serie=" & BE.NumeroSerie)

                ' A found series has a number above 0, so any positive value means the number is
                ' already taken and the save is refused.
                If dtSerie.NumeroSerie > 0 Then

                    AlertControl1.Show(Me, "Denegado", "El numero de serie ya existe.", "", My.Resources.problema)

                    Return

                End If

                ' Nuevo and actualiza report success as a Boolean; only on success is the form
                ' closed.
                If Documento_Serie_BL.Nuevo(BE) Then

                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Serie de Documento Nº: " & txtSerie.EditValue, "Ok", My.Resources.ok)

                    Salir()

                Else

                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)

                End If
            Else

                If Documento_Serie_BL.actualiza(BE) Then

                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Serie de Documento Nº: " & txtSerie.EditValue, "Ok", My.Resources.ok)

                    Salir()

                Else

                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)

                End If


            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub CambiarComentario()

        ' The comment editor is keyed by the selected document type code, not by the series.
        If cboDocumentos.Codigo <> "" Then
            Dim frm As New ComentarioEdit
            frm.Id_Registro = cboDocumentos.Codigo

            frm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun Tipo de Documento", "error", My.Resources.problema)
        End If

    End Sub

#End Region

    Private Sub SerieDocumentoEdit_Load(sender As Object, e As EventArgs) Handles Me.Load

        CargarDatos()

    End Sub


    Private Sub cboDocumentos_Actualizado(Valor As String) Handles cboDocumentos.Actualizado

        If cboDocumentos.Codigo <> "" Then
            ' Takes the print type from the first row of the document combo's table after a
            ' document is chosen.
            rgTipoImpresion.EditValue = cboDocumentos.Tabla.Rows(0)("tipo_impresion")
        End If

    End Sub

    Private Sub seNumerador_EditValueChanged(sender As Object, e As EventArgs) Handles seNumerador.EditValueChanged

    End Sub

    Private Sub cboSucursales_Actualizado(Valor As String) Handles cboSucursales.Actualizado

        ' Picks the cash account whose display text is "S/ " followed by the branch description,
        ' e.g. branch "Centro" selects the entry shown as "S/ Centro".
        cbCaja.EditValue = cbCaja.Properties.GetKeyValueByDisplayText("S/ " & cboSucursales.Descripcion)

    End Sub

End Class
