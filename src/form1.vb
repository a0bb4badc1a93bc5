Imports MySql.Data.MySqlClient

''' <summary>
''' Main window: its menu opens every screen, and it holds the shared connection and the work the
''' screens hand to it.
''' </summary>
Public Class form1
    ' Plain http://, so that the http_proxy of this machine can answer for the licence server.
    Const URL_TEST_LICENCIA As String = "http://licencias.velnenix.example/test_licencia.php"
    Const URL_EXISTE_LICENCIA As String = "http://licencias.velnenix.example/existe_licencia.php"
    Const SQL_LOCALES As String = "SELECT descripcion FROM locales ORDER BY ID"
    Const ENTRE_FECHAS As String = " (@desde = '' OR DATE(fecha) >= @desde) AND (@hasta = '' OR DATE(fecha) <= @hasta)"

    Public DBCon As New MySqlConnection("server=" & My.Settings.ip_servidor_principal & ";port=" & My.Settings.port_servidor_principal &
        ";user id=" & My.Settings.usuario_principal & ";password=" & My.Settings.pass_servidor_principal & ";database=" & My.Settings.n_bd)

    ''' <summary>
    ''' The licence gate: a registered copy or a trial of at most 30 days goes on; otherwise the
    ''' registration is shown, and the program ends unless it leaves the licence in force.
    ''' </summary>
    Private Sub form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If licencia_en_vigor() Then Exit Sub
        If My.Settings.prueba <> "1" Then
            registro.ShowDialog()
        Else
            MsgBox("El periodo de prueba de 30 dias ha finalizado.", MsgBoxStyle.Exclamation)
            reg_online.Button3.Enabled = False
            reg_online.ShowDialog()
        End If
        ' Mono leaves this window disabled when a dialog ends by hiding itself, as registro does.
        Enabled = True
        If Not licencia_en_vigor() Then salir()
    End Sub

    Function licencia_en_vigor() As Boolean
        Return My.Settings.registrado = "1" OrElse (My.Settings.prueba = "1" AndAlso DateDiff(DateInterval.Day, CDate(My.Settings.f_prueba), Now) <= 30)
    End Function

    Public Sub salir()
        Application.Exit()
    End Sub

    Private Sub form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        salir()
    End Sub

    ''' <summary>
    ''' Opens DBCon anew and gives a command on it; valores holds each parameter's name, then its
    ''' value.
    ''' </summary>
    Function comando(ByVal sql As String, ByVal ParamArray valores() As Object) As MySqlCommand
        DBCon.Close()
        DBCon.Open()
        Dim command As New MySqlCommand(sql, DBCon)
        For i As Integer = 0 To valores.Length - 1 Step 2
            command.Parameters.AddWithValue(valores(i), valores(i + 1))
        Next
        Return command
    End Function

    Friend Sub ejecutar(ByVal sql As String, ByVal ParamArray valores() As Object)
        comando(sql, valores).ExecuteNonQuery()
        DBCon.Close()
    End Sub

    Friend Function consultar(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim tabla As New DataTable
        Dim adaptador As New MySqlDataAdapter(comando(sql, valores))
        adaptador.Fill(tabla)
        DBCon.Close()
        Return tabla
    End Function

    Function siguiente_codigo(ByVal tabla As String) As String
        Return consultar("SELECT IFNULL(MAX(ID), 0) + 1 FROM " & tabla).Rows(0)(0).ToString
    End Function

    ''' <summary>
    ''' Puts primera first, then the first column of each row, so that a row's list index is its
    ''' place in the query (for the locales in ID order, its N_Local).
    ''' </summary>
    Sub llenar_lista(ByVal lista As ComboBox, ByVal primera As String, ByVal sql As String, ByVal ParamArray valores() As Object)
        lista.Items.Clear()
        lista.Items.Add(primera)
        For Each fila As DataRow In consultar(sql, valores).Rows
            lista.Items.Add(fila(0))
        Next
        lista.SelectedIndex = 0
    End Sub

    Private Sub LocalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalesToolStripMenuItem.Click
        showgridlocales()
        locales.Show()
    End Sub

    Private Sub TPVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TPVToolStripMenuItem.Click
        llenar_lista(tpvs.depsecn, "Seleccione Local", SQL_LOCALES)
        llenar_lista(tpvs.depsec, "Seleccione Local", SQL_LOCALES)
        tpvs.codseccion.Text = ulttpv()
        tpvs.Show()
    End Sub

    Private Sub UsuariosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsuariosToolStripMenuItem.Click
        showgridbus_vend(usuarios.que.Text)
        usuarios.Show()
    End Sub

    Private Sub ListadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListadoToolStripMenuItem.Click
        llenar_lista(Listtick.ComboBox1, "Todos los locales", SQL_LOCALES)
        llenar_lista(Listtick.vendedor, "Todos", "SELECT CONCAT(usuario, ' ', nombre) FROM usuarios ORDER BY id")
        Listtick.Show()
    End Sub

    Private Sub NotificacionesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotificacionesToolStripMenuItem.Click
        notificaciones.Show()
    End Sub

    Private Sub ActualizacionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActualizacionToolStripMenuItem.Click
        Actualizacion.Show()
    End Sub

    Private Sub SalirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalirToolStripMenuItem.Click
        salir()
    End Sub

    Sub showgridlocales()
        locales.DataGrid2.DataSource = consultar("SELECT ID, descripcion, Cod_Inst, Key_mifare FROM locales ORDER BY ID")
    End Sub

    Public Sub nuevolocal()
        ejecutar("INSERT INTO locales (descripcion, Cod_Inst, Key_mifare) VALUES (@descripcion, @cod_inst, @key)",
                 "@descripcion", locales.descdepartamento.Text, "@cod_inst", locales.C_INST.Text, "@key", locales.K_MIFARE.Text)
        showgridlocales()
    End Sub

    Public Sub guardarlocal()
        ejecutar("UPDATE locales SET descripcion = @descripcion, Cod_Inst = @cod_inst, Key_mifare = @key WHERE ID = @id",
                 "@descripcion", locales.descdepartamenton.Text, "@cod_inst", locales.C_INSTM.Text, "@key", locales.K_MIFM.Text,
                 "@id", locales.coddepartamenton.Text)
        showgridlocales()
    End Sub

    ''' <summary>
    ''' Lists the TPVs of the local chosen in depsec, or all of them at index 0.
    ''' </summary>
    Public Sub showgridtpv()
        tpvs.DataGrid3.DataSource = consultar("SELECT ID, N_Local, descripcion FROM tpv WHERE @local = 0 OR N_Local = @local ORDER BY ID",
                                              "@local", tpvs.depsec.SelectedIndex)
    End Sub

    Public Sub nuevatpv()
        ejecutar("INSERT INTO tpv (N_Local, descripcion) VALUES (@local, @descripcion)",
                 "@local", tpvs.depsec.SelectedIndex, "@descripcion", tpvs.descseccion.Text)
    End Sub

    Public Sub guardartpv()
        ejecutar("UPDATE tpv SET N_Local = @local, descripcion = @descripcion WHERE ID = @id",
                 "@local", tpvs.depsecn.SelectedIndex, "@descripcion", tpvs.descseccionn.Text, "@id", tpvs.codseccionn.Text)
    End Sub

    Public Function ulttpv() As String
        Return siguiente_codigo("tpv")
    End Function

    Public Sub showgridbus_vend(ByVal texto As String)
        usuarios.DataGrid4.DataSource = consultar("SELECT id, nombre, usuario FROM usuarios WHERE usuario LIKE @texto OR nombre LIKE @texto ORDER BY id",
                                                  "@texto", "%" & texto & "%")
    End Sub

    Public Function ultusu() As String
        Return siguiente_codigo("usuarios")
    End Function

    Public Sub llenartpv_list(ByVal local As Integer)
        llenar_lista(Listtick.usuarioslistados, "Todas las TPV", "SELECT descripcion FROM tpv WHERE N_Local = @local ORDER BY ID", "@local", local)
    End Sub

    ''' <summary>
    ''' Lists the top-ups between the chosen dates, of local and tpv unless 0, of usuario unless
    ''' Nothing, and only those not invoiced unless facturadas is 1.
    ''' </summary>
    Public Sub showgrid4(ByVal local As Integer, ByVal tpv As Integer, ByVal usuario As String, ByVal facturadas As Integer)
        Listtick.DataGrid4.DataSource = consultar("SELECT ID, fecha, N_Local, N_TPV, usuario, saldo_Recargado, facturado FROM recargas_calrazo13m WHERE" &
            ENTRE_FECHAS & " AND (@local = 0 OR N_Local = @local) AND (@tpv = 0 OR N_TPV = @tpv) AND (@usuario = '' OR usuario = @usuario)" &
            " AND (@facturadas = 1 OR facturado = '0') ORDER BY fecha, ID",
            "@desde", Listtick.fechalistados1.Text, "@hasta", Listtick.fechalistados2.Text, "@local", local, "@tpv", tpv,
            "@usuario", usuario & "", "@facturadas", facturadas)
    End Sub

    Public Sub insertar_notificacion(ByVal texto As String, ByVal tipo As String)
        ejecutar("INSERT INTO notificaciones (fecha, texto, tipo) VALUES (NOW(), @texto, @tipo)", "@texto", texto, "@tipo", tipo)
    End Sub

    Public Sub gestion_de_error(ByVal mensaje As String)
        ' With the server out of reach the error is only shown, as it can't be recorded.
        Try
            insertar_notificacion(mensaje, "1")
        Catch ex As MySqlException
        End Try
    End Sub

    Public Sub show_notificaciones()
        notificaciones.Datagrid1.DataSource = consultar("SELECT ID, fecha, texto, tipo FROM notificaciones WHERE texto LIKE @que AND" & ENTRE_FECHAS &
            If(notificaciones.CheckBox1.Checked, " ORDER BY fecha DESC, ID DESC", " ORDER BY fecha, ID"),
            "@que", notificaciones.que.Text & "%", "@desde", notificaciones.fechalistados1.Text, "@hasta", notificaciones.fechalistados2.Text)
    End Sub

    ''' <summary>
    ''' Copies the grid, header row first, into a new Excel workbook and shows it.
    ''' </summary>
    Public Sub Exportar(ByVal grid As DataGridView)
        Dim excel As Object = CreateObject("Excel.Application")
        Dim hoja As Object = excel.Workbooks.Add().ActiveSheet
        For columna As Integer = 0 To grid.Columns.Count - 1
            hoja.Cells(1, columna + 1).Value = grid.Columns(columna).HeaderText
            For fila As Integer = 0 To grid.Rows.Count - 1
                hoja.Cells(fila + 2, columna + 1).Value = grid.Rows(fila).Cells(columna).Value
            Next
        Next
        excel.Visible = True
    End Sub

    Function preguntar_licencia(ByVal url As String, ByVal ParamArray campos() As String) As String
        For i As Integer = 0 To campos.Length - 1 Step 2
            url &= If(i = 0, "?", "&") & campos(i) & "=" & Uri.EscapeDataString(campos(i + 1))
        Next
        Return New System.Net.WebClient().DownloadString(url)
    End Function

    ''' <summary>
    ''' The licence server's reply: a 3-character code ("601" accepted), "-", then its message;
    ''' with no answer, code 600 and the reason.
    ''' </summary>
    Public Function TEST_licencia(ByVal usuario As String, ByVal password As String, ByVal n_serie As String) As String
        Try
            Return preguntar_licencia(URL_TEST_LICENCIA, "usuario", usuario, "password", password, "n_serie", n_serie)
        Catch ex As Exception
            Return "600-" & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' True when the licence server knows this licence; its serial number ("601-" and the
    ''' serial) then goes into registro.Label9.
    ''' </summary>
    Public Function EXISTE_licencia(ByVal maquina As String, ByVal n_serie As String, ByVal email As String, ByVal empresa As String) As Boolean
        Try
            Dim respuesta As String = preguntar_licencia(URL_EXISTE_LICENCIA, "maquina", maquina, "n_serie", n_serie, "email", email, "empresa", empresa)
            If Mid(respuesta, 1, 3) <> "601" Then Return False
            registro.Label9.Text = Mid(respuesta, 5)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub VolumeSerialNumber()
        Dim fso As Object = CreateObject("Scripting.FileSystemObject")
        registro.nmaquina.Text = fso.GetDrive(Environ("SystemDrive")).SerialNumber
    End Sub

    Public Sub insertar_Configuracion(ByVal nombre As String, ByVal valor As String, ByVal reemplazar As Boolean)
        ejecutar(If(reemplazar, "REPLACE", "INSERT IGNORE") & " INTO configuracion (nombre, valor) VALUES (@nombre, @valor)",
                 "@nombre", nombre, "@valor", valor)
    End Sub
End Class
