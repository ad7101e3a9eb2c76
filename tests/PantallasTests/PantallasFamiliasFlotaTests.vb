' Drives the Man_Familia, ConductorEdit and FabricanteVehiculo screens as a user would, reading
' their controls through Ctl and checking rows through Ejecutar. Nuevo hooks Application.Idle, so
' each modal dialog that Man_Familia.Nuevo opens is handed once to a per-test responder, which
' clicks a button or closes the dialog. Tests that need rows insert their own and delete them in
' Finally, so reruns start from the same data.
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Inventarios > Familias (Man_Familia): the level picker and the edit dialogs it opens with the focused node's data,
''' driven as a user does (each modal dialog is answered when it shows); and Flota > FabricanteVehiculo's refresh.</summary>
Public Class PantallasFamiliasFlotaTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so the environment is initialised before
        ' every test.
        Entorno.Iniciar()
    End Sub

    ''' <summary>Opens Man_Familia focused on the node and runs Nuevo; each dialog that shows is handed to Responder.</summary>
    Private Shared Sub Nuevo(codigo As String, responder As Action(Of Form))
        ' A dialog waiting for input stays open through many Idle events; this list makes sure the
        ' responder sees each form only once, so Grabar is not clicked twice.
        Dim atendidas As New List(Of Form)
        Dim atender As EventHandler = Sub(s, e)
                                          ' Only modal, visible forms are passed on, so the
                                          ' non-modal pantalla never reaches the responder; ToList
                                          ' copies the collection first because the responder may
                                          ' close forms while the loop runs.
                                          For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not atendidas.Contains(x)).ToList()
                                              atendidas.Add(f)
                                              responder(f)
                                          Next
                                      End Sub
        ' Idle fires inside a modal dialog's own message loop once its queue empties, so the
        ' responder runs while Nuevo is still blocked on that dialog.
        AddHandler Application.Idle, atender
        Try
            Using pantalla As New Man_Familia With {.Id_Registro = codigo}
                pantalla.Show()
                ' Nuevo returns only after every dialog it opened has closed, so each responder
                ' must save or close whatever it is given, or the test hangs.
                pantalla.Nuevo()
            End Using
        Finally
            ' The handler is removed even when an assertion fails, so later tests get no stale
            ' responder.
            RemoveHandler Application.Idle, atender
        End Try
    End Sub

    <Fact>
    Public Sub GrupoNuevoBajoLaSublineaSeGrabaConLaSecuenciaSiguiente()
        ' The expected sequence is read before the dialog opens: with a current maximum of 4 it is
        ' 5, and on an empty sub-line COALESCE gives 0 + 1 = 1.
        Dim siguiente = CInt(Ejecutar("SELECT COALESCE(MAX(secuencia_grupo), 0) + 1 FROM familia_grupo WHERE idcategoria = 1 AND idlinea = 1 AND idsublinea = 1"))
        ' The tick suffix keeps the name unlikely to clash with rows from earlier runs; cleanup
        ' deletes the group by this name.
        Dim nombre = "GRUPO PRUEBA " & (Now.Ticks Mod 100000)
        Dim propuesta As Object = Nothing
        Try
            Nuevo("1.1.1", Sub(f)
                               If TypeOf f Is Man_Familia_Categoria_Linea_SubLinea Then
                                   ' A sub-line focused: only groups can be created under it.
                                   Assert.False(Ctl(f, "btnLinea").Enabled)
                                   Ctl(f, "btnGrupo").PerformClick()
                               ElseIf TypeOf f Is Man_Familia_Grupo_Edit Then
                                   Assert.Equal("JEANS", Ctl(f, "txtSublinea").EditValue)
                                   propuesta = Ctl(f, "txtSecuenciaGrupo").EditValue
                                   Ctl(f, "txtDesc").EditValue = nombre
                                   Ctl(f, "btnGrabar").PerformClick()
                               Else
                                   ' Any other dialog, such as a message box, is closed so the
                                   ' call chain can unwind.
                                   f.Close()
                               End If
                           End Sub)
            ' If the group dialog never showed, propuesta stays Nothing and CInt gives 0, so the
            ' test fails here instead of passing silently.
            Assert.Equal(siguiente, CInt(propuesta))
            Assert.Equal(siguiente, CInt(Ejecutar("SELECT secuencia_grupo FROM familia_grupo WHERE idcategoria = 1 AND idlinea = 1 AND idsublinea = 1 AND grupo = @g", "@g", nombre)))
        Finally
            Ejecutar("DELETE FROM familia_grupo WHERE grupo = @g", "@g", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub SublineaNuevaLlevaLaFamiliaSunatDeSuLineaOSeGrabaSinEllaSiLaLineaNoTiene()
        ' The new line id is MAX(idlinea) + 1 within category 1, and idfamilia_sunat is 0, so it
        ' has no SUNAT family; RETURNING yields the id used as the node code "1.<id>".
        Dim sinFamilia = CInt(Ejecutar("INSERT INTO familia_linea (idcategoria, idlinea, linea, secuencia_linea, codigo_estado, idfamilia_sunat) " &
                                       "SELECT 1, MAX(idlinea) + 1, 'LINEA PRUEBA', 90, '01', 0 FROM familia_linea WHERE idcategoria = 1 RETURNING idlinea"))
        Try
            Dim familia As Object = Nothing
            Nuevo("1.1", Sub(f)
                             If TypeOf f Is Man_Familia_Categoria_Linea_SubLinea Then
                                 Ctl(f, "btnSubLinea").PerformClick()
                             Else
                                 If TypeOf f Is Man_Familia_SubLinea_Edit Then familia = Ctl(f, "txtFamilia_SUNAT").EditValue
                                 f.Close()
                             End If
                         End Sub)
            Assert.Equal("ROPA", familia)

            Nuevo("1." & sinFamilia, Sub(f)
                                         If TypeOf f Is Man_Familia_Categoria_Linea_SubLinea Then
                                             Ctl(f, "btnSubLinea").PerformClick()
                                         ElseIf TypeOf f Is Man_Familia_SubGrupo_Edit Then
                                             Ctl(f, "txtDesc").EditValue = "SUBLINEA PRUEBA"
                                             Ctl(f, "txtSecuenciaSublinea").EditValue = 1
                                             Ctl(f, "btnGrabar").PerformClick()
                                         Else
                                             f.Close()
                                         End If
                                     End Sub)
            Assert.Equal("SUBLINEA PRUEBA", Ejecutar("SELECT sublinea FROM familia_sublinea WHERE idcategoria = 1 AND idlinea = @l", "@l", sinFamilia))
        Finally
            ' The sub-line is deleted before its parent line.
            Ejecutar("DELETE FROM familia_sublinea WHERE idcategoria = 1 AND idlinea = @l", "@l", sinFamilia)
            Ejecutar("DELETE FROM familia_linea WHERE idcategoria = 1 AND idlinea = @l", "@l", sinFamilia)
        End Try
    End Sub

    ''' <summary>Flota > Conductores: Editar opens ConductorEdit with the driver's id; Guardar with its fields filled updates that driver.</summary>
    <Fact>
    Public Sub ConductorEditGrabaLosCambiosDelConductorAbierto()
        Dim id = CInt(Ejecutar("INSERT INTO conductor (nombres, apellido_paterno, apellido_materno, numero_identidad, numero_licencia) " &
                               "VALUES ('JUAN', 'PEREZ', 'DIAZ', '40000001', 'Q40000001') RETURNING idconductor"))
        Try
            ' Id is set before Show so the form loads that driver; every field is then filled so
            ' only the first name changes.
            Using pantalla As New ConductorEdit With {.Id = id}
                pantalla.Show()
                Ctl(pantalla, "txtNombres").EditValue = "JUAN CARLOS"
                Ctl(pantalla, "txtPaterno").EditValue = "PEREZ"
                Ctl(pantalla, "txtMaterno").EditValue = "DIAZ"
                Ctl(pantalla, "txtLicencia").EditValue = "Q40000001"
                Ctl(pantalla, "txtIdentidad").EditValue = "40000001"
                Ctl(pantalla, "btnGuardar").PerformClick()
            End Using
            Assert.Equal("JUAN CARLOS", CStr(Ejecutar("SELECT nombres FROM conductor WHERE idconductor = @c", "@c", id)))
        Finally
            Ejecutar("DELETE FROM conductor WHERE idconductor = @c", "@c", id)
        End Try
    End Sub

    ''' <summary>Its worker does next to nothing, so it may complete before the screen's thread goes on after starting it:
    ''' each refresh must still report its progress and throw nothing. Threads that keep the processors busy, as on a loaded
    ''' machine, take the screen's thread off the processor more often at that point.</summary>
    <Fact>
    Public Sub FabricanteVehiculoRefrescaSinErrorYReportaSuProgreso()
        ' Twice as many spinning threads as processors keep every core busy until fin is set;
        ' IsBackground keeps them from holding the process open.
        Dim fin As New Threading.ManualResetEventSlim()
        For n = 1 To Environment.ProcessorCount * 2
            Dim t As New Threading.Thread(Sub()
                                              While Not fin.IsSet
                                              End While
                                          End Sub) With {.IsBackground = True}
            t.Start()
        Next
        Try
            Using pantalla As New FabricanteVehiculo
                pantalla.Show()
                Dim hilo = DirectCast(Ctl(pantalla, "hiloDatos"), System.ComponentModel.BackgroundWorker)
                ' The refresh is repeated 300 times to make it more likely that the worker
                ' finishes before the screen's thread moves on.
                For i = 1 To 300
                    ' This waits out the load started by Show or by the previous pass, so a late
                    ' progress report cannot overwrite the cleared label.
                    While hilo.IsBusy
                        Application.DoEvents()
                    End While
                    ' Clearing the label first means the "1" checked below can only come from this
                    ' pass's refresh.
                    Ctl(pantalla, "lblProgreso").Text = ""
                    Ctl(pantalla, "btnActualizar").PerformClick()
                    While hilo.IsBusy
                        Application.DoEvents()
                    End While
                    Assert.Equal("1", Ctl(pantalla, "lblProgreso").Text)
                Next
            End Using
        Finally
            ' Setting the event ends the spinning loops, even when an assertion has failed.
            fin.Set()
        End Try
    End Sub

End Class
