Public Class passo2

    Private Sub passo2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            ' Appear where passo1 was, keeping the wizard's window in place.
            Me.Location = passo1.Location
            Me.Size = passo1.Size
        End If
    End Sub

    Private Sub btnanterior2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanterior2.Click
        passo1.Height = 1
        passo1.Width = 1
        passo1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' passo1 is the hidden main form: closing it ends the application.
    ''' </summary>
    Private Sub btnconcluir2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconcluir2.Click
        passo1.Close()
    End Sub

    Private Sub btncancelar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancelar2.Click
        passo1.Button1_Click(sender, e)
    End Sub
End Class
