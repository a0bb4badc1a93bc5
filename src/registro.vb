' Registers the program or starts a trial period from this form. The register button checks that
' the fields are filled, asks form1 to confirm a matching license, and then requires the serial to
' equal Label9's text. Only then does it save the registration to My.Settings, write it through
' form1.insertar_Configuracion and send a notification mail. The trial button stores the email and
' today's date in the same way. Both paths share enviar_Email, which records in settings whether
' the mail was sent.
Imports System.Web.Mail

Public Class registro
    Dim obj As SmtpMail
    Dim Attachment As MailAttachment
    ''' <summary>
    ''' A single message instance is reused by every enviar_Email call, so each send overwrites the
    ''' previous fields.
    ''' </summary>
    Dim Mailmsg As New MailMessage

    ''' <summary>
    ''' End terminates the whole application, not only this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub registro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        form1.Hide()
        form1.VolumeSerialNumber()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any empty field stops registration before the email field is checked.
        If (nserie.Text = "" Or nmaquina.Text = "" Or registradoa.Text = "") Then
            MsgBox("Por favor, rellene todos los campos.")
            Exit Sub
        End If
        If (email.Text = "") Then
            MsgBox("Introduzca email, por favor.")
            Exit Sub

        End If

        'Comprobamos despues de coger el volumen del disco que existe la licencia.
        If (Not form1.EXISTE_licencia(nmaquina.Text, nserie.Text, email.Text, registradoa.Text)) Then
            MsgBox("Por favor revise los datos introducidos como Empresa, Numero de Serie, Email." & vbCrLf & vbCrLf & "No coinciden con ninguna de las licencias generadas." & vbCrLf & vbCrLf & " Necesita Conexion a Internet para ACTIVAR la licencia")
            Exit Sub
        End If


        ' Passing the license check is not enough: a serial that differs from Label9's text sends
        ' a failed-attempt mail instead.
        If (nserie.Text = Label9.Text) Then


            My.Settings.empresa = (registradoa.Text)
            My.Settings.maquina = (nmaquina.Text)

            My.Settings.n_serie = nserie.Text
            My.Settings.registrado = "1"
            My.Settings.ID_IAE = ""
            ' Settings are saved first, so the following insertar_Configuracion calls read the
            ' values just stored.
            My.Settings.Save()

            form1.insertar_Configuracion("maq.dp", My.Settings.maquina, True)
            form1.insertar_Configuracion("n_ser.dp", My.Settings.n_serie, True)
            form1.insertar_Configuracion("empre.dp", My.Settings.empresa, True)
            form1.insertar_Configuracion("reg.dp", My.Settings.registrado, True)
            MsgBox("Programa Registrado, Gracias.")

            ' A failed send does not undo the registration; it only leaves the mail marked as
            ' pending.
            enviar_Email("Programa Registrado con exito", email.Text & " - " & registradoa.Text & " - " & nmaquina.Text & " - " & nserie.Text)

            Me.Hide()

            form1.Show()
        Else
            enviar_Email("Intento fallido de Registro", email.Text & " - " & registradoa.Text & " - " & nmaquina.Text & " - " & nserie.Text)
            MsgBox("Numero de serie incorrecto.")
        End If
    End Sub

    Sub enviar_Email(ByVal tema As String, ByVal tema2 As String)

        Try
            SmtpMail.SmtpServer = "smtp.velnenix.example"
            Mailmsg.To = "info@velnenix.example"
            Mailmsg.From = "\" & registradoa.Text & " - " & email.Text & "\ < registro@velnenix.example >"
            Mailmsg.BodyFormat = MailFormat.Text
            Mailmsg.Subject = "CALRAZO-Ges - " & tema

            
            Mailmsg.Body = tema2
            SmtpMail.Send(Mailmsg)

            ' This is set to True only when Send returns without throwing.
            My.Settings.enviado_Email = True


        Catch ex As Exception
            My.Settings.enviado_Email = False
            ' Any earlier pending text is replaced, so only the latest failed message is kept.
            My.Settings.email_pendiente = tema & " - " & tema2
        End Try

        My.Settings.Save()

    End Sub

  
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (email.Text = "") Then
            MsgBox("Introduzca email, por favor.")
            Exit Sub
        End If
       
        My.Settings.prueba = "1"

        My.Settings.Email = email.Text
        ' Only the date part is stored, with no time of day.
        My.Settings.f_prueba = Now.Date

        My.Settings.Save()

        form1.insertar_Configuracion("pru.dp", My.Settings.prueba, True)
        form1.insertar_Configuracion("f_p.dp", My.Settings.f_prueba, True)
        ' This path never sets empresa, so it writes whatever value is already in settings.
        form1.insertar_Configuracion("empre.dp", My.Settings.empresa, True)

        enviar_Email("Version de Prueba", "Version de Prueba " & email.Text)

        MsgBox("Dispone de 30 dias de prueba. Por favor reinicie la aplicación.")

        Me.Hide()

        form1.Show()
    End Sub
End Class
