Imports WindowsApplication1.My.Resources

Public Class RecursosTests

    ' The resource holds 19 even angle slots (0, 10, ... 180 degrees) of 31 bands each; the model
    ' shifts them so the loudest reading is 0, fills the odd slots between and mirrors to 360.
    <Theory>
    <InlineData("la115p", "la115")>
    <InlineData("la208ad", "la208ad")>
    Public Sub Load_llena_la_tabla_del_modelo_desde_su_recurso(modelo As String, recurso As String)
        Dim f = Programa.Abrir()
        Try
            Assert.True(f.OBVOBEX_ESTA_ENCENDIDO)
            Dim r = CType(CallByName(f, modelo, CallType.Get), altavozarray).reductor
            Dim lineas = Resources.ResourceManager.GetString(recurso).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(19 * 31, lineas.Length)
            Dim maximo = lineas.Max(Function(l) Val(l))
            For k = 0 To 18
                For b = 1 To 31
                    Dim esperado = Val(lineas(k * 31 + b - 1)) - maximo
                    Assert.Equal(esperado, r.reduccion(1, b, 2 * k), 4)
                    Assert.Equal(esperado, r.reduccion(1, b, 72 - 2 * k), 4)
                Next
            Next
            Assert.Equal(31, r.numero_de_frecuencias)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
