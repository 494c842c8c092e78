''' <summary>
''' First screen of the installation assistant. Next hands control to passo2 and hides this form,
''' and when this form becomes visible again it copies passo2's position and size. Its exit button
''' asks for confirmation before closing.
''' </summary>
Public Class passo1


    Private Sub btnseguinte1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnseguinte1.Click
        passo2.Height = 1
        passo2.Width = 1
        passo2.Show()
        Me.Hide()
    End Sub


    Private Sub passo1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            ' Taking passo2's bounds keeps the window in the same place and size when the user
            ' comes back from step two.
            Me.Location = passo2.Location
            Me.Size = passo2.Size
        End If
    End Sub
    Private Sub passo1_shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Centres on the primary screen's working area; for example, with a 1920-wide area and an
        ' 800-wide form, Left becomes (1920 - 800) / 2 = 560.
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2
    End Sub

    Friend Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim title, msg As String
        Dim response As DialogResult
        msg = "Pretende sair do Assistente de Instalação?"
        title = "Assistente de Instalação"
        response = MessageBox.Show(msg, title, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        ' Only Yes closes the form; No leaves the assistant open.
        If response = DialogResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub passo1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
