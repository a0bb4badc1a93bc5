''' <summary>The Locales and TPV screens, opened from the main window's menu.</summary>
Public Class LocalesTpvTest

    <Fact>
    Sub Locales_anade_y_modifica_desde_la_rejilla()
        Ejecutar(Sub()
                     Vaciar()
                     Arrancar()
                     Formas.form1.LocalesToolStripMenuItem.PerformClick()
                     Dim pantalla = Formas.locales
                     For Each local In {"Centro", "Norte"}
                         pantalla.descdepartamento.Text = local
                         pantalla.C_INST.Text = "1234"
                         pantalla.Button1.PerformClick()
                     Next
                     ' A third click with the description empty must only warn. This shows that
                     ' Button1 clears the form after each insert and resets C_INST to 0000.
                     pantalla.Button1.PerformClick()
                     ' The expected rows leave out the ID column. K_MIFARE was never set, so both
                     ' rows keep the key the screen starts with.
                     Assert.Equal({"Centro|1234|FFFFFFFFFFFF", "Norte|1234|FFFFFFFFFFFF"}, Filas(pantalla.DataGrid2))
                     Assert.Equal("0000", pantalla.C_INST.Text)

                     ClicCelda(pantalla.DataGrid2, 1)
                     ' Clicking the second row loads Norte, ID 2, into the edit fields.
                     ' guardarlocal then updates the row whose ID is in coddepartamenton.
                     Assert.Equal({"2", "Norte", "1234"}, {pantalla.coddepartamenton.Text, pantalla.descdepartamenton.Text, pantalla.C_INSTM.Text})
                     pantalla.descdepartamenton.Text = ""
                     pantalla.guardep.PerformClick()
                     pantalla.descdepartamenton.Text = "Norte 2"
                     pantalla.K_MIFM.Text = "A1B2C3D4E5F6"
                     pantalla.guardep.PerformClick()
                     Assert.Equal({"Centro|1234|FFFFFFFFFFFF", "Norte 2|1234|A1B2C3D4E5F6"}, Filas(pantalla.DataGrid2))
                     ' One warning comes from the empty insert above and one from saving with no
                     ' description, which leaves the row unchanged.
                     Assert.Equal(Enumerable.Repeat("Introduzca Descripcion del Local, por favor", 2), Mensajes)

                     SinServidor(Sub()
                                     ClicCelda(pantalla.DataGrid2, 0)
                                     ClicCelda(pantalla.DataGrid2, 0, True)
                                 End Sub)
                     ' Without the server, the two clicks must give four no-connection messages
                     ' between them.
                     Assert.Equal(Enumerable.Repeat(SinConexion, 4), Mensajes)
                 End Sub)
    End Sub

    <Fact>
    Sub Tpv_se_anaden_por_local_y_se_modifican()
        Ejecutar(Sub()
                     Vaciar()
                     Sql("INSERT INTO locales (descripcion) VALUES ('Centro'), ('Norte')")
                     Arrancar()
                     Formas.form1.TPVToolStripMenuItem.PerformClick()
                     Dim pantalla = Formas.tpvs
                     Assert.Equal({"Seleccione Local", "Centro", "Norte"}, pantalla.depsecn.Items.Cast(Of Object).Select(Function(i) i.ToString))
                     ' An empty tpv table gives IFNULL(MAX(ID), 0) + 1 = 1 as the next code.
                     Assert.Equal("1", pantalla.codseccion.Text)
                     pantalla.descseccion.Text = "Caja"
                     pantalla.Button1.PerformClick()
                     For local = 1 To 2
                         pantalla.depsec.SelectedIndex = local
                         pantalla.descseccion.Text = "Caja " & local
                         pantalla.Button1.PerformClick()
                     Next
                     pantalla.descseccion.Text = ""
                     pantalla.Button1.PerformClick()
                     ' depsec at index 0 (Seleccione Local) refuses the first insert, since
                     ' nuevatpv stores that index as N_Local. The last insert fails because the
                     ' description is empty.
                     Assert.Equal({"Seleccione Local, por favor", "Introduzca Descripccion de la TPV, por favor"}, Mensajes)
                     ' Two TPVs now exist, so the next code is 2 + 1 = 3.
                     Assert.Equal("3", pantalla.codseccion.Text)
                     ' The grid follows depsec, still at Norte (index 2), so only Norte's TPV
                     ' shows.
                     Assert.Equal({"2|Caja 2"}, Filas(pantalla.DataGrid3))
                     pantalla.depsec.SelectedIndex = 1
                     Assert.Equal({"1|Caja 1"}, Filas(pantalla.DataGrid3))

                     ClicCelda(pantalla.DataGrid3, 0)
                     Assert.Equal(1, pantalla.depsecn.SelectedIndex)
                     pantalla.depsecn.SelectedIndex = 2
                     pantalla.descseccionn.Text = "Caja 1 movida"
                     pantalla.guarsec.PerformClick()
                     ' Caja 1 now belongs to local 2, but the grid still filters on local 1, so it
                     ' shows nothing.
                     Assert.Empty(Filas(pantalla.DataGrid3))
                     pantalla.depsec.SelectedIndex = 0
                     ' Index 0 makes @local = 0 true in showgridtpv, so every TPV is listed in ID
                     ' order.
                     Assert.Equal({"2|Caja 1 movida", "2|Caja 2"}, Filas(pantalla.DataGrid3))

                     SinServidor(Sub()
                                     ClicCelda(pantalla.DataGrid3, 0)
                                     ClicCelda(pantalla.DataGrid3, 0, True)
                                 End Sub)
                     ' Here the two clicks without the server give three such messages.
                     Assert.Equal(Enumerable.Repeat(SinConexion, 3), Mensajes)
                 End Sub)
    End Sub
End Class
