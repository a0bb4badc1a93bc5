''' <summary>
''' Lets the user pick two dates through calendar pop-ups that appear when their text boxes are
''' clicked, and hands listing and export work to form1. Each calendar writes its start date into
''' its box as yyyy-MM-dd and hides itself when it loses focus. Button1 asks form1 to show the
''' listing and enables Button2, which exports Datagrid1 through form1.Exportar.
''' </summary>
Public Class notificaciones

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        form1.Exportar(Datagrid1)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Hiding rather than closing keeps this instance and the values in its controls.
        Me.Hide()
    End Sub

    Private Sub notificaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        form1.show_notificaciones()
        Button2.Enabled = True 'ara que puedas exportar la info mostrada
    End Sub


    Private Sub MC1_DateChanged(sender As Object, e As DateRangeEventArgs) Handles MC1.DateChanged
        fechalistados1.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub
    ''' <summary>
    ''' Both DateChanged and DateSelected write the same text, so either event leaves the box
    ''' matching the calendar's start date.
    ''' </summary>
    Private Sub MC1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MC1.DateSelected
        fechalistados1.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub
    Private Sub MC1_LostFocus(sender As Object, e As EventArgs) Handles MC1.LostFocus

        MC1.Visible = False

    End Sub
    Private Sub MC2_DateChanged(sender As Object, e As DateRangeEventArgs) Handles MC2.DateChanged
        fechalistados2.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub
    Private Sub fechalistados2_Click(sender As System.Object, e As EventArgs) Handles fechalistados2.Click
        MC2.Visible = True
    End Sub
    Private Sub fechalistados2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles fechalistados2.KeyPress
        ' Replacing every keystroke with Chr(0) discards typed input, so this box only takes dates
        ' picked on MC2.
        e.KeyChar = Chr(0)
    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles fechalistados2.TextChanged

    End Sub
    Private Sub MC2_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MC2.DateSelected
        fechalistados2.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub
    Private Sub MC2_LostFocus(sender As Object, e As EventArgs) Handles MC2.LostFocus
        MC2.Visible = False
    End Sub
    Private Sub fechalistados1_Click(sender As System.Object, e As EventArgs) Handles fechalistados1.Click
        MC1.Visible = True
    End Sub
    Private Sub fechalistados1_TextChanged(sender As Object, e As EventArgs) Handles fechalistados1.TextChanged

    End Sub
End Class
