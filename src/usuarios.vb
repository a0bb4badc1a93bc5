' Manages staff users from a grid: clicking a row stores its id and description, and the add,
' modify and delete actions work from those. Adding opens the alta_usu dialog with its code box
' filled from form1.ultusu. Modifying hands the stored id to list_usu. Deleting confirms, runs a
' parameterized DELETE on the shared form1.DBCon, logs a notification, clears the selection and
' reloads the grid through form1.showgridbus_vend using the search text.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms

Public Class usuarios
    Public reclamado_por As Form = Me
    Public respuesta As String
    ''' <summary>
    ''' Trimmed id of the last clicked row. An empty string means nothing is selected, which the
    ''' modify and delete handlers check. Only a successful delete resets it.
    ''' </summary>
    Public a_modificar As String = ""
    Public desc_a_modificar As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        alta_usu.ncod.Text = form1.ultusu()
        alta_usu.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, Añadir.Click
        alta_usu.ncod.Text = form1.ultusu()
        alta_usu.ShowDialog()
    End Sub

    Sub realizar_busqueda()
        form1.showgridbus_vend(que.Text)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        form1.showgridbus_vend(que.Text)
    End Sub

    Private Sub que_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles que.TextChanged
        ' Reloads the grid on every keystroke, so the search box filters as the user types.
        form1.showgridbus_vend(que.Text)
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Four grid events route here, so any kind of click on a row updates the selection.
    ''' </summary>
    Private Sub DataGrid4_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid4.CellClick, DataGrid4.CellContentClick, DataGrid4.CellContentDoubleClick, DataGrid4.CellDoubleClick
        ' Header clicks give RowIndex -1 and must not change the selection.
        If e.RowIndex < 0 Then Return
        Dim idp As Object
        idp = DataGrid4.Rows.Item(e.RowIndex).Cells(0).Value()
        ' A blank id cell leaves the previous selection in place.
        If idp Is Nothing OrElse idp.ToString = "" Then Return
        ' Str gives a leading space for non-negative numbers (Str(5) is " 5"), which the next line
        ' trims.
        a_modificar = Str(idp)
        a_modificar = a_modificar.Trim
        desc_a_modificar = DataGrid4.Rows.Item(e.RowIndex).Cells(1).Value()
        desc_a_modificar = desc_a_modificar.Trim
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If a_modificar = "" Then
            MsgBox("Seleccione Staff a Modificar")
            Exit Sub
        End If
        ' The code box and timer are set before ShowDialog, which blocks until list_usu closes.
        list_usu.cod.Text = a_modificar
        list_usu.Timer1.Enabled = True
        list_usu.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, Modificar.Click
        If a_modificar = "" Then
            MsgBox("Seleccione Staff a Modificar")
            Exit Sub
        End If
        list_usu.cod.Text = a_modificar
        list_usu.Timer1.Enabled = True
        list_usu.ShowDialog()
    End Sub

    Private Sub Vendedores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, EliminarToolStripMenuItem.Click, Eliminar.Click
        If a_modificar = "" Then
            MsgBox("Seleccione Usuario a Eliminar")
            Exit Sub
        End If

        If MessageBox.Show("¿Desea eliminar al usuario " + desc_a_modificar + " con ID " + a_modificar + " ?", "NorteGuard - Eliminacion de Usuario", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            ' Closes the shared connection first, because Open throws if it is already open.
            If form1.DBCon Is Nothing = False Then form1.DBCon.Close()
            Try
                form1.DBCon.Open()
                Dim queryString As String = "DELETE FROM usuarios WHERE id = @id;"
                Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand()
                myCommand.CommandText = queryString
                myCommand.CommandType = CommandType.Text
                myCommand.Parameters.AddWithValue("@id", a_modificar)
                myCommand.Connection = form1.DBCon
                myCommand.ExecuteNonQuery()
            Catch myerror As MySqlException
                MsgBox(myerror.Message)
                form1.gestion_de_error(myerror.Message)
                ' Finally still closes the connection on this exit, and the notification, reset
                ' and refresh below are skipped.
                Exit Sub
            Finally
                form1.DBCon.Close()
            End Try
            ' This only runs if the delete did not throw, so a failed delete is never logged as done.
            form1.insertar_notificacion("Eliminado usuario : " + desc_a_modificar + " con ID " + a_modificar, "0")
            ' Clearing the id means another delete needs a fresh row click.
            a_modificar = ""

            MsgBox("Datos Eliminado")
            ' Reloads with the current search text so the deleted row disappears from the filtered
            ' view.
            form1.showgridbus_vend(que.Text)
        Else

        End If

    End Sub

    Private Sub ExportarAExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarAExcelToolStripMenuItem.Click, ExportarmeAExcelToolStripMenuItem.Click
        form1.Exportar(DataGrid4)
    End Sub

End Class
