' Os passos do assistente, pelas instâncias por omissão do programa (My.Forms), como o programa os liga.
Public Class PassosTests
    ''' <summary>
    ''' These tests drive the install wizard's two steps through the program's default form
    ''' instances, pressing buttons with PerformClick and checking visibility, bounds, fonts and the
    ''' shared Module1 variables. Each test starts fresh because the constructor discards both
    ''' default instances. Iniciar shows step one and pumps messages so its Load runs. Responder
    ''' must be armed before any click that raises the confirmation box, since that box blocks until
    ''' its timer answers it.
    ''' </summary>
    Private ReadOnly Forms As BraveVik.My.MyProject.MyForms = BraveVik.My.MyProject.Forms
    Private titulo As String

    Public Sub New()
        ' Setting a default instance to Nothing makes the next Forms.passo1 or Forms.passo2 access
        ' build a new form.
        Forms.passo1 = Nothing
        Forms.passo2 = Nothing
    End Sub

    Private Function Iniciar() As BraveVik.passo1
        Forms.passo1.Show()
        ' Pumps pending messages so Load and the first layout finish before the test reads the
        ' form.
        Application.DoEvents()
        Return Forms.passo1
    End Function

    ' Responde à pergunta quando aparece: a MessageBox do Mono é um formulário em Application.OpenForms.
    Private Sub Responder(ByVal resposta As DialogResult)
        titulo = Nothing
        ' The timer fires inside the message box's modal loop and keeps polling every 100 ms until
        ' a third form is open.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If Not TypeOf f Is BraveVik.passo1 AndAlso Not TypeOf f Is BraveVik.passo2 Then
                                       t.Stop()
                                       titulo = f.Text
                                       ' Setting DialogResult closes the box with that answer.
                                       f.DialogResult = resposta
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub Inicio_Passo1CentradoNoSeuTamanho()
        Dim tamanho As Size = Forms.passo1.Size
        Dim p1 = Iniciar()
        Assert.Equal(tamanho, p1.Size)
        ' Allows either rounding of the centred position: working width 1024 and form width 301
        ' give 723 \ 2 = 361 up to 724 \ 2 = 362.
        Assert.InRange(p1.Left, (Screen.PrimaryScreen.WorkingArea.Width - p1.Width) \ 2, (Screen.PrimaryScreen.WorkingArea.Width - p1.Width + 1) \ 2)
    End Sub

    <Fact>
    Public Sub Cancelar_Passo1_NaoMantemSimTermina()
        Dim p1 = Iniciar()
        Responder(DialogResult.No)
        p1.Button1.PerformClick()
        Assert.Equal("Assistente de Instalação", titulo)
        ' Answering No leaves the wizard running.
        Assert.True(p1.Visible)
        Responder(DialogResult.Yes)
        p1.Button1.PerformClick()
        Assert.True(p1.IsDisposed)
    End Sub

    <Fact>
    Public Sub Proximo_MostraPasso2NoLugarDoPasso1()
        Dim p1 = Iniciar()
        p1.btnseguinte1.PerformClick()
        Assert.True(Forms.passo2.Visible)
        Assert.False(p1.Visible)
        Assert.Equal(p1.Bounds, Forms.passo2.Bounds)
    End Sub

    <Fact>
    Public Sub Anterior_MostraPasso1OndeEstavaPasso2()
        Dim p1 = Iniciar()
        p1.btnseguinte1.PerformClick()
        ' Moving step two shows that going back puts step one at step two's current place.
        Forms.passo2.Location = New Point(10, 20)
        Forms.passo2.btnanterior2.PerformClick()
        Assert.True(p1.Visible)
        Assert.False(Forms.passo2.Visible)
        Assert.Equal(Forms.passo2.Bounds, p1.Bounds)
        p1.btnseguinte1.PerformClick()
        Assert.True(Forms.passo2.Visible)
    End Sub

    <Fact>
    Public Sub Concluir_Termina()
        Dim p1 = Iniciar()
        p1.btnseguinte1.PerformClick()
        Forms.passo2.btnconcluir2.PerformClick()
        Assert.True(p1.IsDisposed)
    End Sub

    <Fact>
    Public Sub Cancelar_Passo2_NaoMantemSimTermina()
        Dim p1 = Iniciar()
        p1.btnseguinte1.PerformClick()
        Responder(DialogResult.No)
        Forms.passo2.btncancelar2.PerformClick()
        Assert.Equal("Assistente de Instalação", titulo)
        Assert.True(Forms.passo2.Visible)
        Responder(DialogResult.Yes)
        Forms.passo2.btncancelar2.PerformClick()
        Assert.True(p1.IsDisposed)
    End Sub

    <Fact>
    Public Sub Passo2_EscolheOsBitsDoSistemaESeuLink_OutroBotaoTroca()
        Dim p1 = Iniciar()
        p1.btnseguinte1.PerformClick()
        Dim p2 = Forms.passo2, links = BraveVik.My.MySettings.Default
        ' The detected mode is stored by passo2's Load.
        Assert.Equal(BraveVik.Module1.GetWindowsRunningMode(), BraveVik.Module1.os)
        Dim de64 As Boolean = BraveVik.Module1.os = 64
        Dim escolhido = If(de64, p2.btn64bits, p2.btn32bits), outro = If(de64, p2.btn32bits, p2.btn64bits)
        Assert.True(escolhido.Font.Bold)
        Assert.False(outro.Font.Bold)
        Assert.Equal(If(de64, links.LinkControlador64, links.LinkControlador32), BraveVik.Module1.myDC)
        Assert.Equal(BraveVik.Module1.myDC, p2.txtlink.Text)
        ' Clicking the other button flips both flags, the bold font and the link.
        outro.PerformClick()
        Assert.Equal(Of Object)(de64, BraveVik.Module1.botao32)
        Assert.Equal(Of Object)(Not de64, BraveVik.Module1.botao64)
        Assert.True(outro.Font.Bold)
        Assert.False(escolhido.Font.Bold)
        Assert.Equal(If(de64, links.LinkControlador32, links.LinkControlador64), BraveVik.Module1.myDC)
        ' Load does not run again on re-showing, and VisibleChanged only moves the form, so the
        ' user's choice survives going back and forth.
        p2.btnanterior2.PerformClick()
        p1.btnseguinte1.PerformClick()
        Assert.True(outro.Font.Bold)
        Assert.Equal(If(de64, links.LinkControlador32, links.LinkControlador64), p2.txtlink.Text)
    End Sub
End Class
