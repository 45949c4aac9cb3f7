''' <summary>
''' Each test opens Home as the program does, shown and clicked, with the shared values of
''' Variaveis set back first.
''' </summary>
Public Class HomeTests
    Implements IDisposable

    ''' <summary>
    ''' Created as a field initializer, so its polling timer already exists when the constructor
    ''' shows Home, and it can answer the message boxes that Show opens.
    ''' </summary>
    Private ReadOnly Answers As New Dialogs()
    Private ReadOnly Game As Home
    Private ReadOnly Welcome As String()

    ''' <summary>
    ''' Variaveis holds shared values, so money, experience and every bot count are reset before
    ''' Home is built; otherwise values left by an earlier test would change label text and timer
    ''' payouts. The texts collected during Show are moved into Welcome and cleared, so each test's
    ''' Texts holds only its own messages.
    ''' </summary>
    Public Sub New()
        Variaveis.Dinheiro = 10
        Variaveis.Experiencia = 0
        SetBots(0, 0, 0, 0, 0)
        Game = New Home()
        Game.Show()
        Welcome = Answers.Texts.ToArray()
        Answers.Texts.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Game.Dispose()
        Answers.Dispose()
    End Sub

    Private Shared Sub SetBots(sacolas As Integer, cyberFurto As Integer, ddos As Integer, sites As Integer, pessoas As Integer)
        Variaveis.BotSacolas = sacolas
        Variaveis.BotCyberFurto = cyberFurto
        Variaveis.BotDDOS = ddos
        Variaveis.BotHackearSites = sites
        Variaveis.BotHackearPessoas = pessoas
    End Sub

    ''' <summary>
    ''' PerformClick raises Click synchronously, so every handler has run by the time the loop ends;
    ''' a count of zero or less clicks nothing.
    ''' </summary>
    Private Shared Sub Click(button As Button, times As Integer)
        For i = 1 To times
            button.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' 10000 meets the highest unlock requirement, and the openers are clicked in the order the
    ''' chain reveals them. Experience is then set back to 0 and the unlock messages are cleared, so
    ''' later assertions count from zero.
    ''' </summary>
    Private Sub UnlockAll()
        Variaveis.Experiencia = 10000
        For Each opener In {Game.Button2, Game.Button4, Game.Button6, Game.Button8, Game.Button10}
            opener.PerformClick()
        Next
        Variaveis.Experiencia = 0
        Answers.Texts.Clear()
    End Sub

    <Fact>
    Public Sub StartShowsWelcomeAndOpensWithTenReais()
        Assert.Equal({"Jogo feito pelo João Exemplo, meu Instagram é @jogador_exemplo",
                      "Seja bem-vindo(a) jogador! Nesse game o seu objetivo é hackear a NASA.",
                      "Em fim, boa sorte!"}, Welcome)
        Assert.Equal(5, Game.ProgressBar1.Maximum)
        Assert.Equal("Simulador de Hacker", Game.Text)
        Assert.Equal("R$10", Game.Label1.Text)
        Assert.Equal("Experiência: 0", Game.Label2.Text)
        Assert.True(Game.Button1.Visible AndAlso Game.Button2.Visible)
        Assert.False(Game.Button3.Visible)
    End Sub

    <Fact>
    Public Sub HackearSacolasPaysOnFifthClickThenEveryFourthUntilTheCap()
        ' With the starting 10, four clicks pay nothing and the fifth pays 10 and 1 experience
        ' (R$20). After that, three clicks pay nothing and the fourth pays again, reaching 30 and
        ' 2.
        Click(Game.Button1, 4)
        Assert.Equal(10, Variaveis.Dinheiro)
        Click(Game.Button1, 1)
        Assert.Equal({20, 1}, {Variaveis.Dinheiro, Variaveis.Experiencia})
        Assert.Equal("R$20", Game.Label1.Text)
        Assert.Equal("Experiência: 1", Game.Label2.Text)
        Click(Game.Button1, 3)
        Assert.Equal(20, Variaveis.Dinheiro)
        Click(Game.Button1, 1)
        Assert.Equal({30, 2}, {Variaveis.Dinheiro, Variaveis.Experiencia})

        ' At the cap, a click leaves the progress bar where it was, so the job stops advancing
        ' rather than only stopping its payout.
        Variaveis.Dinheiro = 99999999
        Dim bar = Game.ProgressBar1.Value
        Click(Game.Button1, 1)
        Assert.Equal(bar, Game.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub EachUnlockNeedsItsExperienceAndRevealsTheNextJob()
        ' Each entry is an opener, the experience it requires, and the controls it reveals.
        Dim chain = {
            (Game.Button2, 10, New Control() {Game.Button3, Game.ProgressBar2, Game.Button4}),
            (Game.Button4, 100, New Control() {Game.Button5, Game.ProgressBar3, Game.Button6}),
            (Game.Button6, 500, New Control() {Game.Button7, Game.ProgressBar4, Game.Button8}),
            (Game.Button8, 5000, New Control() {Game.Button9, Game.ProgressBar5, Game.Button10}),
            (Game.Button10, 10000, New Control() {Game.Button11})}
        For Each link In chain
            Dim opener = link.Item1, need = link.Item2, revealed = link.Item3
            ' One below the requirement gives the refusal text and reveals nothing. Exactly the
            ' requirement unlocks, so the check is "at least". Experience is unchanged afterwards,
            ' so unlocking costs none.
            Variaveis.Experiencia = need - 1
            Click(opener, 1)
            Assert.Equal({"Você precisa de " & need & " de experiência para desbloquear!"}, Answers.Texts)
            Assert.True(opener.Visible)
            Assert.DoesNotContain(revealed, Function(c) c.Visible)

            Answers.Texts.Clear()
            Variaveis.Experiencia = need
            Click(opener, 1)
            Assert.Single(Answers.Texts)
            Assert.False(opener.Visible)
            Assert.All(revealed, Sub(c) Assert.True(c.Visible))
            Assert.Equal(need, Variaveis.Experiencia)
            Answers.Texts.Clear()
        Next
    End Sub

    <Fact>
    Public Sub TierJobsPayOnTheSameCycleUpToTheirCap()
        UnlockAll()
        ' Each entry is a job button, its bar, and the money and experience per payout. For
        ' example, Button5 pays nothing for four clicks, 500 and 10 on the fifth, then 1000 and 20
        ' after four more.
        Dim tiers = {(Game.Button3, Game.ProgressBar2, 50, 5), (Game.Button5, Game.ProgressBar3, 500, 10),
                     (Game.Button7, Game.ProgressBar4, 1000, 20), (Game.Button9, Game.ProgressBar5, 5000, 50)}
        For Each tier In tiers
            Variaveis.Dinheiro = 0
            Variaveis.Experiencia = 0
            Click(tier.Item1, 4)
            Assert.Equal(0, Variaveis.Dinheiro)
            Click(tier.Item1, 1)
            Assert.Equal({tier.Item3, tier.Item4}, {Variaveis.Dinheiro, Variaveis.Experiencia})
            Assert.Equal("R$" & tier.Item3, Game.Label1.Text)
            Click(tier.Item1, 4)
            Assert.Equal({2 * tier.Item3, 2 * tier.Item4}, {Variaveis.Dinheiro, Variaveis.Experiencia})

            Variaveis.Dinheiro = 9999999
            Dim bar = tier.Item2.Value
            Click(tier.Item1, 1)
            Assert.Equal(bar, tier.Item2.Value)
        Next
    End Sub

    <Fact>
    Public Sub ShopSellsEachBotOnceForItsPrice()
        Game.Timer1.Stop() ' else a bought bot may pay while a message box is open
        Game.TabControl1.SelectedTab = Game.TabPage2
        ' Each entry is a buy button, its price label, the price, and a function that reads the
        ' bot count at assertion time. One below the price is refused and nothing changes. Exactly
        ' the price buys the bot, leaves R$0 and hides both controls.
        Dim shop = {(Game.Button13, Game.Label4, 500, Function() Variaveis.BotSacolas),
                    (Game.Button19, Game.Label5, 1000, Function() Variaveis.BotCyberFurto),
                    (Game.Button16, Game.Label6, 5000, Function() Variaveis.BotHackearSites),
                    (Game.Button17, Game.Label8, 10000, Function() Variaveis.BotHackearPessoas),
                    (Game.Button15, Game.Label7, 50000, Function() Variaveis.BotDDOS)}
        For Each offer In shop
            Dim buy = offer.Item1, price = offer.Item3, owned = offer.Item4
            Variaveis.Dinheiro = price - 1
            Click(buy, 1)
            Assert.Equal({"Você não tem dinheiro para isso!"}, Answers.Texts)
            Assert.Equal({price - 1, 0}, {Variaveis.Dinheiro, owned()})
            Assert.True(buy.Visible AndAlso offer.Item2.Visible)

            Answers.Texts.Clear()
            Variaveis.Dinheiro = price
            Click(buy, 1)
            Assert.Single(Answers.Texts)
            Assert.Equal({0, 1}, {Variaveis.Dinheiro, owned()})
            Assert.Equal("R$0", Game.Label1.Text)
            Assert.False(buy.Visible OrElse offer.Item2.Visible)
            Answers.Texts.Clear()
        Next
    End Sub

    <Fact>
    Public Sub OwnedBotsPayOnEachTickAsTheyNest()
        ' Each case gives bot counts in SetBots order, then the expected money and experience
        ' gained in one tick. Case three owns CyberFurto, DDOS and HackearPessoas but not
        ' HackearSites, and gains 50+500 and 5+10. HackearPessoas adds nothing because
        ' HackearSites is missing. Case one lacks CyberFurto and gains nothing at all.
        Dim cases = {(New Integer() {0, 0, 1, 1, 1}, 0, 0),
                     (New Integer() {0, 1, 0, 1, 1}, 50, 5),
                     (New Integer() {0, 1, 1, 0, 1}, 550, 15),
                     (New Integer() {1, 1, 1, 1, 0}, 1560, 36),
                     (New Integer() {1, 1, 1, 1, 1}, 6560, 86)}
        For Each owned In cases
            Dim bots = owned.Item1
            SetBots(bots(0), bots(1), bots(2), bots(3), bots(4))
            ' Gains are measured as differences from these values, because earlier cases have
            ' already changed them.
            Dim money = Variaveis.Dinheiro, experience = Variaveis.Experiencia
            Dim ticked = False
            Dim onTick As EventHandler = Sub() ticked = True
            AddHandler Game.Timer1.Tick, onTick
            ' Timer1 ticks only while messages are pumped, so the loop pumps them and gives up
            ' after five seconds, which makes the assertion below fail instead of the test
            ' hanging.
            Dim deadline = Date.Now.AddSeconds(5)
            Do Until ticked OrElse Date.Now > deadline
                Application.DoEvents()
                Threading.Thread.Sleep(5)
            Loop
            ' Removing the handler stops one flag-setting handler piling up per case.
            RemoveHandler Game.Timer1.Tick, onTick
            Assert.True(ticked)
            Assert.Equal({owned.Item2, owned.Item3}, {Variaveis.Dinheiro - money, Variaveis.Experiencia - experience})
        Next
    End Sub

    <Fact>
    Public Sub EnfeiteShowsThePicture()
        ' Button12 sits on the shop tab, so that tab is selected first, as in the shop test.
        Game.TabControl1.SelectedTab = Game.TabPage2
        Click(Game.Button12, 1)
        Assert.True(Game.PictureBox1.Visible)
        Assert.NotNull(Game.PictureBox1.Image)
        Assert.False(Game.Button12.Visible OrElse Game.Label3.Visible)
    End Sub

    <Fact>
    Public Sub NasaRunsTheEndingOnlyOnYesAndEndsTheGameEitherWay()
        ' UnlockAll reveals Button11, which starts the ending.
        UnlockAll()
        Dim closes = 0
        AddHandler Game.FormClosing, Sub(sender As Object, e As FormClosingEventArgs)
                                         closes += 1
                                         e.Cancel = True ' keeps the form for the next answer
                                     End Sub
        ' Answering No gives only the question, yet the form still tries to close once.
        Answers.Answer = DialogResult.No
        Click(Game.Button11, 1)
        Assert.Equal({"Você quer mesmo continuar a fazer isso?"}, Answers.Texts)
        Assert.Equal(1, closes)

        Answers.Texts.Clear()
        Answers.Answer = DialogResult.Yes
        ' Answering Yes runs eight message boxes, ending with the thanks, and then a second close.
        Click(Game.Button11, 1)
        Assert.Equal(8, Answers.Texts.Count)
        Assert.Equal("Obrigado por jogar!", Answers.Texts(7))
        Assert.Equal(2, closes)
    End Sub
End Class
