' Maintains the terminal records in the MySQL table `tpv` through form1's helpers and its shared
' DBCon connection. Adding and saving delegate to form1, and each is followed by a notification
' and a grid refresh. A grid click loads one row by ID into a second set of edit fields and
' enables the save button.
Imports MySql.Data.MySqlClient

Public Class tpvs
    Private Sub depsec_KeyPress(sender As Object, e As KeyPressEventArgs) Handles depsec.KeyPress
        ' Replaces each typed key with an empty character, so the local can only be changed by
        ' picking from the list.
        e.KeyChar = ""
    End Sub

    Private Sub depsec_SelectedIndexChanged(sender As Object, e As EventArgs) Handles depsec.SelectedIndexChanged
        form1.showgridtpv()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Index 0 counts as no local chosen.
        If depsec.SelectedIndex = 0 Then
            MsgBox("Seleccione Local, por favor")
            Exit Sub
        End If
        If descseccion.Text = "" Then
            MsgBox("Introduzca Descripccion de la TPV, por favor")
            Exit Sub
        End If
        ' The description is kept here because the field is cleared before the notification text
        ' is built.
        Dim nuevaDescripcion As String = descseccion.Text
        form1.nuevatpv()
        ' The fields are cleared only after form1.nuevatpv has run.
        codseccion.Text = ""
        descseccion.Text = ""
        form1.showgridtpv()
        form1.insertar_notificacion("Añadida nueva tpv " & nuevaDescripcion, "0")
        Label10.Visible = False
        ' Refills the code box with the value returned by form1.ulttpv once the new row is stored.
        codseccion.Text = form1.ulttpv()
    End Sub

    ''' <summary>
    ''' Loads the clicked or double-clicked terminal into the edit fields, looking it up by the ID
    ''' in the first grid column.
    ''' </summary>
    Private Sub DataGrid3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid3.CellContentClick, DataGrid3.CellContentDoubleClick, DataGrid3.CellDoubleClick
        ' A negative row index means the header was clicked, which has no ID.
        If e.RowIndex < 0 Then Exit Sub

        Dim selectedVal As Object = DataGrid3.Rows(e.RowIndex).Cells(0).Value

        Dim working As Boolean = True
        '////sql conect
        If form1.DBCon IsNot Nothing Then
            ' The shared connection is closed before being reopened, so the query starts on a
            ' freshly opened connection.
            form1.DBCon.Close()
        End If

        Try
            form1.DBCon.Open()
        Catch myerror As MySqlException
            MsgBox(myerror.Message)
            form1.gestion_de_error(myerror.Message)
            working = False
        End Try
        If Not working Then Exit Sub
        Dim command As New MySqlCommand
        command.Connection = form1.DBCon
        command.CommandText = "SELECT * FROM `tpv` WHERE `ID`=@id;"
        command.Parameters.AddWithValue("@id", Str(selectedVal))
        command.CommandType = CommandType.Text
        Try
            Dim r As IDataReader = command.ExecuteReader()
            While r.Read
                Try
                    codseccionn.Text = r!ID
                    ' The stored local number is used directly as the combo index, so local 3
                    ' selects item 3.
                    depsecn.SelectedIndex = Val(r!N_Local)
                    descseccionn.Text = r!descripcion

                    ' Saving stays disabled until a row has been loaded into these fields.
                    guarsec.Enabled = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    form1.gestion_de_error(ex.Message)
                    form1.DBCon.Close()
                    ' The final Close below is skipped by this Return, so the connection is closed
                    ' here first.
                    Return
                End Try
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            form1.gestion_de_error(ex.Message)
        End Try
        form1.DBCon.Close()
    End Sub

    Private Sub ComboBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles depsecn.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles depsecn.SelectedIndexChanged

    End Sub

    Private Sub guarsec_Click(sender As Object, e As EventArgs) Handles guarsec.Click
        If descseccionn.Text = "" Then
            MsgBox("Introduzca Descripccion de la TPV, por favor")
            Exit Sub
        End If
        form1.guardartpv()


        form1.insertar_notificacion("Modificada TPV " & descseccionn.Text, "0")
        form1.showgridtpv()

    End Sub

    Private Sub tpvs_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The form is hidden rather than closed, so the instance and its field values survive.
        Me.Hide()
    End Sub
End Class
