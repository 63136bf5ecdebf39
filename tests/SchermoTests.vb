Public Class SchermoTests

    ' Primo avvio con le impostazioni del test, poi la cattura avviata: l'icona è sul desktop
    Private Function AvviaIcona(ByVal imposta As Action) As String
        Dim cartella As String = AvviaConCartella(imposta)
        Pausa(1000)
        Riduci()
        Attendi(Function() F.Form6.Visible And F.Form6.WindowState = FormWindowState.Normal)
        Pausa(1000)
        Return cartella
    End Function

    ' Icona sul desktop senza la cartella: ogni cattura chiede il nome nella finestra di salvataggio
    Private Sub IconaSenzaCartella()
        F.Form3.CheckBox9.Checked = True
        F.Form3.CheckBox10.Checked = False
    End Sub

    <Fact>
    Public Sub IconaSpostaCatturaLoSchermoECambiaModo()
        Dim cartella As String = AvviaIcona(Sub() F.Form3.CheckBox9.Checked = True)
        Esegui("xdotool", "mousemove 10 10 mousedown 1 mousemove 60 60 mousemove 110 90 mouseup 1")
        Attendi(Function() f6x > 50)
        Pausa(300)
        Esegui("xdotool", "click 3")
        Attendi(Function() IO.Directory.GetFiles(cartella).Length = 1)
        Using b As New Bitmap(IO.Path.Combine(cartella, "1.jpg"))
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, b.Size)
        End Using
        Assert.Equal(1, totcat)

        Esegui("xdotool", "click --repeat 2 1")
        Attendi(Function() F.Form3.RadioButton8.Checked)
        Assert.Equal(2, cattura_cosa)
        Assert.Same(F.Form3.PictureBox18.Image, F.Form6.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub SenzaCartellaSalvaNelTipoSceltoNellaFinestra()
        AvviaIcona(AddressOf IconaSenzaCartella)
        ' Tutto lo schermo, tipo JPEG (il secondo del filtro)
        Dim intero As String = IO.Path.Combine(Casa, "intero")
        SalvaConNome(intero, 2)
        Esegui("xdotool", "mousemove 10 10 click 3")
        Attendi(Function() IO.File.Exists(intero & ".jpg"))
        Pausa(500)
        Assert.Equal(New Byte() {&HFF, &HD8}, IO.File.ReadAllBytes(intero & ".jpg").Take(2).ToArray())

        ' Parte dello schermo, tipo PNG (il quarto)
        F.Form3.RadioButton8.Checked = True
        Esegui("xdotool", "mousemove 10 10 click 3")
        Attendi(Function() F.Form8.Visible)
        Pausa(500)
        Dim parte As String = IO.Path.Combine(Casa, "parte")
        SalvaConNome(parte, 4)
        Dim centro As Point = F.Form8.PointToScreen(New Point(150, 150))
        Esegui("xdotool", "mousemove " & centro.X & " " & centro.Y & " click 3")
        Attendi(Function() IO.File.Exists(parte & ".png"))
        Pausa(500)
        Assert.Equal(New Byte() {&H89, &H50}, IO.File.ReadAllBytes(parte & ".png").Take(2).ToArray())
        ' Demo: la seconda cattura le esaurisce, la cornice e l'icona restano nascoste
        Assert.False(F.Form8.Visible)
        Assert.False(F.Form6.Visible)
    End Sub

    <Fact>
    Public Sub SenzaCartellaLaSecondaCatturaDelloSchermoNascondeLIcona()
        AvviaIcona(AddressOf IconaSenzaCartella)
        For Each nome As String In {"primo", "secondo"}
            Dim file As String = IO.Path.Combine(Casa, nome)
            SalvaConNome(file, 1)
            Esegui("xdotool", "mousemove 10 10 click 3")
            Attendi(Function() IO.File.Exists(file & ".bmp"))
            Pausa(500)
        Next
        ' Demo: dopo la seconda cattura l'icona resta nascosta
        Assert.False(F.Form6.Visible)
        Assert.Equal("Catture esaurite", F.Cpic.Label38.Text)
    End Sub

    <Fact>
    Public Sub ParteDelloSchermoSalvaIPixelSottoLaCornice()
        Dim cartella As String = AvviaIcona(Sub()
                                                F.Form3.CheckBox9.Checked = True
                                                F.Form3.RadioButton8.Checked = True
                                                F.Form3.RadioButton6.Checked = True
                                            End Sub)
        Esegui("xsetroot", "-solid #3060c0")
        Pausa(1000)
        Esegui("xdotool", "mousemove 10 10 click 3")
        Attendi(Function() F.Form8.Visible)
        Pausa(500)
        Dim centro As Point = F.Form8.PointToScreen(New Point(150, 150))
        Esegui("xdotool", "mousemove " & centro.X & " " & centro.Y & " click 3")
        Attendi(Function() IO.Directory.GetFiles(cartella).Length = 1)
        Dim file As String = IO.Path.Combine(cartella, "1.png")
        Using b As New Bitmap(file)
            Assert.Equal(New Size(300, 300), b.Size)
        End Using
        Assert.Equal(&H3060C0, Colore(file, 150, 150))
        Assert.False(F.Form8.Visible)
        Assert.True(F.Form6.Visible)
        Assert.True(F.Cpic.Enabled)

        ' Demo: la seconda cattura le esaurisce e l'icona sparisce
        Pausa(500)
        Esegui("xdotool", "mousemove 10 10 click 3")
        Attendi(Function() F.Form8.Visible)
        Pausa(500)
        Esegui("xdotool", "mousemove " & centro.X & " " & centro.Y & " click 3")
        Attendi(Function() IO.Directory.GetFiles(cartella).Length = 2)
        Pausa(500)
        Assert.False(F.Form6.Visible)
        Assert.Equal("Catture esaurite", F.Cpic.Label38.Text)
    End Sub
End Class
