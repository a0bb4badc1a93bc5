Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test's steps on one thread of forms, answers message boxes as a person would, and
''' carries out steps that wait for a dialog inside its modal loop.
''' </summary>
Module Pantalla
    Public ReadOnly Mensajes As New List(Of String)
    Public Respuesta As DialogResult
    Private ReadOnly pendientes As New List(Of KeyValuePair(Of Func(Of Boolean), Action))
    Private ReadOnly cola As New BlockingCollection(Of Action)
    Private hilo As Thread
    Private reloj As Windows.Forms.Timer
    Private ancla As Control
    Private falloPendiente As Exception
    Private plazo As Date

    Public ReadOnly Property Formas As VelveZa.My.MyProject.MyForms
        Get
            Return VelveZa.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Ajustes As VelveZa.My.MySettings
        Get
            Return VelveZa.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Runs pasos on the forms' thread with the test database and waits for it.</summary>
    Sub Ejecutar(pasos As Action)
        If hilo Is Nothing Then
            hilo = New Thread(Sub()
                                  ancla = New Control
                                  ancla.CreateControl()
                                  reloj = New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                  AddHandler reloj.Tick, AddressOf Atender
                                  For Each paso In cola.GetConsumingEnumerable()
                                      paso()
                                  Next
                              End Sub)
            hilo.SetApartmentState(ApartmentState.STA)
            hilo.IsBackground = True
            hilo.Start()
        End If
        Dim fallo As Exception = Nothing
        Using hecho As New ManualResetEventSlim
            cola.Add(Sub()
                         Mensajes.Clear()
                         Respuesta = DialogResult.Yes
                         falloPendiente = Nothing
                         plazo = Now.AddSeconds(60)
                         Ajustes.n_bd = "velveza_test"
                         Try
                             pasos()
                             Application.DoEvents()
                             If falloPendiente IsNot Nothing Then Throw falloPendiente
                         Catch ex As Exception
                             fallo = ex
                         End Try
                         ' Each test ends the program, so that the next one starts from new windows.
                         Application.Exit()
                         TomarSalida()
                         pendientes.Clear()
                         hecho.Set()
                     End Sub)
            hecho.Wait()
        End Using
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
    End Sub

    ''' <summary>
    ''' Takes the quit messages that Application.Exit (the program's salir) leaves for this
    ''' thread, each of which would otherwise end the next loop at once.
    ''' </summary>
    Sub TomarSalida()
        Dim cerrada As Boolean
        Do Until cerrada
            Dim vacia As New Form With {.ShowInTaskbar = False}
            Cuando(Function() vacia.Visible, Sub()
                                                 cerrada = True
                                                 vacia.Close()
                                             End Sub)
            Application.Run(vacia)
        Loop
    End Sub

    ''' <summary>Closes the main window, which ends the program.</summary>
    Sub Terminar()
        Formas.form1.Close()
        TomarSalida()
    End Sub

    ''' <summary>Carries out accion inside whatever loop runs once cuando holds.</summary>
    Sub Cuando(cuando As Func(Of Boolean), accion As Action)
        pendientes.Add(New KeyValuePair(Of Func(Of Boolean), Action)(cuando, accion))
    End Sub

    ''' <summary>Lets the forms' loops run until hecho holds, failing after ten seconds.</summary>
    Sub Esperar(hecho As Func(Of Boolean))
        Dim limite As Date = Now.AddSeconds(10)
        Do Until hecho()
            If falloPendiente IsNot Nothing Then Throw falloPendiente
            If Now > limite Then Throw New TimeoutException("la condicion no se cumplio")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    Private Sub Atender(sender As Object, e As EventArgs)
        ' A dialog that nothing answers would hold the test for ever: close every window.
        If Now > plazo AndAlso falloPendiente Is Nothing Then
            falloPendiente = New TimeoutException("un dialogo quedo abierto")
            Application.Exit()
        End If
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                ' As its button does: closing gives the other windows back.
                f.DialogResult = Respuesta
                f.Close()
            End If
        Next
        For Each pendiente In pendientes.ToList()
            If pendiente.Key.Invoke() Then
                pendientes.Remove(pendiente)
                ' Posted, so that a dialog it opens runs once this tick is over.
                ancla.BeginInvoke(Sub()
                                      Try
                                          pendiente.Value.Invoke()
                                      Catch ex As Exception
                                          falloPendiente = ex
                                      End Try
                                  End Sub)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the program as a person does on a new machine: the splash, then the licence gate,
    ''' passed by starting the trial in registro; an open main window is kept.
    ''' </summary>
    Sub Arrancar()
        If Formas.form1.Visible Then Exit Sub
        Ajustes.prueba = ""
        Ajustes.registrado = ""
        Cuando(Function() Formas.registro.Visible, Sub()
                                                      Formas.registro.email.Text = "prueba@velveza.example"
                                                      Formas.registro.Button3.PerformClick()
                                                  End Sub)
        Formas.Inicio.Show()
        Esperar(Function() Formas.form1.Visible AndAlso Not Formas.Inicio.Visible)
        Mensajes.Clear()
    End Sub

    ''' <summary>Runs sql on the test database, as the terminals and a person's eyes do.</summary>
    Function Sql(sentencia As String) As DataTable
        Dim tabla As New DataTable
        Using conexion As New MySqlConnection("server=127.0.0.1;user id=velveza;password=velveza;database=velveza_test")
            Call New MySqlDataAdapter(sentencia, conexion).Fill(tabla)
        End Using
        Return tabla
    End Function

    Sub Vaciar()
        Sql("TRUNCATE locales; TRUNCATE tpv; TRUNCATE usuarios; TRUNCATE recargas_calrazo13m; TRUNCATE notificaciones; TRUNCATE configuracion")
    End Sub

    ''' <summary>A person's click, or double click, on the text of a grid's cell.</summary>
    Sub ClicCelda(rejilla As DataGridView, fila As Integer, Optional doble As Boolean = False)
        For Each evento In If(doble, {"OnCellDoubleClick", "OnCellContentDoubleClick"}, {"OnCellClick", "OnCellContentClick"})
            GetType(DataGridView).GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(rejilla, {New DataGridViewCellEventArgs(0, fila)})
        Next
    End Sub

    Public Const SinConexion As String = "Unable to connect to any of the specified MySQL hosts."

    ''' <summary>Runs pasos with the database server out of the main window's reach, their messages alone.</summary>
    Sub SinServidor(pasos As Action)
        Dim conexion As MySqlConnection = Formas.form1.DBCon
        Formas.form1.DBCon = New MySqlConnection("server=127.0.0.1;port=1")
        Mensajes.Clear()
        Try
            pasos()
        Finally
            Formas.form1.DBCon = conexion
        End Try
    End Sub

    ''' <summary>The grid's lines, each the cells of a row joined with "|", from column desde.</summary>
    Function Filas(rejilla As DataGridView, Optional desde As Integer = 1) As List(Of String)
        Return rejilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Skip(desde).Select(Function(c) c.Value))).ToList()
    End Function

    ''' <summary>The lines of the sheet that the Excel stand-in writes, by the path it prints.</summary>
    Function Exportado(exportar As Action) As String()
        Dim salida As New IO.StringWriter
        Dim anterior As IO.TextWriter = Console.Out
        Console.SetOut(salida)
        Try
            exportar()
        Finally
            Console.SetOut(anterior)
        End Try
        Return IO.File.ReadAllLines(salida.ToString.Trim)
    End Function
End Module
