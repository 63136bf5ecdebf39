Public Class CatturaTests

    <Fact>
    Public Sub ImmagineCopiataSalvataNelFormatoScelto()
        Dim cartella As String = AvviaConCartella(Sub()
                                                      F.Form3.TextBox11.Text = "prima"
                                                      F.Form3.TextBox12.Text = "dopo"
                                                      F.Form3.RadioButton6.Checked = True
                                                  End Sub)
        Riduci()
        Copia(Immagine(Color.Blue, 200, 120))
        Dim file As String = IO.Path.Combine(cartella, "prima1dopo.png")
        Attendi(Function() IO.File.Exists(file))
        ' Anteprima in trasparenza, mostrata e nelle proporzioni dell'immagine, poi la cattura riprende
        Attendi(Function() F.Form1.Visible)
        Attendi(Function() ColoreSchermo(F.Form1.Left + F.Form1.Width \ 2, F.Form1.Top + F.Form1.Height \ 2) = &HFF)
        Assert.InRange(F.Form1.ridim.Width * 120 / F.Form1.ridim.Height, 195, 205)
        Attendi(Function() F.Form1.Visible = False And F.Form1.Timer1.Enabled)
        Assert.False(AppuntiConImmagine())
        Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, IO.File.ReadAllBytes(file).Take(4).ToArray())
        Assert.Equal(&HFF, Colore(file, 5, 5))
        Assert.Equal(1, contafile)
        Assert.Equal(1, totcat)
    End Sub

    <Fact>
    Public Sub SenzaAnteprimaSalvaESvuotaGliAppunti()
        Dim cartella As String = AvviaConCartella(Sub() F.Form3.CheckBox1.Checked = False)
        Riduci()
        Copia(Immagine(Color.Red))
        Attendi(Function() totcat = 1)
        Assert.False(F.Form1.Visible)
        Assert.True(IO.File.Exists(IO.Path.Combine(cartella, "1.jpg")))
        Assert.False(AppuntiConImmagine())
        ' Senza anteprima la modalita a schermo intero non conta: la cattura continua
        F.Form3.RadioButton2.Checked = True
        Copia(Immagine(Color.Green))
        Attendi(Function() totcat = 2)
        Assert.False(F.Form4.Visible)
        Assert.True(IO.File.Exists(IO.Path.Combine(cartella, "2.jpg")))
    End Sub

    <Fact>
    Public Sub AnteprimaASchermoIntero()
        AvviaConCartella(Sub() F.Form3.RadioButton2.Checked = True)
        Riduci()
        Copia(Immagine(Color.Red))
        Attendi(Function() F.Form4.Visible)
        Assert.Same(F.Form1.imm.Image, F.Form4.ridim.Image)
        Attendi(Function() F.Form4.Visible = False)
        Assert.True(F.Form1.Timer1.Enabled)
        Assert.Equal(1, totcat)
    End Sub

    <Fact>
    Public Sub AnteprimaInMovimentoCatturaDueImmaginiPoiEsaurite()
        Dim cartella As String = AvviaConCartella(Sub() F.Form3.RadioButton3.Checked = True)
        Riduci()
        Copia(Immagine(Color.Red))
        Attendi(Function() totcat = 1, 30)
        Copia(Immagine(Color.Green))
        Attendi(Function() totcat = 2, 30)
        Assert.Equal(2, IO.Directory.GetFiles(cartella).Length)
        ' Demo: due catture, poi basta
        Assert.Equal("Catture esaurite", F.Cpic.Label38.Text)
        Assert.False(F.Form1.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub NomeEsistenteMantieniOppureSovrascrivi()
        NomeEsistente(True)
    End Sub

    <Fact>
    Public Sub NomeEsistenteSenzaAnteprimaContaSoloSovrascrivi()
        NomeEsistente(False)
    End Sub

    Private Sub NomeEsistente(ByVal anteprima As Boolean)
        Dim cartella As String = AvviaConCartella(Sub()
                                                      F.Form3.RadioButton6.Checked = True
                                                      F.Form3.CheckBox1.Checked = anteprima
                                                  End Sub)
        Dim esistente As String = IO.Path.Combine(cartella, "2.png")
        Immagine(Color.Red).Save(esistente, Imaging.ImageFormat.Png)
        Riduci()
        Copia(Immagine(Color.Blue))
        Attendi(Function() F.Form7.Visible)
        Assert.Equal("2.png", F.Form7.Label5.Text)
        F.Form7.Button2.PerformClick()
        Assert.False(F.Form7.Visible)
        Assert.False(AppuntiConImmagine())
        Assert.True(F.Form1.Timer1.Enabled)
        Assert.Equal(&HFF0000, Colore(esistente, 1, 1))
        Assert.Equal(0, totcat)

        Copia(Immagine(Color.Blue))
        Attendi(Function() F.Form7.Visible)
        F.Form7.Button1.PerformClick()
        Assert.Equal(&HFF, Colore(esistente, 1, 1))
        Assert.Single(IO.Directory.GetFiles(cartella))
        Assert.Equal(1, totcat)
    End Sub

    <Fact>
    Public Sub ImmaginiIdenticheTrovateERimosse()
        Dim cartella As String = AvviaConCartella(Sub()
                                                      F.Form3.RadioButton6.Checked = True
                                                      F.Form3.CheckBox15.Checked = True
                                                  End Sub)
        Dim uguale As String = IO.Path.Combine(cartella, "1.png")
        Dim diversa As String = IO.Path.Combine(cartella, "2.png")
        Immagine(Color.Blue).Save(uguale, Imaging.ImageFormat.Png)
        Immagine(Color.Blue, 20, 20).Save(diversa, Imaging.ImageFormat.Png)
        Riduci()
        Copia(Immagine(Color.Blue))
        Attendi(Function() F.Form10.Visible)
        Assert.True(IO.File.Exists(IO.Path.Combine(cartella, "3.png")))
        Assert.False(F.Form1.Visible)
        Assert.Equal(1, totcat)

        annulla = 1 ' come dopo Annulla o Esci di un controllo precedente
        F.Form10.Button1.PerformClick()
        Assert.Equal(New Object() {1}, F.Form10.ListBox1.Items.Cast(Of Object).ToArray())
        Assert.Equal("Immagini trovate : 1", F.Form10.Label3.Text)
        F.Form10.Button3.PerformClick()
        Assert.False(IO.File.Exists(uguale))
        Assert.True(IO.File.Exists(diversa))
        Assert.Empty(F.Form10.ListBox1.Items)
        Assert.False(F.Form10.Button3.Enabled)

        F.Form10.Button2.PerformClick()
        Assert.False(AppuntiConImmagine())
        Assert.True(F.Form1.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ImmaginiIdenticheNonSuperanoLeCattureDellaDemo()
        Dim cartella As String = AvviaConCartella(Sub()
                                                      F.Form3.CheckBox15.Checked = True
                                                      F.Form3.CheckBox9.Checked = True
                                                      F.Form3.TextBox13.Text = "segreta"
                                                      F.Form3.CheckBox14.Checked = True
                                                  End Sub)
        Riduci()
        Copia(Immagine(Color.Red))
        Attendi(Function() F.Form10.Visible)
        F.Form10.Button2.PerformClick()
        Copia(Immagine(Color.Green))
        Attendi(Function() totcat = 2)
        Assert.False(F.Form10.Visible)
        Assert.False(F.Form6.Visible)
        Assert.True(F.Cpic.Enabled)
        Assert.Equal("Catture esaurite", F.Cpic.Label38.Text)
        Assert.True(F.Cpic.Button2.Enabled)
        Assert.False(F.Cpic.Button1.Enabled)

        ' La password annullata dalla system tray riaccende il controllo degli appunti: nessuna terza cattura
        F.Cpic.ToolStripMenuItem1.PerformClick()
        F.Form9.Button2.PerformClick()
        Assert.True(F.Form1.Timer1.Enabled)
        Pausa(500)
        F.Cpic.WindowState = FormWindowState.Minimized
        Copia(Immagine(Color.Blue))
        Pausa(1500)
        Assert.Equal(2, IO.Directory.GetFiles(cartella).Length)
    End Sub
End Class
