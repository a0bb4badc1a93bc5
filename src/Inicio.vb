''' <summary>
''' Runs a splash screen that fills a progress bar in timed steps and then opens the main form. On
''' load it sets the bar's maximum to 100 and shows the application version. It also shows the
''' stored company, serial number and machine, but only when the registration setting is "1". Each
''' Timer1 tick advances the shared counter T, which picks a status message and a bar value. When T
''' reaches 5, it shows form1, hides this form and stops the timer.
''' </summary>
Public Class Inicio
    Private Sub version_Click(sender As System.Object, e As System.EventArgs) Handles version.Click

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub
    Private Sub inicio_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated


    End Sub
    Private Sub inicio_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        With Me.ProgressBar1
            .Maximum = 100
        End With
        version.Text = My.Application.Info.Version.ToString
        If My.Settings.registrado = "1" Then
            REGISTRADOA.Text = My.Settings.empresa
            nserie.Text = My.Settings.n_serie
            nmaquina.Text = My.Settings.maquina
        End If
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click

    End Sub
    ''' <summary>
    ''' Tick counter kept between timer events; it starts at 0, so the first tick takes it to 1.
    ''' </summary>
    Dim T As Integer
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' The check comes before the increment, so ticks one to four step the bar through 25, 50,
        ' 75 and 100. The fifth tick hands over to form1.
        If T = 5 Then

            form1.Show()
            Me.Hide()
            ' Without disabling the timer, later ticks would keep calling form1.Show and Me.Hide.
            Timer1.Enabled = False


        Else

            With Me.ProgressBar1


                T = T + 1


                Select Case T


                    Case 1
                        Me.Label8.Text = "Cargando base de datos"
                        .Value = 25


                    Case 2

                        Me.Label8.Text = "Cargando Configuracion"
                        .Value = 50


                    Case 3
                        Me.Label8.Text = "Cargando  CALRAZO-Ges "
                        .Value = 75

                    Case 4
                        Me.Label8.Text = "Iniciando aplicacion"
                        .Value = 100

                End Select


            End With
        End If
    End Sub
End Class
