''' <summary>The start, the licence gate, the trial and the activation refused.</summary>
Public Class LicenciaTest

    <Fact>
    Sub Arranque_abre_la_ventana_principal_con_la_base_de_datos()
        Ejecutar(Sub()
                     Terminar()
                     Arrancar()
                     Formas.form1.DBCon.Open()
                     Assert.Equal(ConnectionState.Open, Formas.form1.DBCon.State)
                     Formas.form1.DBCon.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Primer_arranque_pide_registro_y_la_prueba_abre_la_ventana_principal()
        Ejecutar(Sub()
                     Vaciar()
                     Terminar()
                     ' With both flags empty, licencia_en_vigor is false and prueba is not "1". So
                     ' form1_Load takes the registro branch, not the expired-trial one.
                     Ajustes.prueba = ""
                     Ajustes.registrado = ""
                     Dim maquina As String = Nothing
                     Cuando(Function() Formas.registro.Visible, Sub()
                                                                   maquina = Formas.registro.nmaquina.Text
                                                                   Formas.registro.email.Text = ""
                                                                   ' The first click, with no email, must give only the
                                                                   ' warning. The second click starts the trial, as the
                                                                   ' second expected message shows.
                                                                   Formas.registro.Button3.PerformClick()
                                                                   Formas.registro.email.Text = "ana@velveza.example"
                                                                   Formas.registro.Button3.PerformClick()
                                                               End Sub)
                     Formas.form1.Show()
                     Esperar(Function() Formas.form1.Visible)
                     Assert.Matches("^-?\d+$", maquina)
                     Assert.Equal({"Introduzca email, por favor.", "Dispone de 30 dias de prueba. Por favor reinicie la aplicación."}, Mensajes)
                     ' This checks the explicit Enabled = True in form1_Load, which undoes Mono
                     ' leaving the window disabled once registro hides itself.
                     Assert.True(Formas.form1.Enabled)
                     Assert.Equal("1", Ajustes.prueba)
                     Assert.Equal("ana@velveza.example", Ajustes.Email)
                     ' The registro trial stores three configuracion entries, compared here in
                     ' name order.
                     Assert.Equal(New String() {"empre.dp", "f_p.dp", "pru.dp"}, Sql("SELECT nombre FROM configuracion ORDER BY nombre").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))

                     ' The next start goes straight to the main window.
                     Terminar()
                     ' prueba is now "1" and the trial has just begun, so DateDiff is 0 days,
                     ' within 30. form1_Load returns on its first check and registro stays hidden.
                     Formas.form1.Show()
                     Assert.True(Formas.form1.Visible)
                     Assert.False(Formas.registro.Visible)
                 End Sub)
    End Sub

    <Fact>
    Sub Prueba_caducada_muestra_reg_online_sin_prueba_y_el_servidor_rechaza_la_licencia()
        Ejecutar(Sub()
                     Arrancar()
                     Terminar()
                     ' Going 31 days back makes DateDiff(Day) 31, one past the 30 that
                     ' licencia_en_vigor allows. Exactly 30 days would still pass.
                     Ajustes.f_prueba = Now.Date.AddDays(-31)
                     Dim pruebaActiva As Boolean = True
                     Cuando(Function() Formas.reg_online.Visible, Sub()
                                                                     pruebaActiva = Formas.reg_online.Button3.Enabled
                                                                     Formas.reg_online.usuario.Text = "ana"
                                                                     Formas.reg_online.password.Text = "secreta"
                                                                     Formas.reg_online.n_serie.Text = "1234"
                                                                     Formas.reg_online.Button1.PerformClick()
                                                                     Formas.reg_online.Button2.PerformClick()
                                                                 End Sub)
                     Formas.form1.Show()
                     Esperar(Function() Not Formas.reg_online.Visible)
                     Assert.False(pruebaActiva)
                     Assert.Equal({"El periodo de prueba de 30 dias ha finalizado.", "Licencia no valida."}, Mensajes)
                     Assert.NotEqual("1", Ajustes.registrado)
                     ' The licence is still not in force after reg_online closes, so form1_Load
                     ' calls salir and the main window never becomes visible.
                     Assert.False(Formas.form1.Visible)
                 End Sub)
    End Sub

    <Fact>
    Sub Activar_en_registro_es_rechazado_por_el_servidor()
        Ejecutar(Sub()
                     Dim pantalla = Formas.registro
                     pantalla.Show()
                     pantalla.email.Text = "ana@velveza.example"
                     pantalla.registradoa.Text = "Empresa"
                     pantalla.nserie.Text = "CALRAZO-GES-1234"
                     pantalla.Button1.PerformClick()
                     Assert.StartsWith("Por favor revise los datos", Mensajes.Single())
                     Assert.NotEqual("1", Ajustes.registrado)
                     pantalla.Hide()
                 End Sub)
    End Sub

    <Fact>
    Sub Prueba_desde_reg_online_guarda_ajustes_y_configuracion()
        Ejecutar(Sub()
                     Vaciar()
                     Ajustes.prueba = ""
                     Dim pantalla = Formas.reg_online
                     pantalla.Show()
                     pantalla.usuario.Text = ""
                     pantalla.Button3.PerformClick()
                     pantalla.usuario.Text = "ana"
                     pantalla.Button3.PerformClick()
                     Assert.Equal({"Introduzca usuario, por favor.", "Dispone de 30 dias de prueba. Reinicie la aplicacion"}, Mensajes)
                     Assert.Equal("1", Ajustes.prueba)
                     Assert.Equal(Now.Date, CDate(Ajustes.f_prueba))
                     ' Unlike the registro trial, this one also stores maq.dp and names its
                     ' company entry emp.dp instead of empre.dp.
                     Assert.Equal(New String() {"emp.dp", "f_p.dp", "maq.dp", "pru.dp"}, Sql("SELECT nombre FROM configuracion ORDER BY nombre").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
                     pantalla.Close()
                 End Sub)
    End Sub
End Class
