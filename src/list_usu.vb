''' <summary>
''' Modifies the staff user whose code usuarios puts into cod; usuarios then enables Timer1, which
''' loads that user once the dialog shows.
''' </summary>
Public Class list_usu
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim fila As DataRow = form1.consultar("SELECT usuario, nombre FROM usuarios WHERE id = @id", "@id", cod.Text).Rows(0)
        usuario.Text = fila("usuario")
        nombre.Text = fila("nombre")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If usuario.Text = "" Then
            MsgBox("Introduzca Usuario, por favor")
            Exit Sub
        End If
        form1.ejecutar("UPDATE usuarios SET usuario = @usuario, nombre = @nombre WHERE id = @id",
                       "@id", cod.Text, "@usuario", usuario.Text, "@nombre", nombre.Text)
        form1.insertar_notificacion("Modificado usuario : " & usuario.Text & " con ID " & cod.Text, "0")
        form1.showgridbus_vend(usuarios.que.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
