''' <summary>
''' Handles the registration form: activating a licence online, starting a trial, and opening the
''' support mail or web pages. Activation passes the user, password and serial fields to
''' form1.TEST_licencia and parses its reply string. Both activation and trial store their results
''' in My.Settings and mirror them through form1.insertar_Configuracion under short keys, so both
''' stores carry the same values.
''' </summary>
Public Class reg_online

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim resulta As String = form1.TEST_licencia(usuario.Text, password.Text, n_serie.Text)

        Dim l As Integer = resulta.Length

        ' The reply's first three characters are the status code; only "601" counts as success.
        ' The text shown starts at character 7 on success and at character 5 otherwise. For
        ' example, a 20-character "601…" reply shows characters 7 to 20, because l - 6 = 14.
        If Mid(resulta, 1, 3) = "601" Then
            MsgBox(Mid(resulta, 7, l - 6), MsgBoxStyle.Information, "Activacion correcta.")
            ' The settings are assigned before the insertar_Configuracion calls because those
            ' calls read them back from My.Settings. Save runs last, after ID_IAE is cleared.
            My.Settings.n_serie = n_serie.Text
            My.Settings.registrado = "1"
            My.Settings.empresa = usuario.Text
            form1.insertar_Configuracion("reg.dp", My.Settings.registrado, True)
            form1.insertar_Configuracion("ns.dp", My.Settings.n_serie, True)
            form1.insertar_Configuracion("emp.dp", My.Settings.empresa, True)
            My.Settings.ID_IAE = ""
            My.Settings.Save()
            Me.Close()
        Else
            MsgBox(Mid(resulta, 5, l - 4), MsgBoxStyle.Exclamation, "Error de registro")
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        form1.salir()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click


        Process.Start("mailto:soporte@empresa.example?subject=Datos de identificacion registro BioSecuritas PRO 2")
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' Setting a URL as FileName makes the shell open it in the default browser.
        Dim myProgramToRun As New System.Diagnostics.Process
        With myProgramToRun
            .StartInfo.FileName = "https://www.empresa.example/gestion/registro.php"
            .Start()
        End With

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Dim myProgramToRun As New System.Diagnostics.Process
        With myProgramToRun
            .StartInfo.FileName = "https://www.empresa.example/gestion/recordar.php"
            .Start()
        End With
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A trial needs only a user name; the password and serial are ignored here.
        If usuario.Text = "" Then
            MsgBox("Introduzca usuario, por favor.")
            Exit Sub
        End If
        My.Settings.prueba = "1"
        My.Settings.Email = usuario.Text
        ' The trial start is stored as today's date, with no time part.
        My.Settings.f_prueba = Now.Date
        My.Settings.maquina = ""
        My.Settings.Save()
        form1.insertar_Configuracion("pru.dp", My.Settings.prueba, True)
        form1.insertar_Configuracion("f_p.dp", My.Settings.f_prueba, True)
        form1.insertar_Configuracion("emp.dp", My.Settings.empresa, True)
        form1.insertar_Configuracion("maq.dp", My.Settings.maquina, True)
        registro.enviar_Email("Version de Prueba", "Version de Prueba " & usuario.Text)
        MsgBox("Dispone de 30 dias de prueba. Reinicie la aplicacion")
        form1.salir()
        Me.Hide()
        form1.Show()
    End Sub

    Private Sub reg_online_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
