''' <summary>
''' Runs a clicker game in one form: each job button fills its own progress bar and, every few
''' clicks, adds money (Dinheiro) and experience (Experiencia) to counters that all the handlers
''' share. Experience thresholds reveal the next job's button and bar along with the next unlock
''' button, in a fixed chain that ends at the final story button. Money buys bots, after which
''' Timer1 pays out on every tick and tops up the first bar. Each handler that changes a counter
''' rewrites Label1 (and Label2 when experience changes) from it.
''' </summary>
Public Class Home

    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgBox("Jogo feito pelo João Exemplo, meu Instagram é @jogador_exemplo")
        MsgBox("Seja bem-vindo(a) jogador! Nesse game o seu objetivo é hackear a NASA.")
        MsgBox("Em fim, boa sorte!")
        ' Set once the welcome boxes are dismissed. Since ProgressBar.Increment clamps at Maximum,
        ' this small range lets one Increment(5) from Timer1 fill the bar completely.
        ProgressBar1.Maximum = 5

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Payout is checked before the increment. The first payout comes on the 5th click, and
        ' after that one comes every 4th click, because the bar resets to 0 and then takes this
        ' same click's +1. Timer1 fills the bar to its Maximum of 5 while a bot is owned, so
        ' the check takes 4 or more.
        If ProgressBar1.Value >= 4 Then
            Dinheiro = Dinheiro + 10
            Experiencia = Experiencia + 1
            ProgressBar1.Value = 0
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência: " + Experiencia.ToString
        End If

        ' Once Dinheiro reaches 99999999 the bar stops advancing, so further clicks never lead to
        ' a payout. The other job buttons use 9999999 as their cap.
        If Dinheiro < 99999999 Then
            ProgressBar1.Increment(1)
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' BotSacolas is checked on its own, but each bot after BotCyberFurto is nested inside the
        ' one before it. A bought BotDDOS therefore pays nothing until BotCyberFurto is also
        ' owned. With all five bots, a tick adds 10+50+500+1000+5000 = 6560 to Dinheiro and
        ' 1+5+10+20+50 = 86 to Experiencia.
        If BotSacolas >= 1 Then ' verifica configuração do bot de hackear sacolas
            ' Five covers ProgressBar1's whole range, so any owned bot leaves the bar full and the
            ' next Button1 click pays out. Any later Increment in the same tick stays clamped at
            ' 5.
            ProgressBar1.Increment(5)
            Dinheiro = Dinheiro + 10
            Experiencia = Experiencia + 1
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência: " + Experiencia.ToString
        End If

        If BotCyberFurto <> 0 Then ' verifica configuração do bot de cyberfurto
            ProgressBar1.Increment(5)
            Dinheiro = Dinheiro + 50
            Experiencia = Experiencia + 5
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência: " + Experiencia.ToString
            If BotDDOS <> 0 Then ' verifica configuração do bot de DDOS
                ProgressBar1.Increment(5)
                Dinheiro = Dinheiro + 500
                Experiencia = Experiencia + 10
                Label1.Text = "R$" + Dinheiro.ToString
                Label2.Text = "Experiência: " + Experiencia.ToString
                If BotHackearSites <> 0 Then ' verifica configuração do bot de Hackear Sites Famosos
                    ProgressBar1.Increment(5)
                    Dinheiro = Dinheiro + 1000
                    Experiencia = Experiencia + 20
                    Label1.Text = "R$" + Dinheiro.ToString
                    Label2.Text = "Experiência: " + Experiencia.ToString
                    If BotHackearPessoas <> 0 Then ' verifica configuração do bot de Hackear Pessoas
                        ProgressBar1.Increment(5)
                        Dinheiro = Dinheiro + 5000
                        Experiencia = Experiencia + 50
                        Label1.Text = "R$" + Dinheiro.ToString
                        Label2.Text = "Experiência: " + Experiencia.ToString
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Experience is only compared, never spent, so the thresholds 10, 100, 500, 5000 and 10000
        ' are passed in order as it grows. Hiding Button2 on success keeps this unlock from
        ' running twice.
        If Experiencia >= 10 Then
            Button3.Show()
            ProgressBar2.Show()
            Button2.Hide()
            MsgBox("Agora você pode roubar as pessoas na internet!")
            Button4.Show()
        Else
            MsgBox("Você precisa de 10 de experiência para desbloquear!")
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Exact equality works because only this handler changes ProgressBar2, one step per click.
        ' Starting from 0, clicks 1 to 4 raise it to 4. The 5th click pays R$50 and 5 XP, resets
        ' the bar and steps it to 1, so after that every 4th click pays.
        If ProgressBar2.Value = 4 Then
            ProgressBar2.Value = 0
            Dinheiro = Dinheiro + 50
            Experiencia = Experiencia + 5
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência:" + Experiencia.ToString
        End If
        If Dinheiro < 9999999 Then
            ProgressBar2.Increment(1)
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Reveals the DDOS job and the next unlock button, and hides this one so it fires once.
        If Experiencia >= 100 Then
            Button5.Show()
            ProgressBar3.Show()
            Button4.Hide()
            MsgBox("Agora você pode dar DDOS em sites!")
            Button6.Show()
        Else
            MsgBox("Você precisa de 100 de experiência para desbloquear!")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Same four-click cycle as Button3, paying R$500 and 10 XP from ProgressBar3.
        If ProgressBar3.Value = 4 Then
            ProgressBar3.Value = 0
            Dinheiro = Dinheiro + 500
            Experiencia = Experiencia + 10
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência:" + Experiencia.ToString

        End If
        If Dinheiro < 9999999 Then
            ProgressBar3.Increment(1)
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Reveals the famous-sites job and the next unlock button, and hides this one.
        If Experiencia >= 500 Then
            Button7.Show()
            ProgressBar4.Show()
            Button6.Hide()
            MsgBox("Agora você pode invadir sites famosos!")
            Button8.Show()
        Else
            MsgBox("Você precisa de 500 de experiência para desbloquear!")
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Same four-click cycle as Button3, paying R$1000 and 20 XP from ProgressBar4.
        If ProgressBar4.Value = 4 Then
            ProgressBar4.Value = 0
            Dinheiro = Dinheiro + 1000
            Experiencia = Experiencia + 20
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência:" + Experiencia.ToString
        End If
        If Dinheiro < 9999999 Then
            ProgressBar4.Increment(1)
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Reveals the last job, Button9 with ProgressBar5, together with the final unlock button.
        If Experiencia >= 5000 Then
            Button9.Show()
            ProgressBar5.Show()
            Button8.Hide()
            MsgBox("Agora você hackear pessoas (tipo fisicamente mesmo)")
            Button10.Show()
        Else
            MsgBox("Você precisa de 5000 de experiência para desbloquear!")
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' This last unlock reveals only Button11, with no job bar attached.
        If Experiencia >= 10000 Then
            Button10.Hide()
            Button11.Show()
            MsgBox("Agora você pode invadir a NASA!!!")
            Button11.Show()
        Else
            MsgBox("Você precisa de 10000 de experiência para desbloquear!")
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        ' MsgBox with vbYesNo blocks until the player answers, and only vbYes plays the ending
        ' story.
        If MsgBox("Você quer mesmo continuar a fazer isso?", vbYesNo) = vbYes Then


            MsgBox("Você consegue quebrar 1 dos 602 firewalls e, depois de 192 horas de trabalho contínuo consegue quebrar todos os firewalls!")
            MsgBox("Você também conseguiu quebrar a senha do servidor principal. Cara, você é foda!")
            MsgBox("Você consegue acessar um dos satelites e vê uma coisa surpreendente...")
            MsgBox("Isso mesmo! ALIENS! Nem você acredita nisso por completo, você acha que deve ser algum tipo de alucinação por estar a horas tentando invadir.")
            MsgBox("O que você ganha com isso? Bom, você foi contar para as pessoas que aliens existem mais ninguém acreditou.")
            MsgBox("FIM")
            MsgBox("Obrigado por jogar!")
        End If
        ' The game ends whether the player answered Yes or No.
        Me.Close()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Same four-click cycle as Button3, paying R$5000 and 50 XP from ProgressBar5.
        If ProgressBar5.Value = 4 Then
            ProgressBar5.Value = 0
            Dinheiro = Dinheiro + 5000
            Experiencia = Experiencia + 50
            Label1.Text = "R$" + Dinheiro.ToString
            Label2.Text = "Experiência:" + Experiencia.ToString
        End If
        If Dinheiro < 9999999 Then
            ProgressBar5.Increment(1)
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Swaps Button12 and Label3 for PictureBox1, and since the button hides itself this can
        ' happen only once.
        PictureBox1.Show()
        Button12.Hide()
        Label3.Hide()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Requiring Dinheiro >= cost keeps the balance from going negative. Hiding the button and
        ' Label4 afterwards means BotSacolas goes from 0 to 1 only once, and 1 is all Timer1
        ' checks for. Only Label1 is refreshed because experience does not change.
        If Dinheiro >= 500 Then
            Dinheiro = Dinheiro - 500
            BotSacolas = BotSacolas + 1
            Label1.Text = "R$" + Dinheiro.ToString
            MsgBox("Você adquiriu o BOT para hackear sacolas, com isso agora o procedimento ficou automático!")
            Button13.Hide()
            Label4.Hide()
        Else
            MsgBox("Você não tem dinheiro para isso!")
        End If
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' Costs 1000. BotCyberFurto is the outer condition in Timer1, so the DDOS, sites and
        ' people bots depend on owning it.
        If Dinheiro >= 1000 Then
            Dinheiro = Dinheiro - 1000
            BotCyberFurto = BotCyberFurto + 1
            Label1.Text = "R$" + Dinheiro.ToString
            MsgBox("Você adquiriu o BOT para CyberFurto, com isso agora o procedimento ficou automático!")
            Button19.Hide()
            Label5.Hide()
        Else
            MsgBox("Você não tem dinheiro para isso!")
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Costs 5000, and Timer1 pays for it only when BotCyberFurto and BotDDOS are both owned.
        If Dinheiro >= 5000 Then
            Dinheiro = Dinheiro - 5000
            BotHackearSites = BotHackearSites + 1
            Label1.Text = "R$" + Dinheiro.ToString
            MsgBox("Você adquiriu o BOT para hackear sites famosos, com isso agora o procedimento ficou automático!")
            Button16.Hide()
            Label6.Hide()
        Else
            MsgBox("Você não tem dinheiro para isso!")
        End If
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Costs 10000, and Timer1 pays for it only when all the other bots except BotSacolas are
        ' owned.
        If Dinheiro >= 10000 Then
            Dinheiro = Dinheiro - 10000
            BotHackearPessoas = BotHackearPessoas + 1
            Label1.Text = "R$" + Dinheiro.ToString
            MsgBox("Você adquiriu o BOT para hackear pessoas, com isso agora o procedimento ficou automático!")
            Button17.Hide()
            Label8.Hide()
        Else
            MsgBox("Você não tem dinheiro para isso!")
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Costs 50000, the highest price in the shop, yet Timer1 pays for BotDDOS only when
        ' BotCyberFurto is also owned.
        If Dinheiro >= 50000 Then
            Dinheiro = Dinheiro - 50000
            BotDDOS = BotDDOS + 1
            Label1.Text = "R$" + Dinheiro.ToString
            MsgBox("Você adquiriu o BOT para dar DDOS, com isso agora o procedimento ficou automático!")
            Button15.Hide()
            Label7.Hide()
        Else
            MsgBox("Você não tem dinheiro para isso!")
        End If
    End Sub
End Class
