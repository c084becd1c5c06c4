''' <summary>
''' Clicks each main button by its control name and checks that the panel named with it is visible.
''' Every listed child must also be visible and lie wholly inside that panel's on-screen rectangle.
''' Controls.Find with searchAllChildren set finds controls nested at any depth, and indexing (0)
''' throws when a name is missing, so a renamed control fails the case.
''' </summary>
Public Class PanelesTests

    <Theory>
    <InlineData("lineas", "paneldibuja", "dibujoactivado,borrar,borrar_ultima,borrar_todo,dibujahumano,Button2,dibujasuperficie,Button4,medirdistancia,blocdenotas,Panel5,x1,y1,x2,y2,ingresalinea,Panel2,x1_superficie,y1_superficie,x2_superficie,y2_superficie,Button3")>
    <InlineData("botonopciones", "panelopciones", "CheckBox19,Button24,Button25,tipodeautoangulamiento,inviertecolores,rayos,CheckBox1,CheckBox2,check_automaticamente,Panel6,presicionvelocidad,Panel39,jAirAttenuation,jTempCelcius,jHumedad")>
    <InlineData("Button1", "panel_vista_aerea", "vista_aerea,barrax_aereo,barray_aereo,Button5,altura,NumericUpDown1,x3d,y3d,z3d")>
    <InlineData("Button6", "panelproyecto", "Button29,Button31,guardarcomo,acercade")>
    <InlineData("boton_instalacion", "Panel1", "PictureBox8,Label42,Label43,Label44,Label53")>
    Public Sub Each_main_button_shows_its_panel_with_its_controls_inside(boton As String, panel As String, hijos As String)
        Dim f = Programa.Abrir()
        Try
            DirectCast(f.Controls.Find(boton, True)(0), Button).PerformClick()
            Dim p = f.Controls.Find(panel, True)(0)
            Assert.True(p.Visible, panel)
            ' Child and panel bounds are both turned into screen coordinates, so nesting depth and
            ' each control's own origin do not matter to Contains.
            Dim marco = p.RectangleToScreen(p.ClientRectangle)
            For Each nombre In hijos.Split(","c)
                Dim c = f.Controls.Find(nombre, True)(0)
                Assert.True(c.Visible, nombre)
                Assert.True(marco.Contains(c.RectangleToScreen(c.ClientRectangle)), nombre)
            Next
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
