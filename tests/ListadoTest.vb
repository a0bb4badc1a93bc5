''' <summary>Listado de recargas: the filters, the totals and marking as invoiced.</summary>
Public Class ListadoTest

    Sub Preparar()
        Vaciar()
        ' Locales get IDs 1 and 2, and TPVs get IDs 1 to 3. N_TPV in the top-ups is the TPV's
        ' place in its local's list in ID order (local 2 with N_TPV 2 is Caja N2), which matches
        ' the usuarioslistados index that llenartpv_list fills.
        Sql("INSERT INTO locales (descripcion) VALUES ('Centro'), ('Norte');" &
            "INSERT INTO tpv (N_Local, descripcion) VALUES (1, 'Caja C1'), (2, 'Caja N1'), (2, 'Caja N2');" &
            "INSERT INTO usuarios (usuario, nombre) VALUES ('ana', 'Ana Ruiz'), ('bea', 'Bea Gil');" &
            "INSERT INTO recargas_calrazo13m (fecha, N_Local, N_TPV, usuario, saldo_Recargado, facturado) VALUES" &
            " ('2026-11-02 10:00', 1, 1, 'ana', 10, '0'), ('2026-11-20 11:00', 2, 1, 'bea', 20.5, '0')," &
            " ('2026-11-20 12:00', 2, 2, 'ana', 5, '0'), ('2026-11-21 09:00', 2, 2, 'bea', 100, '1')")
        Arrancar()
        Formas.form1.ListadoToolStripMenuItem.PerformClick()
    End Sub

    Function Totales() As String
        Return Formas.Listtick.totti.Text & "|" & Formas.Listtick.totr.Text
    End Function

    <Fact>
    Sub Filtros_y_totales()
        Ejecutar(Sub()
                     Preparar()
                     Dim pantalla = Formas.Listtick
                     Assert.Equal({"Todos", "ana Ana Ruiz", "bea Bea Gil"}, pantalla.vendedor.Items.Cast(Of Object).Select(Function(i) i.ToString))
                     pantalla.Button1.PerformClick()
                     Assert.Equal({1, 2, 3}, pantalla.DataGrid4.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                     ' By default only the three top-ups not yet invoiced pass: 10 + 20.5 + 5 =
                     ' 35.5. totti holds the row count and totr the sum.
                     Assert.Equal("3|35.5", Totales())

                     pantalla.ComboBox1.SelectedIndex = 2
                     Assert.Equal({"Todas las TPV", "Caja N1", "Caja N2"}, pantalla.usuarioslistados.Items.Cast(Of Object).Select(Function(i) i.ToString))
                     pantalla.Button1.PerformClick()
                     Assert.Equal("2|25.5", Totales())
                     pantalla.usuarioslistados.SelectedIndex = 2
                     pantalla.Button1.PerformClick()
                     ' Local 2 with its second TPV leaves only top-up 3, worth 5.
                     Assert.Equal("1|5", Totales())
                     pantalla.usuarioslistados.SelectedIndex = 0
                     pantalla.vendedor.SelectedIndex = 2
                     pantalla.CheckBox1.Checked = True
                     pantalla.Button1.PerformClick()
                     ' With CheckBox1 checked, invoiced top-up 4 is included: bea's 20.5 + 100 in
                     ' local 2 gives 120.5.
                     Assert.Equal("2|120.5", Totales())
                     pantalla.fechalistados1.Text = "2026-11-21"
                     pantalla.Button1.PerformClick()
                     Assert.Equal("1|100", Totales())
                     pantalla.fechalistados2.Text = "2026-11-20"
                     pantalla.Button1.PerformClick()
                     ' A start date after the end date matches nothing, so the grid is empty and
                     ' both totals are zero.
                     Assert.Equal(0, pantalla.DataGrid4.RowCount)
                     Assert.Equal("0|0", Totales())
                 End Sub)
    End Sub

    <Fact>
    Sub Marcar_las_listadas_como_facturadas()
        Ejecutar(Sub()
                     Preparar()
                     Dim pantalla = Formas.Listtick
                     pantalla.vendedor.SelectedIndex = 1
                     pantalla.CheckBox1.Checked = True
                     pantalla.Button1.PerformClick()
                     ' Button4 marks the listed top-ups 1 and 3 (ana's, 10 + 5) as invoiced.
                     ' Column 6 is facturado in the order of showgrid4's select.
                     pantalla.Button4.PerformClick()
                     Assert.Equal("2|15", Totales())
                     Assert.Equal({"1", "1"}, Filas(pantalla.DataGrid4, 6))
                     pantalla.vendedor.SelectedIndex = 0
                     pantalla.CheckBox1.Checked = False
                     pantalla.Button1.PerformClick()
                     ' Back to showing only what is not invoiced, just bea's top-up 2 of 20.5 is
                     ' left.
                     Assert.Equal("1|20.5", Totales())
                 End Sub)
    End Sub
End Class
