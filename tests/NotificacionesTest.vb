''' <summary>Notifications written by the screens' actions, their search, and the export.</summary>
Public Class NotificacionesTest

    <Fact>
    Sub Buscar_filtrar_invertir_y_exportar()
        ' Vaciar truncates notificaciones, which resets MySQL's auto-increment counter, so the one
        ' exported row below can be expected to have ID 1.
        Ejecutar(Sub()
                     Vaciar()
                     Sql("INSERT INTO locales (descripcion) VALUES ('Centro')")
                     Arrancar()
                     Formas.form1.TPVToolStripMenuItem.PerformClick()
                     Formas.tpvs.depsec.SelectedIndex = 1
                     Formas.tpvs.descseccion.Text = "Caja 1"
                     Formas.tpvs.Button1.PerformClick()
                     Formas.form1.ListadoToolStripMenuItem.PerformClick()
                     Formas.Listtick.Button1.PerformClick()

                     Formas.form1.NotificacionesToolStripMenuItem.PerformClick()
                     Dim pantalla = Formas.notificaciones
                     ' The date boxes take yyyy-MM-dd, while the grid's date column is checked
                     ' against the short date format instead.
                     Dim hoy As String = Now.ToString("yyyy-MM-dd")
                     pantalla.Button1.PerformClick()
                     ' Filas(…, 2) skips the ID and date cells, leaving texto|tipo. Without the
                     ' check box, the older notification comes first.
                     Assert.Equal({"Añadida nueva tpv Caja 1|0", "Buscada listado de recargas|0"}, Filas(pantalla.Datagrid1, 2))
                     Assert.All(Filas(pantalla.Datagrid1, 1), Sub(fila) Assert.StartsWith(Now.ToShortDateString(), fila))
                     ' CheckBox1 reverses the order, as the next assertion shows.
                     pantalla.CheckBox1.Checked = True
                     pantalla.Button1.PerformClick()
                     Assert.Equal({"Buscada listado de recargas|0", "Añadida nueva tpv Caja 1|0"}, Filas(pantalla.Datagrid1, 2))
                     ' The text "Añadida" and a range from today to today leave only the tpv
                     ' notification.
                     pantalla.que.Text = "Añadida"
                     pantalla.fechalistados1.Text = hoy
                     pantalla.fechalistados2.Text = hoy
                     pantalla.Button1.PerformClick()
                     Assert.Equal({"Añadida nueva tpv Caja 1|0"}, Filas(pantalla.Datagrid1, 2))
                     ' Exportado captures the path the export prints to the console and returns
                     ' that file's lines.
                     Dim hoja = Exportado(Sub() pantalla.Button2.PerformClick())
                     Assert.Equal({"ID", "fecha", "texto", "tipo"}, hoja(0).Split(vbTab(0)))
                     ' Column 1, the date, is dropped by its index because it depends on the
                     ' clock.
                     Assert.Equal({"1", "Añadida nueva tpv Caja 1", "0"}, hoja(1).Split(vbTab(0)).Where(Function(c, i) i <> 1))
                     ' If the range starts tomorrow and the end is empty, no rows are expected, so
                     ' a blank end date does not lift the start filter.
                     pantalla.fechalistados1.Text = Now.AddDays(1).ToString("yyyy-MM-dd")
                     pantalla.fechalistados2.Text = ""
                     pantalla.Button1.PerformClick()
                     Assert.Equal(0, pantalla.Datagrid1.RowCount)
                 End Sub)
    End Sub
End Class
