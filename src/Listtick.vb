' Lists top-up records and lets the user total, export or mark them as invoiced. Search hands the
' filters to form1.showgrid4, and the totals are then read from DataGrid4. For each listed ID,
' sacar_totales queries recargas_calrazo13m to count matches and sum saldo_Recargado. Button4 sets
' facturado to '1' on every listed ID and then searches again. All database work goes through the
' shared form1.DBCon, which is closed and reopened for each grid row. The two date boxes are
' filled only from the MC1 and MC2 calendars, as yyyy-MM-dd.
Imports MySql.Data.Types
Imports MySql.Data.MySqlClient
Imports MySql.Data
Public Class Listtick
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        realizar_busqueda()
        form1.insertar_notificacion("Buscada listado de recargas", "0")
    End Sub
    ''' <summary>
    ''' Takes the seller text up to its first space as the user name, so an item "ana 3" gives
    ''' "ana"; with no space, usuario stays Nothing when passed on.
    ''' </summary>
    Public Sub realizar_busqueda()
        Dim i As Integer
        Dim usuario As String
        Dim caracter As String
        Dim longitud As Integer
        longitud = Len(vendedor.SelectedItem.ToString)
        For i = 1 To longitud
            caracter = Mid(vendedor.SelectedItem.ToString, i, 1)
            If caracter = " " Then
                usuario = Mid(vendedor.SelectedItem.ToString, 1, i - 1)
                Exit For
            End If
        Next
        form1.showgrid4(ComboBox1.SelectedIndex, usuarioslistados.SelectedIndex, usuario, CheckBox1.CheckState)
        ' Export is only enabled once a search has run.
        Button2.Enabled = True
        sacar_totales()
    End Sub
    Private Sub fechalistados1_Click(sender As System.Object, e As System.EventArgs) Handles fechalistados1.Click
        ' The calendar is the only way to fill this box, since typing is blocked below.
        MC1.Visible = True
    End Sub

    Private Sub fechalistados1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles fechalistados1.KeyPress
        ' Blanks every typed key so the box can't be edited from the keyboard.
        e.KeyChar = ""
    End Sub

    Private Sub fechalistados1_TextChanged(sender As System.Object, e As System.EventArgs) Handles fechalistados1.TextChanged

    End Sub

    Private Sub fechalistados2_Click(sender As System.Object, e As System.EventArgs) Handles fechalistados2.Click
        MC2.Visible = True
    End Sub

    Private Sub fechalistados2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles fechalistados2.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub usuarioslistados_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles usuarioslistados.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub MC1_DateChanged(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateChanged
        ' DateChanged and DateSelected both write the same format, so browsing or clicking a date
        ' both update the box.
        fechalistados1.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub

    Private Sub MC2_DateChanged(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MC2.DateChanged
        fechalistados2.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub

    Private Sub MC2_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MC2.DateSelected
        fechalistados2.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub

    Private Sub MC2_LostFocus(sender As Object, e As System.EventArgs) Handles MC2.LostFocus
        ' Hides the calendar once the user leaves it.
        MC2.Visible = False
    End Sub

    Private Sub MC1_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateSelected
        fechalistados1.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub

    Private Sub MC1_LostFocus(sender As Object, e As System.EventArgs) Handles MC1.LostFocus
        MC1.Visible = False
    End Sub

    Private Sub ComboBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub listtick_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Starts with the single "Todas las TPV" entry, the same state ComboBox1 index 0 restores.
        usuarioslistados.Items.Clear()
        usuarioslistados.Items.Add("Todas las TPV")
        usuarioslistados.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Counts each matching row and sums saldo_Recargado over all grid IDs. A value that fails to
    ''' add is skipped by the empty Catch, so rows with 5, 10 and one unreadable value give 3 and
    ''' 15.
    ''' </summary>
    Private Sub sacar_totales()
        Dim numerotr As Integer
        Dim totrecargado As Double
        Dim total As Integer = DataGrid4.RowCount
        For i As Integer = 0 To total - 1
            Dim idtick As Object = DataGrid4.Rows(i).Cells.Item(0).Value
            Dim puede As Boolean = True
            ' Closes first so Open doesn't fail on a connection left open by the previous row.
            If Not form1.DBCon Is Nothing Then
                form1.DBCon.Close()
            End If
            Try
                form1.DBCon.Open()
            Catch myerror As MySqlException
                MsgBox(myerror.Message)
                puede = False
            End Try
            ' Leaving here skips writing totti and totr, so the labels keep their earlier values.
            If Not puede Then Exit Sub
            Dim command As New MySqlCommand
            command.Connection = form1.DBCon
            command.CommandText = "SELECT * FROM `recargas_calrazo13m` WHERE `ID`=@id;"
            command.Parameters.AddWithValue("@id", idtick)
            command.CommandType = CommandType.Text
            Dim respuesta As IDataReader
            respuesta = command.ExecuteReader
            While respuesta.Read()
                numerotr = numerotr + 1
                Try
                    totrecargado = totrecargado + respuesta.Item("saldo_Recargado")
                Catch ex As Exception

                End Try
            End While
        Next i
        totti.Text = numerotr
        totr.Text = totrecargado
        form1.DBCon.Close()
    End Sub
    ''' <summary>
    ''' Updates one ID per connection cycle. If an open fails partway, the earlier rows stay marked
    ''' and the rest don't.
    ''' </summary>
    Private Sub marcar_como_facturadas()
        Dim total As Integer = DataGrid4.RowCount
        ' An empty grid returns before the connection is touched.
        If total = 0 Then Exit Sub
        For i As Integer = 0 To total - 1
            Dim idtick As Object = DataGrid4.Rows(i).Cells.Item(0).Value
            Dim puede As Boolean = True
            If Not form1.DBCon Is Nothing Then
                form1.DBCon.Close()
            End If
            Try
                form1.DBCon.Open()
            Catch myerror As MySqlException
                MsgBox(myerror.Message)
                puede = False
            End Try
            If Not puede Then Exit Sub
            Dim command As MySqlCommand
            Dim sql As String
            sql = "update recargas_calrazo13m set facturado = '1' Where ID = @id"
            command = New MySqlCommand
            command.CommandText = sql
            command.Parameters.AddWithValue("@id", idtick)
            command.CommandType = CommandType.Text
            command.Connection = form1.DBCon
            command.ExecuteNonQuery()
            form1.DBCon.Close()
        Next i
        form1.DBCon.Close()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 means all terminals; any other index asks form1 to refill the TPV list for that
        ' choice.
        If ComboBox1.SelectedIndex <> 0 Then
            form1.llenartpv_list(ComboBox1.SelectedIndex)
        Else
            usuarioslistados.Items.Clear()
            usuarioslistados.Items.Add("Todas las TPV")
            usuarioslistados.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        form1.Exportar(DataGrid4)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Marking happens only after a Yes. The search then reruns so the grid and totals reflect
        ' the new state.
        Dim respuesta As MsgBoxResult = MsgBox("¿Esta seguro de que desea marcar todas las recargas de la lista como Facturado?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
        If respuesta = MsgBoxResult.Yes Then
            marcar_como_facturadas()
            realizar_busqueda()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Unbinds the grid before hiding, so a reopened form doesn't show the old list. The form
        ' is hidden, not closed, so other fields keep their values.
        DataGrid4.DataSource = Nothing
        Me.Hide()
    End Sub
End Class
