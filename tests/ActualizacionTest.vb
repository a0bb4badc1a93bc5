''' <summary>The update, whose download can't be had here.</summary>
Public Class ActualizacionTest

    <Fact>
    Sub Descarga_fallida_lo_dice_y_deja_el_programa_abierto()
        Ejecutar(Sub()
                     Arrancar()
                     Formas.form1.ActualizacionToolStripMenuItem.PerformClick()
                     Formas.Actualizacion.Button1.PerformClick()
                     ' Exactly one message is allowed, and it must not be the notice about closing
                     ' to install. A failed download must be reported while the program keeps
                     ' running.
                     Assert.Single(Mensajes)
                     Assert.NotEqual("Se va a cerrar la aplicacion para instalar la actualizacion", Mensajes(0))
                     Assert.True(Formas.form1.Visible)
                 End Sub)
    End Sub
End Class
