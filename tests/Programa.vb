' Opens the program's main window as the program does: through its default instance
' (My.Forms.obvobex), so that the other forms that name it reach the same window.
Imports System.Reflection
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

    ' Raises a control's own event (OnClick, OnMouseMove, OnScroll...) as the user's mouse or
    ' keyboard would.
    Sub Dispara(c As Control, metodo As String, e As EventArgs)
        c.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Sub Tecla(c As Control, k As Keys)
        Dispara(c, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(k))
    End Sub

    Sub Cerrar(f As obvobex)
        f.Dispose()
        MyProject.Forms.obvobex = Nothing
    End Sub

End Module
