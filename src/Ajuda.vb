''' <summary>
''' Shows a help form where the user picks a question with option buttons and presses Button1 to
''' read its answer in a modal message box. Button1_Click tests every option with its own
''' independent If, so each checked option shows its message in turn, top to bottom, and nothing
''' appears when none is checked. One option also opens a contact page in the browser. Button2
''' closes the form. No state is kept between clicks; each press reads the options' current Checked
''' values again.
''' </summary>
Public Class Ajuda

    Private Sub Ajuda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each branch below is a separate If rather than ElseIf, so the order of the blocks sets the
    ''' order in which answers appear when more than one option is checked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ajuda1.Checked = True Then
            MsgBox("Para fechar as publicidades na tela, procure o 'X' emcima da publicidade, então, basta clicar nele (algumas propagandas apresentam o número 0 piscando em amarelo para fechar, basta clicar nele). Faça isso em todas as publicidades que aparecem. Algumas pedem o tempo de até 30 segundos para poder fechar, então, basta aguardar. Caso não encontre o 'X' e não consiga fechar a propaganda, basta entrar novamente no canal.")
        End If
        If ajuda2.Checked = True Then
            MsgBox("Para as mídias (canais/filmes/futebol/programas/rádios/séries) funcionarem é necessário o Flash Player atualizado e instalado em seu Internet Explorer (disponível em: http://www.tv-portal.example/requerimentos). Depois de instalar/atualizar basta reniciar o SolmeMex e assistir normalmente.")
        End If
        If ajuda3.Checked = True Then
            MsgBox("Depois de selecionar o canal na lista de categorias, basta esperar alguns segundos até carregar toda a parte inferior, onde irão aparecer as informações do canal, espere até 20 segundos, dependendo da sua conexão, para aparecer a logo do canal e o botão com a imagem 'Clique para assistir'.")
        End If
        If ajuda5.Checked = True Then
            MsgBox("Os filmes carregam sim, basta ter paciência, o tempo que o filme/série irá demorar para carregar depende de sua conexão com a internet, geralmente é um tempo de 3 à 5 minutos. Depois de carregar basta dar play.")
        End If
        If ajuda6.Checked = True Then
            MsgBox("Este problema ocorre devido ao SolmeMex utilizar a plataforma do Internet Explorer e usar um sistema de atualização automática de páginas. Para resolver basta atualizar a sua versão do Internet Explorer (http://www.tv-portal.example/requerimentos).")
        End If
        If ajuda7.Checked = True Then
            MsgBox("Primeiramente, é necessário ter pelo menos 300kbs de conexão para assistir aos canais sem travas. Se contém uma conexão superior a isso, tente mantêr somente o SolmeMex aberto, feche qualquer outro programa que esteja usando sua conexão com a internet, programas P2P em geral utilizam, como MSN, Skype, Browsers(Google Chrome, Mozilla Firefox, Internet Explorer, etc.), Emule, Ares, uTorrent e outros do gênero.")
        End If
        ' Unlike the other options, this one starts an outside action as well as showing text.
        If ajuda8.Checked = True Then
            MsgBox("Preencha os dados na página de contato que irá se abrir e nos informe detalhadamente seu problema.")
            ' MsgBox is modal, so the page opens only after the user dismisses the message above;
            ' Process.Start hands the URL to the shell, which opens it with the system's default
            ' handler.
            System.Diagnostics.Process.Start("http://www.tv-portal.example/contato")
        End If
        If ajuda9.Checked = True Then
            MsgBox("As publicidades são necessárias pelo fato de o programa e todo o conteúdo nele ser disponibilizado 100% gratuitamente. As publicidades é uma forma de retorno para todo o trabalho e gastos que os transmissores tem, como internet, luz, tv a cabo, etc. Mas ainda assim, o SolmeMex, como administrador de conteúdo, conseguiu um jeito de consiliar as necessidades dos transmissores com as necessidades dos usuários, diminuitndo de forma significante as publicidades de 80% dos canais.")
        End If
        If ajuda10.Checked = True Then
            MsgBox("Estes pop-ups abrem na abertura do ST para não terem que ficar abrindo a cada canal que você seleciona, o que é muito mais chato, então resolvemos colocar na abertura, assim o pop-up abre apenas uma vez, e não a cada canal que seleciona.")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Handles Button2.Click, so this is the handler that closes the form when Button2 is pressed.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

End Class
