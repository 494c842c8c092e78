Module Module1
    'Testa se o Sistema é 32 bit ou 64bit
    Function GetWindowsRunningMode() As Integer
        ' Asks Windows itself, so a 32-bit process on 64-bit Windows still gets 64; on 32-bit
        ' Windows the process is 32-bit too (IntPtr.Size 4). Any other size gives 0.
        If Environment.Is64BitOperatingSystem Then
            Return 64
        ElseIf IntPtr.Size = 4 Then
            Return 32
        Else
            Return 0
        End If
    End Function

    Public os As Integer = 0

    'Criação de variável pública para guardar o Sist.Operativo
    Public mySO As String
    'Criação de variável pública para guardar o Link de Download do Controlador para poder instalar o leitor
    Public myDC As String
    'Criação de uma variável para verificar qual dos bits é que foi selecionado. A solução encontrada foi colocar a Transição deste Botão Opacidade 100%.
    Public botao32 As Object
    Public botao64 As Object
End Module
