Imports Mantenimientos.Win

''' <summary>Screens of other credentials (issue 52): the product editors that Man_Producto's NuevoProducto opens for
''' Demo, Textil and Elrerix.</summary>
Public Class PantallasOtrasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ProductoAviosEditGrabaElAvioConSuCodigo()
        Dim cod = "AVI" & (DateTime.Now.Ticks Mod 100000).ToString()
        Try
            Using pantalla As New ProductoAviosEdit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "txtGenerico").EditValue = cod
                Ctl(pantalla, "txtDescripcion").EditValue = "BOTON METALICO"
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("BOTON METALICO", Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @c", "@c", cod))
        Finally
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    <Fact>
    Public Sub ProductoTelasEditGrabaLaTelaConSusColores()
        Dim cod As String = Nothing
        Try
            Using pantalla As New ProductoTelasEdit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "cbCategoria").EditValue = 3
                Ctl(pantalla, "cbLinea").EditValue = 1
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cbMarca").EditValue = 1
                Ctl(pantalla, "cboTemporada").Codigo = "8"
                Ctl(pantalla, "cboCaracteristicasColorTelas").Codigo = "2802"
                Dim colores As DataTable = Ctl(pantalla, "GridControl1").DataSource
                colores.Select("item = 'BLANCO'")(0)("ok") = True
                colores.Select("item = 'NEGRO'")(0)("ok") = True
                pantalla.generico()
                cod = Ctl(pantalla, "txtGenerico").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM producto WHERE codigo_padre = @c AND codigo_producto <> @c", "@c", cod)))
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM producto_caracteristica x JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE p.codigo_padre = @c AND x.iditem = 280202", "@c", cod)))
        Finally
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto IN (SELECT codigo_producto FROM producto WHERE codigo_padre = @c OR codigo_producto = @c)", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_padre = @c OR codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

    <Fact>
    Public Sub ProductoTerminadoEditGrabaElProducto()
        Dim cod As String = Nothing
        Try
            Using pantalla As New ProductoTerminadoEdit
                pantalla.Show()
                Ctl(pantalla, "cboTemporada").Codigo = "8"
                Ctl(pantalla, "cbMarca").EditValue = 1
                Ctl(pantalla, "cbCategoria").EditValue = 1
                Ctl(pantalla, "cbLinea").EditValue = 2
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cboTipoProducto").EditValue = 1
                Ctl(pantalla, "txtNombreProducto").EditValue = "POLO PRUEBA"
                If CStr(Ctl(pantalla, "txtSecuencia").EditValue) = "" Then Ctl(pantalla, "txtSecuencia").EditValue = "01"
                cod = Ctl(pantalla, "txtPadre").EditValue & Ctl(pantalla, "txtSecuencia").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(1405, CInt(Ejecutar("SELECT iditem FROM producto_caracteristica WHERE codigo_producto = @c AND idcaracteristica = 30", "@c", cod)))
        Finally
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

End Class
