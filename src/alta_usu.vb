''' <summary>
''' Adds a staff user under the code that usuarios puts into ncod before showing this dialog.
''' </summary>
Public Class alta_usu
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If usuario.Text = "" Then
            MsgBox("Introduzca Usuario, por favor")
            Exit Sub
        End If
        form1.ejecutar("INSERT INTO usuarios (id, usuario, nombre) VALUES (@id, @usuario, @nombre)",
                       "@id", ncod.Text, "@usuario", usuario.Text, "@nombre", nombre.Text)
        form1.insertar_notificacion("Añadido usuario : " & usuario.Text & " con ID " & ncod.Text, "0")
        form1.showgridbus_vend(usuarios.que.Text)
        usuario.Text = ""
        nombre.Text = ""
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
