Public Class passo2

    Private Sub passo2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        os = GetWindowsRunningMode()
        mySO = My.Computer.Info.OSFullName
        lblso.Text = "Sistema Operativo: " & mySO
        If os <> 0 Then
            Escolher(os = 32)
        End If
    End Sub

    ''' <summary>
    ''' Chooses the 32-bit (True) or 64-bit (False) driver: the chosen button in bold, and its link.
    ''' </summary>
    Private Sub Escolher(ByVal de32bits As Boolean)
        botao32 = de32bits
        botao64 = Not de32bits
        btn32bits.Font = New Font(btn32bits.Font, If(de32bits, FontStyle.Bold, FontStyle.Regular))
        btn64bits.Font = New Font(btn64bits.Font, If(de32bits, FontStyle.Regular, FontStyle.Bold))
        myDC = If(de32bits, My.Settings.LinkControlador32, My.Settings.LinkControlador64)
        txtlink.Text = myDC
    End Sub

    Private Sub btn32bits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn32bits.Click
        Escolher(True)
    End Sub

    Private Sub btn64bits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn64bits.Click
        Escolher(False)
    End Sub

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
