' Opens the program's main window as the program does: through its default instance
' (My.Forms.obvobex), so that the other forms that name it reach the same window.
Imports WindowsApplication1.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Programa

    Function Abrir() As obvobex
        MyProject.Forms.obvobex = Nothing
        ' Load appends the subwoofer catalogue, as the program does once per run.
        Modelos.numeroDeModelosSub = 0
        Dim f = MyProject.Forms.obvobex
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Sub Cerrar(f As obvobex)
        f.Dispose()
        MyProject.Forms.obvobex = Nothing
    End Sub

End Module
