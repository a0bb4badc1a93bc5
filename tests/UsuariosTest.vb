''' <summary>The Usuarios screen and its dialogs alta_usu and list_usu.</summary>
Public Class UsuariosTest

    ''' <summary>
    ''' The answer is queued with Cuando before the click, because the click opens alta_usu modally
    ''' and returns only once the dialog closes. The queued action runs inside that dialog's loop.
    ''' </summary>
    Sub Alta(usuario As String, nombre As String, anadir As ToolStripItem)
        Cuando(Function() Formas.alta_usu.Visible, Sub()
                                                      Formas.alta_usu.usuario.Text = usuario
                                                      Formas.alta_usu.nombre.Text = nombre
                                                      Formas.alta_usu.Button1.PerformClick()
                                                  End Sub)
        anadir.PerformClick()
    End Sub

    <Fact>
    Sub Anadir_buscar_y_exportar()
        Ejecutar(Sub()
                     Vaciar()
                     Arrancar()
                     Formas.form1.UsuariosToolStripMenuItem.PerformClick()
                     Dim pantalla = Formas.usuarios
                     Dim codigos As New List(Of String)
                     ' In the first dialog, Button1 is clicked with empty fields, which yields the
                     ' one message checked below. Button2 then leaves without saving.
                     Cuando(Function() Formas.alta_usu.Visible, Sub()
                                                                   codigos.Add(Formas.alta_usu.ncod.Text)
                                                                   Formas.alta_usu.Button1.PerformClick()
                                                                   Formas.alta_usu.Button2.PerformClick()
                                                               End Sub)
                     pantalla.Button1.PerformClick()
                     Assert.Equal({"Introduzca Usuario, por favor"}, Mensajes)
                     Alta("ana", "Ana Ruiz", pantalla.ToolStripMenuItem1)
                     ' This is queued before Alta's own action, so both are posted in the same
                     ' tick and this one runs first. It reads ncod before the save.
                     Cuando(Function() Formas.alta_usu.Visible, Sub() codigos.Add(Formas.alta_usu.ncod.Text))
                     Alta("bea", "Bea Gil", pantalla.Añadir)
                     ' The code shown is the next one to be saved. It is 1 while nothing is saved,
                     ' and 2 once ana has been saved as 1, so the dialog opened from
                     ' ToolStripMenuItem1 records nothing here.
                     Assert.Equal({"1", "2"}, codigos)
                     ' The default desde of 1 skips the id column, leaving nombre|usuario.
                     Assert.Equal({"Ana Ruiz|ana", "Bea Gil|bea"}, Filas(pantalla.DataGrid4))

                     ' Typing alone filters the grid, with no search click. The lower-case "gil"
                     ' still matches "Bea Gil".
                     pantalla.que.Text = "gil"
                     Assert.Equal({"Bea Gil|bea"}, Filas(pantalla.DataGrid4))
                     ' The export holds only the filtered row, and it includes the id column that
                     ' the grid's check skipped.
                     Assert.Equal({"id" & vbTab & "nombre" & vbTab & "usuario", "2" & vbTab & "Bea Gil" & vbTab & "bea"},
                                  Exportado(Sub() pantalla.ExportarAExcelToolStripMenuItem.PerformClick()))
                 End Sub)
    End Sub

    <Fact>
    Sub Modificar_el_seleccionado()
        Ejecutar(Sub()
                     Vaciar()
                     Sql("INSERT INTO usuarios (usuario, nombre) VALUES ('ana', 'Ana Ruiz'), ('bea', 'Bea Gil')")
                     Arrancar()
                     Formas.form1.UsuariosToolStripMenuItem.PerformClick()
                     Dim pantalla = Formas.usuarios
                     ' With nothing selected, Button2 only warns.
                     pantalla.Button2.PerformClick()
                     Assert.Equal({"Seleccione Staff a Modificar"}, Mensajes)
                     ' Row index 1 is bea, whose id is 2 after the truncate.
                     ClicCelda(pantalla.DataGrid4, 1)
                     Dim cargado As String = Nothing
                     ' Waiting for usuario to be non-empty, and not only for the window to be
                     ' visible, ensures the selected record has loaded before it is read and
                     ' changed.
                     Cuando(Function() Formas.list_usu.Visible AndAlso Formas.list_usu.usuario.Text <> "", Sub()
                                                                                                             cargado = Formas.list_usu.cod.Text & "|" & Formas.list_usu.nombre.Text
                                                                                                             Formas.list_usu.nombre.Text = "Beatriz Gil"
                                                                                                             Formas.list_usu.Button1.PerformClick()
                                                                                                         End Sub)
                     pantalla.Modificar.PerformClick()
                     Assert.Equal("2|Bea Gil", cargado)
                     Assert.Equal({"Ana Ruiz|ana", "Beatriz Gil|bea"}, Filas(pantalla.DataGrid4))
                 End Sub)
    End Sub

    <Fact>
    Sub Eliminar_con_el_boton_y_con_el_menu()
        Ejecutar(Sub()
                     Vaciar()
                     Sql("INSERT INTO usuarios (usuario, nombre) VALUES ('ana', 'Ana Ruiz'), ('bea', 'Bea Gil'), ('eva', 'Eva Sanz')")
                     Arrancar()
                     Formas.form1.UsuariosToolStripMenuItem.PerformClick()
                     Dim pantalla = Formas.usuarios
                     ClicCelda(pantalla.DataGrid4, 0)
                     ' Answering No leaves ana in place. The second click is answered Yes and
                     ' deletes her.
                     Respuesta = DialogResult.No
                     pantalla.Button3.PerformClick()
                     Respuesta = DialogResult.Yes
                     pantalla.Button3.PerformClick()
                     Assert.Equal({"Bea Gil|bea", "Eva Sanz|eva"}, Filas(pantalla.DataGrid4))
                     ' After ana is deleted, row index 1 is eva.
                     ClicCelda(pantalla.DataGrid4, 1)
                     pantalla.EliminarToolStripMenuItem.PerformClick()
                     Assert.Equal({"Bea Gil|bea"}, Filas(pantalla.DataGrid4))
                     ' This is the fourth recorded message. It names Eva with ID 3, because the
                     ' truncate made the three inserts take IDs 1 to 3.
                     Assert.Equal("¿Desea eliminar al usuario Eva Sanz con ID 3 ?", Mensajes(3))
                 End Sub)
    End Sub
End Class
