' Utilitarios.LiberarMemoria: the memory release helper the screens call after large loads. The
' Utilitarios library that held it is not part of the project (src/Utilitarios is a different,
' C# library); this module adds it to the Utilitarios namespace. As a module, Imports Utilitarios
' also lets screens call Liberar() unqualified.
Namespace Global.Utilitarios

    Public Module LiberarMemoria

        ''' <summary>Collects unreferenced objects and runs their finalizers.</summary>
        Public Sub Liberar()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
        End Sub

    End Module

End Namespace
