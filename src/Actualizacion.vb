''' <summary>
''' Downloads an installer to a fixed local path and, on success, hides the main form and this
''' dialog, starts the installer and closes the main form; the other button only hides the dialog.
''' </summary>
Public Class Actualizacion

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        PictureBox1.Visible = True
        ' Growing the form reveals the progress picture and label; DoEvents and Refresh repaint
        ' before the blocking download.
        Me.Height = 444
        Label7.Visible = True
        Application.DoEvents()
        Me.Refresh()
        Descargar_Archivo("https://updates.example/files/actualizaciones/velveza/setup.msi", "c:\infokrdges\actualizaciones\setup.msi")
    End Sub

    Function Descargar_Archivo(ByVal Url As String, ByVal Path_Destino As String) As Boolean
        If Url = Nothing Or Path_Destino = Nothing Then Exit Function

        If Len(Dir(Path_Destino)) <> 0 Then
            Kill(Path_Destino)
        Else
        End If
        ' Later errors are kept in Err instead of being thrown, so each Err.Number check decides
        ' the outcome.
        On Error Resume Next

        ' Empty credentials, a visible progress dialog, a 500 ms timeout and overwrite enabled.
        My.Computer.Network.DownloadFile(Url, Path_Destino, "", "", True, 500, True)

        PictureBox1.Visible = False
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            Exit Function
        End If
        form1.Hide()
        Me.Hide()
        Application.DoEvents()
        MsgBox("Se va a cerrar la aplicacion para instalar la actualizacion")
        System.Diagnostics.Process.Start("c:\infokrdges\actualizaciones\setup.msi")
        form1.Close()
        ' True is returned only when nothing failed; otherwise the result stays False.
        If Err.Number = 0 Then
            Descargar_Archivo = True
        Else
            MsgBox(Err.Description)
        End If
        Err.Clear()
    End Function
End Class
