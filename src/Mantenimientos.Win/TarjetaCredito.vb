' Shows a card grid of credit-card payment types, lets the user pick one, and hands the choice
' back through public properties and the form's Tag. On load, CargarDatos fills TB (from the
' business layer only when it has no rows), attaches a JPG image per row and shortens the display
' names. Double-click or Enter on a row with a code calls Aceptar. Aceptar may open instalment and
' authorization dialogs before setting Tag to "1" and closing. Salir sets Tag to "0" and closes,
' so callers should read Tag before trusting the properties.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.IO

Public Class TarjetaCredito
    ''' <summary>
    ''' Public so a caller can supply rows in advance. A table that already has rows is reused as is
    ''' and not queried again.
    ''' </summary>
    Public Property TB As New DataTable
    Private BLFormaPagoComercial As New FormaPagoComercial_BL

    Public Property Codigo_AP As String
    Public Property ImportePago As Decimal
    Public Property Codigo_Forma_PagoVenta As String
    Public Property Forma_PagoVenta As String
    Public Property Forma_PagoVenta_Abreviado As String
    Public Property Nro_Cuotas As Integer

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub Tran_VentaRapida_TarjetaCredito_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    Private Sub CardView2_DoubleClick(sender As Object, e As EventArgs) Handles CardView2.DoubleClick
        ' An empty or missing code in the focused row keeps Aceptar from running, so the form
        ' stays open.
        If CardView2.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
            Aceptar()
        End If
    End Sub

    Private Sub CardView2_KeyDown(sender As Object, e As KeyEventArgs) Handles CardView2.KeyDown
        If e.KeyData = Keys.Enter Then
            If CardView2.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
                Aceptar()
            End If

        End If
    End Sub

    Public Sub CargarDatos()
        Try
            If TB.Rows.Count = 0 Then
                TB = BLFormaPagoComercial.Listar_Todos_Tarjetas_Credito("", "")
            End If

            ' Adding the byte-array column only when it is absent lets CargarDatos run again on
            ' the same table.
            If Not TB.Columns.Contains("imagen") Then
                Dim column_imagePrincipal As DataColumn = New DataColumn("imagen")
                column_imagePrincipal.DataType = System.Type.GetType("System.Byte[]")
                column_imagePrincipal.AllowDBNull = True
                column_imagePrincipal.Caption = "imagen"
                TB.Columns.Add(column_imagePrincipal)
            End If

            For Each fila As DataRow In TB.Rows
                ' Each image file is named after the row's payment code with a .JPG extension.
                ' Rows without a file get no image.
                If My.Computer.FileSystem.FileExists("C:\\Torberio-Data\\imagenes\\Tarjetas\\" & fila("codigo_forma_pagoventa") & ".JPG") Then
                    fila("imagen") = GetByteArray("C:\\Torberio-Data\\imagenes\\Tarjetas\\" & fila("codigo_forma_pagoventa") & ".JPG")
                Else
                    fila("imagen") = Nothing
                End If
                ' Turns "TARJETA VISA" into "VISA". On a repeat call the prefix is already gone,
                ' so nothing changes.
                fila("forma_pagoventa") = Replace(fila("forma_pagoventa"), "TARJETA ", "")
            Next

            GridControl3.DataSource = TB

        Catch ex As Exception
            ' Any failure is shown in an alert instead of being thrown, so the grid may be left
            ' without data.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Aceptar()
        peTarjeta.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        ' Only rows flagged "S" go through the instalment step. Cancelling Normal_Cuotas, or
        ' TarjetaCuotas when instalments are requested, exits early: Tag is not set and the form
        ' stays open.
        If CardView2.GetFocusedRowCellValue("flag_tarjeta_credito") = "S" Then
            Dim FR As New Normal_Cuotas
            FR.ShowDialog()

            If FR.Tag = "1" Then
                If FR.Flag_Cuotas Then
                    Dim FR2 As New TarjetaCuotas
                    FR2.ShowDialog()
                    If FR2.Tag = "1" Then
                        ' Sets the backing field directly. Without instalments, Nro_Cuotas keeps
                        ' its earlier value, which is 0 by default.
                        _Nro_Cuotas = FR2.Nro_Cuotas
                    Else
                        Exit Sub
                    End If
                End If
            Else
                Exit Sub
            End If
        End If


        _Codigo_Forma_PagoVenta = CardView2.GetFocusedRowCellValue("codigo_forma_pagoventa")
        _Forma_PagoVenta = CardView2.GetFocusedRowCellValue("forma_pagoventa")
        _Forma_PagoVenta_Abreviado = CardView2.GetFocusedRowCellValue("abreviado")

        ' Unlike the instalment step, cancelling the authorization dialog does not abort. The
        ' choice is still accepted, with Codigo_AP and ImportePago unchanged.
        If CardView2.GetFocusedRowCellValue("flag_solicita_ap") = "S" Then
            Dim FR As New Remesas_AP
            FR.strNombreTarjeta = _Forma_PagoVenta
            FR.ShowDialog()

            If FR.Tag = "1" Then
                If FR.txtCodigoAP.EditValue <> String.Empty Then
                    Codigo_AP = FR.txtCodigoAP.EditValue
                End If

                ImportePago = FR.txtImporte.EditValue
            End If
        End If

        ' "1" is the value callers check to know a payment type was chosen.
        Me.Tag = "1"

        Me.Close()
    End Sub

    Public Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Function GetByteArray(ByVal strFileName As String) As Byte()
        Dim objFileStream As New FileStream(strFileName, FileMode.Open, FileAccess.Read)
        Dim objBinaryReader As New BinaryReader(objFileStream)
        Dim bytPicture() As Byte = New Byte(CType(objFileStream.Length, Integer)) {}
        ' Reads the whole file into memory. The length is converted to Int32, so the file must fit
        ' in that range.
        bytPicture = objBinaryReader.ReadBytes(Convert.ToInt32(objFileStream.Length))

        ' Close the FileStream and BinaryReader objects.
        objBinaryReader.Close()
        objFileStream.Close()


        Return bytPicture
    End Function

End Class
