Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports Mono.Security.X509

''' <summary>E-mail settings (ConfigMail) and sending the generated file from the main window.</summary>
Public Class Correio
    Implements IDisposable

    Private ReadOnly Janela As FrmAbertura
    ''' <summary>
    ''' Port 0 lets the system pick a free loopback port. It is read from LocalEndpoint after Start
    ''' and written into ConfigMail so the program connects here.
    ''' </summary>
    Private ReadOnly Servidor As New TcpListener(IPAddress.Loopback, 0)
    ''' <summary>What the listener received: one entry a RCPT TO, then the message itself.</summary>
    Private ReadOnly Recebido As New List(Of String)
    ''' <summary>The listener's own certificate, made for the run (Mono has no CertificateRequest); the program trusts only it.</summary>
    Private Shared ReadOnly Certificado As X509Certificate2 = Certifica()

    Private Shared Function Certifica() As X509Certificate2
        Dim Chave As New RSACryptoServiceProvider(2048)
        Dim Construtor As New X509CertificateBuilder(3) With {.SerialNumber = {1}, .IssuerName = "CN=127.0.0.1", .SubjectName = "CN=127.0.0.1",
            .SubjectPublicKey = Chave, .NotBefore = Date.Now.AddDays(-1), .NotAfter = Date.Now.AddDays(1), .Hash = "SHA256"}
        Dim Pacote As New PKCS12 With {.Password = "teste"}
        Pacote.AddCertificate(New Mono.Security.X509.X509Certificate(Construtor.Sign(Chave)))
        Pacote.AddPkcs8ShroudedKeyBag(Chave)
        Return New X509Certificate2(Pacote.GetBytes(), "teste")
    End Function

    Public Sub New()
        Inicia()
        Sql("INSERT INTO Func (NomeFunc, DataAdmissao) VALUES ('Ana Souza', '02/01/2024')")
        Servidor.Start()
        ' The UPDATE has no WHERE, so it fills whatever ConfigMail row the script created. Start
        ' has already run, so the port is known.
        Sql("UPDATE ConfigMail SET CC = 'copia@exemplo.com', CCO = 'oculta@exemplo.com', Destinatario = 'folha@exemplo.com', " &
            "Mensagem = 'Segue o arquivo', Rementente = 'rh@exemplo.com', Senha = 'segredo', SMTP = '127.0.0.1', " &
            "Porta = '" & CType(Servidor.LocalEndpoint, IPEndPoint).Port & "'")
        ' This callback is process-wide: the program's TLS connection is accepted only when the
        ' server shows this certificate, matched by hash.
        ServicePointManager.ServerCertificateValidationCallback = Function(Origem, Cert, Cadeia, Erros) Cert.GetCertHashString() = Certificado.GetCertHashString()
        Janela = New FrmAbertura
        Janela.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Reset first so the accepting callback does not outlive this class.
        ServicePointManager.ServerCertificateValidationCallback = Nothing
        Servidor.Stop()
        Janela.Dispose()
        Termina()
    End Sub

    ''' <summary>An SMTP listener for one session, on a thread of its own, that takes mail only after STARTTLS.</summary>
    Private Sub Escuta()
        ' Serves one connection. Every command gets '250 ok' unless it branched away, and that
        ' line also ends the multi-line EHLO reply begun with '250-STARTTLS'. Before TLS, MAIL
        ' gets 530, so mail flows only after STARTTLS.
        Dim Tarefa As New Threading.Thread(
            Sub()
                Using Cliente = Servidor.AcceptTcpClient()
                    Dim Fluxo As IO.Stream = Cliente.GetStream()
                    Dim Leitor As New IO.StreamReader(Fluxo), Escritor As New IO.StreamWriter(Fluxo) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Escritor.WriteLine("220 teste")
                    Do
                        Dim Linha = Leitor.ReadLine()
                        If Linha Is Nothing OrElse Linha.StartsWith("QUIT") Then Exit Do
                        If Linha.StartsWith("EHLO") AndAlso TypeOf Fluxo IsNot SslStream Then Escritor.WriteLine("250-STARTTLS")
                        If Linha.StartsWith("MAIL") AndAlso TypeOf Fluxo IsNot SslStream Then
                            Escritor.WriteLine("530 STARTTLS primeiro")
                            Continue Do
                        End If
                        If Linha = "STARTTLS" Then
                            Escritor.WriteLine("220 pronto")
                            ' The handshake runs on the same socket, and reader and writer are
                            ' rebuilt over the SslStream so later lines are encrypted; after this,
                            ' EHLO no longer offers STARTTLS.
                            Fluxo = New SslStream(Fluxo)
                            CType(Fluxo, SslStream).AuthenticateAsServer(Certificado)
                            Leitor = New IO.StreamReader(Fluxo)
                            Escritor = New IO.StreamWriter(Fluxo) With {.AutoFlush = True, .NewLine = vbCrLf}
                            Continue Do
                        End If
                        ' Keeps the text after 'RCPT TO:', the address in angle brackets.
                        If Linha.StartsWith("RCPT TO:") Then Recebido.Add(Linha.Substring(8))
                        If Linha = "DATA" Then
                            Escritor.WriteLine("354 fim com .")
                            Dim Mensagem As New Text.StringBuilder
                            Linha = Leitor.ReadLine()
                            ' Collects the body until the lone dot that ends DATA and stores it as
                            ' one entry after the recipients.
                            Do Until Linha = "."
                                Mensagem.AppendLine(Linha)
                                Linha = Leitor.ReadLine()
                            Loop
                            Recebido.Add(Mensagem.ToString())
                        End If
                        Escritor.WriteLine("250 ok")
                    Loop
                    Escritor.WriteLine("221 tchau")
                End Using
            End Sub)
        ' As a background thread, it does not keep the test process alive if no client connects.
        Tarefa.IsBackground = True
        Tarefa.Start()
    End Sub

    ''' <summary>
    ''' Generates the first hire's file into the temp folder the send step attaches from, then
    ''' clears the messages so a test sees only those of sending.
    ''' </summary>
    Private Sub Gera()
        Janela.TxtCaminho.Text = IO.Path.GetTempPath()
        Marca(Janela, 0)
        Janela.BtnGerar.PerformClick()
        Mensagens.Clear()
    End Sub

    <Fact>
    Public Sub Configuracao_mostra_a_gravada_e_F5_grava_o_digitado()
        Dim Mostrado() As String = Nothing
        Acoes.Enqueue(Sub(F As ConfigMail)
                          Mostrado = {F.TxtRemetente.Text, F.TxtDestinatario.Text, F.TxtCC.Text, F.TxtCCO.Text, F.TxtSmtp.Text, F.TxtSenha.Text, F.TxtMensagem.Text}
                          F.TxtSmtp.Text = "smtp.exemplo.com"
                          F.TxtPorta.Text = "2525"
                          ' F5 saves the form. Only SMTP and port were changed, so the recipient
                          ' must keep its stored value.
                          Tecla(F, Keys.F5)
                      End Sub)
        Janela.BtnConfigMail.PerformClick()
        Assert.Equal({"rh@exemplo.com", "folha@exemplo.com", "copia@exemplo.com", "oculta@exemplo.com", "127.0.0.1", "segredo", "Segue o arquivo"}, Mostrado)
        Dim Gravada = Sql("SELECT * FROM ConfigMail").Rows(0)
        Assert.Equal({"smtp.exemplo.com", "2525", "folha@exemplo.com"}, {Gravada("SMTP"), Gravada("Porta"), Gravada("Destinatario")})
    End Sub

    <Fact>
    Public Sub Envia_o_arquivo_ao_destinatario_com_as_copias()
        Gera()
        Escuta()
        Janela.BtnEmail.PerformClick()
        Assert.Equal({"E-mail enviado com sucesso !"}, Mensagens)
        ' Recipients arrive as To, Cc, then Bcc. The blind copy is a recipient but must not appear
        ' in the message headers.
        Assert.Equal({"<folha@exemplo.com>", "<copia@exemplo.com>", "<oculta@exemplo.com>"}, Recebido.Take(3))
        Dim Mensagem = Recebido(3)
        Assert.Contains("Cc: copia@exemplo.com", Mensagem)
        Assert.DoesNotContain("oculta", Mensagem)
        ' The subject is sent as an ISO-8859-1 encoded word; case is ignored because the charset
        ' name's case may vary.
        Assert.Contains("Subject: =?iso-8859-1?", Mensagem, StringComparison.OrdinalIgnoreCase)
        Assert.Contains("ADMISSOES_RALVIZA.txt", Mensagem)
        ' The attachment's base64 is split into lines, so line breaks are stripped before looking
        ' for the file's whole encoding.
        Assert.Contains(Convert.ToBase64String(IO.File.ReadAllBytes(IO.Path.Combine(IO.Path.GetTempPath(), "ADMISSOES_RALVIZA.txt"))), Mensagem.Replace(vbLf, "").Replace(vbCr, ""))
    End Sub

    <Fact>
    Public Sub Sem_destinatario_oferece_a_configuracao_e_com_nao_nada_envia()
        Sql("UPDATE ConfigMail SET Destinatario = ''")
        Gera()
        Respostas.Enqueue(DialogResult.No)
        Janela.BtnEmail.PerformClick()
        Assert.StartsWith("O campo destinatário está em branco.", Assert.Single(Mensagens))
        ' Pending stays false because no client connected: answering No to the offer ends the
        ' send.
        Assert.False(Servidor.Pending())
    End Sub

    <Fact>
    Public Sub Sem_arquivo_gerado_avisa_e_nada_envia()
        ' Points the path at a folder that does not exist, so there is no file to attach.
        Janela.TxtCaminho.Text = IO.Path.Combine(IO.Path.GetTempPath(), "nenhum", "ADMISSOES_RALVIZA.txt")
        Janela.BtnEmail.PerformClick()
        Assert.StartsWith("Não foi possível localizar o arquivo a ser anexado", Assert.Single(Mensagens))
        Assert.False(Servidor.Pending())
    End Sub
End Class
