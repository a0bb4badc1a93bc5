''' <summary>
''' Form for adding and editing "locales" records through two sets of fields: new-entry fields (cod,
''' descdepartamento, C_INST, K_MIFARE) and edit fields filled from the row clicked in DataGrid2.
''' Clicking a row reads that record through the shared form1.DBCon connection. The connection is
''' closed first, then reopened, and closed again once the read ends. The save button is enabled
''' only after a row has loaded. Saving and inserting are done by form1.guardarlocal and
''' form1.nuevolocal, which are called only when the matching description box is not empty.
''' </summary>
Public Class locales
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an empty description blocks insertion; the code and key fields are not checked
        ' here.
        If descdepartamento.Text = "" Then
            MsgBox("Introduzca Descripcion del Local, por favor")
        Else
            form1.nuevolocal()
            ' After nuevolocal returns, the entry fields are reset, and C_INST and K_MIFARE get
            ' the same defaults that the edit fields get on a row click.
            cod.Text = ""
            descdepartamento.Text = ""
            C_INST.Text = "0000"
            K_MIFARE.Text = "FFFFFFFFFFFF"
        End If
    End Sub

    ''' <summary>
    ''' Loads the row on CellClick, CellContentClick, CellDoubleClick and CellContentDoubleClick.
    ''' Clicking a cell's content raises both CellClick and CellContentClick, so the row loads twice.
    ''' </summary>
    Private Sub DataGrid2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid2.CellClick, DataGrid2.CellContentClick, DataGrid2.CellContentDoubleClick, DataGrid2.CellDoubleClick
        ' A header click gives RowIndex -1, so it is ignored.
        If e.RowIndex >= 0 Then
            Dim row As DataGridViewRow
            row = Me.DataGrid2.Rows(e.RowIndex)
            Dim id_local As Object = row.Cells(0).Value
            Dim Abierto As Boolean = True
            ' Any earlier use of the shared connection is closed so that Open starts from a closed
            ' state.
            If Not form1.DBCon Is Nothing Then
                form1.DBCon.Close()
            End If

            Try
                form1.DBCon.Open()

                ' Defaults are set before the query, so they stay in place if no row matches or a
                ' column fails to read.
                C_INSTM.Text = "0000"
                K_MIFM.Text = "FFFFFFFFFFFF"


            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(myerror.Message)
                Abierto = False
            End Try
            If Not Abierto Then Exit Sub
            Dim consulta As New MySql.Data.MySqlClient.MySqlCommand


            consulta.Connection = form1.DBCon

            consulta.CommandText = "SELECT * FROM `locales` WHERE `ID`=@id;"
            ' Str turns the cell value into text, so the ID parameter is sent as a string.
            consulta.Parameters.AddWithValue("@id", Str(id_local))

            consulta.CommandType = CommandType.Text
            Dim reader As IDataReader

            Try
                reader = consulta.ExecuteReader()
                While reader.Read()
                    Try
                        coddepartamenton.Text = reader("ID")
                        descdepartamenton.Text = reader("descripcion")
                        C_INSTM.Text = reader("Cod_Inst")
                        K_MIFM.Text = reader("Key_mifare")
                        ' The save button becomes usable only once a row's fields have been read.
                        guardep.Enabled = True
                    Catch myerror As Exception
                        MessageBox.Show(myerror.Message)
                        ' This path closes the connection and returns, so the close after the loop
                        ' is skipped.
                        form1.DBCon.Close()
                        Return
                    End Try

                End While
            Catch myerror As Exception
                MessageBox.Show(myerror.Message)
            End Try
            form1.DBCon.Close()
        End If
    End Sub

    Private Sub guardep_Click(sender As Object, e As EventArgs) Handles guardep.Click
        If descdepartamenton.Text = "" Then
            MsgBox("Introduzca Descripcion del Local, por favor")
        Else
            form1.guardarlocal()
        End If
    End Sub

    Private Sub locales_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hide keeps the form instance and its field values for the next time it is shown.
        Hide()


    End Sub

    Private Sub coddepartamento_TextChanged(sender As Object, e As EventArgs) Handles cod.TextChanged

    End Sub

    Private Sub descdepartamento_TextChanged(sender As Object, e As EventArgs) Handles descdepartamento.TextChanged

    End Sub

    Private Sub coddepartamenton_TextChanged(sender As Object, e As EventArgs) Handles coddepartamenton.TextChanged

    End Sub

    Private Sub descdepartamenton_TextChanged(sender As Object, e As EventArgs) Handles descdepartamenton.TextChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
