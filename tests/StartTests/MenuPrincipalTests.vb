Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MenuPrincipalTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ElMenuTieneCadaModuloYAbreUnaPantallaPorSuFormulario()
        Dim filas As List(Of Menu_BE) = Menu_BL.Listar()
        Using principal As New Principal
            Dim modulos = filas.Where(Function(m) m.IdPadre = 0).Select(Function(m) m.Menu).ToList()
            Assert.Equal(modulos, principal.MenuPrincipal.Items.Cast(Of ToolStripMenuItem).Select(Function(i) i.Text).ToList())
            principal.Show()
            For Each formulario In {"Clientes", "Tran_Orden_Compra", "AnalisisVentas"}
                Dim pantalla As Form = principal.Abrir(filas.Single(Function(m) m.Formulario = formulario))
                Assert.Equal(formulario, pantalla.GetType().Name)
                Assert.Same(principal, pantalla.MdiParent)
                Assert.Contains(pantalla, principal.MdiChildren)
            Next
        End Using
    End Sub

End Class
