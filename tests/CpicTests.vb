Public Class CpicTests

    <Fact>
    Public Sub AvvioInDemoContaPoiPermetteLaCattura()
        Dim inizio As Date = Now
        Avvia()
        Assert.Equal(1, dimver)
        Assert.False(F.Cpic.Enabled)
        Assert.Equal(0, avvst)
        Assert.StartsWith("Versione demo (", F.Cpic.Label38.Text)
        Attendi(Function() avvst = 1)
        Assert.True(Now - inizio >= TimeSpan.FromSeconds(9))
        Assert.Equal("Versione demo (0)", F.Cpic.Label38.Text)
        Assert.True(F.Cpic.Enabled)
        ' Senza cartella di lavoro Avvia resta spento e si aprono le impostazioni
        Assert.False(F.Cpic.Button1.Enabled)
        Assert.True(F.Form3.Visible)
        Assert.Equal("Disattiva Cpic", F.Cpic.DisattivaToolStripMenuItem.Text)
        Assert.Equal("Avvia", toolTip1.GetToolTip(F.Cpic.Button1))
    End Sub

    <Fact>
    Public Sub RiavvioInDemoRestituisceIPulsanti()
        ' Impostazioni salvate da un avvio precedente
        cart_lav()
        F.Form3.TextBox1.Text = Casa
        salva_impostazioni()
        F.Form3 = Nothing
        Avvia()
        Assert.False(F.Cpic.Button1.Enabled)
        Attendi(Function() avvst = 1)
        Assert.True(F.Cpic.Button1.Enabled)
        Assert.True(F.Cpic.Button3.Enabled)
        Assert.True(F.Cpic.Button4.Enabled)
        Assert.False(F.Form3.Visible)
    End Sub

    <Fact>
    Public Sub ConIconaNellaSystemTrayAvviaRispondeAlClic()
        cart_lav()
        F.Form3.TextBox1.Text = Casa
        F.Form3.CheckBox16.Checked = True
        salva_impostazioni()
        ' Il programma come lo avvia l'utente; finito il conto alla rovescia un clic su Avvia
        Dim info As New ProcessStartInfo("mono", GetType(Global.CPic.Cpic).Assembly.Location)
        info.UseShellExecute = False
        Using programma As Process = Process.Start(info)
            Try
                ' Finito l'avvio: Mono ricrea la finestra di Cpic quando Timer3 cambia ShowInTaskbar
                Esegui("xdotool", "search --sync --onlyvisible --name ""^Versione demo \(0\)$""")
                Attendi(Function()
                            Dim finestra As String = Esegui("xdotool", "search --onlyvisible --name ^CPic$").Trim()
                            If finestra = "" Then Return True
                            Esegui("xdotool", "mousemove --window " & finestra & " " & (F.Cpic.Button1.Left + 10) & " " & (F.Cpic.Button1.Top + 10) & " click 1")
                            Pausa(1000)
                            Return False
                        End Function, 30)
                Copia(Immagine(Color.Red))
                Attendi(Function() IO.Directory.GetFiles(Casa, "*.jpg").Length = 1)
            Finally
                programma.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LaPasswordProteggeImpostazioniECartella()
        AvviaConCartella(Sub()
                             F.Form3.TextBox13.Text = "segreta"
                             Assert.True(F.Form3.CheckBox14.Enabled)
                             F.Form3.CheckBox14.Checked = True
                             F.Form3.TextBox13.Text = ""
                             Assert.False(F.Form3.CheckBox14.Checked)
                             Assert.False(F.Form3.CheckBox14.Enabled)
                             F.Form3.TextBox13.Text = "segreta"
                             F.Form3.CheckBox14.Checked = True
                         End Sub)
        Assert.Equal(1, prot)
        Assert.Same(F.Cpic.PictureBox3.Image, F.Cpic.PictureBox24.Image)

        F.Cpic.ToolStripMenuItem1.PerformClick()
        Assert.True(F.Form9.Visible)
        Assert.False(F.Form3.Visible)
        Assert.False(F.Cpic.Enabled)
        Assert.False(F.Form1.Timer1.Enabled)
        F.Form9.TextBox13.Text = "sbagliata"
        Assert.False(F.Form9.Button1.Enabled)
        ' Digitata e annullata, la password non resta a chi riapre la finestra
        F.Form9.TextBox13.Text = "segreta"
        F.Form9.Button2.PerformClick()
        F.Cpic.ToolStripMenuItem1.PerformClick()
        Assert.True(F.Form9.Visible)
        Assert.False(F.Form9.Button1.Enabled)
        F.Form9.TextBox13.Text = "segreta"
        F.Form9.Button1.PerformClick()
        Assert.Equal("", F.Form9.TextBox13.Text)
        Assert.True(F.Cpic.Enabled)
        Assert.True(F.Form1.Timer1.Enabled)

        F.Cpic.ToolStripMenuItem1.PerformClick()
        Assert.True(F.Form3.Visible)
    End Sub

    <Fact>
    Public Sub DisattivaFermaLaCatturaEApreLaCartella()
        Dim cartella As String = AvviaConCartella()
        Dim elenco As String = IO.Path.Combine(Casa, "cpic-explorer.txt")
        F.Cpic.Button4.PerformClick()
        Attendi(Function() IO.File.Exists(elenco) AndAlso IO.File.ReadAllText(elenco).Contains(cartella))

        F.Cpic.DisattivaToolStripMenuItem.PerformClick()
        Assert.Equal(0, cpic_attivo)
        Assert.Equal("Attiva Cpic", F.Cpic.DisattivaToolStripMenuItem.Text)
        Riduci()
        Copia(Immagine(Color.Red))
        Pausa(1500)
        Assert.Empty(IO.Directory.GetFiles(cartella))

        F.Cpic.DisattivaToolStripMenuItem.PerformClick()
        Assert.Equal("Disattiva Cpic", F.Cpic.DisattivaToolStripMenuItem.Text)
        Attendi(Function() IO.Directory.GetFiles(cartella).Length = 1)
    End Sub
End Class
