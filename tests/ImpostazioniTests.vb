Public Class ImpostazioniTests

    <Fact>
    Public Sub SalvaECaricaRestituisconoOgniImpostazione()
        AvviaConCartella(Sub()
                             With F.Form3
                                 .CheckBox5.Checked = True
                                 .CheckBox7.Checked = True
                                 .CheckBox6.Checked = True
                                 .CheckBox1.Checked = False
                                 .CheckBox2.Checked = True
                                 .CheckBox4.Checked = True
                                 .CheckBox8.Checked = True
                                 .CheckBox9.Checked = True
                                 .CheckBox10.Checked = False
                                 .CheckBox11.Checked = True
                                 .CheckBox12.Checked = True
                                 .CheckBox15.Checked = True
                                 .ComboBox1.SelectedIndex = 6
                                 .ComboBox2.SelectedIndex = 4
                                 .ComboBox3.SelectedIndex = 5
                                 .ComboBox4.SelectedIndex = 2
                                 .ComboBox5.SelectedIndex = 3
                                 .ComboBox6.SelectedIndex = 0
                                 .ComboBox7.SelectedIndex = 7
                                 .ComboBox8.SelectedIndex = 3
                                 .ComboBox9.SelectedIndex = 2
                                 .ComboBox10.SelectedIndex = 5
                                 .ComboBox11.SelectedIndex = 1
                                 .TextBox3.Text = "40"
                                 .TextBox4.Text = "1200"
                                 .TextBox5.Text = "20"
                                 .TextBox8.Text = "900"
                                 .TextBox10.Text = "800"
                                 .TextBox11.Text = "a"
                                 .TextBox12.Text = "b"
                                 .TextBox13.Text = "pw"
                                 .CheckBox14.Checked = True
                                 .RadioButton6.Checked = True
                                 .RadioButton11.Checked = True
                                 .RadioButton8.Checked = True
                                 .RadioButton7.Checked = True
                             End With
                         End Sub)
        Dim file As String = IO.Path.Combine(Casa, "CPic", "Settings.txt")
        Dim salvate As String = IO.File.ReadAllText(file)
        Assert.Contains("Cattura tipo      : 1", salvate)
        Assert.Equal(800, F.Form4.Timer1.Interval)

        ' Come a un nuovo avvio: finestra delle impostazioni nuova e caricamento prima di avv = 1
        avv = 0
        F.Form3 = Nothing
        carica_impostazioni()
        avv = 1
        Assert.True(F.Form3.RadioButton7.Checked)
        Assert.True(F.Form3.RadioButton1.Checked)
        Assert.Equal(".png", estenz)
        salva_impostazioni()
        Assert.Equal(salvate, IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub CambioLinguaTraduceLeFinestre()
        Avvia()
        F.Form3.ComboBox11.SelectedIndex = 1
        Assert.Equal(1, lingua_menu)
        Assert.Equal("Save settings", F.Form3.Button1.Text)
        Assert.Equal("Disable Cpic", F.Cpic.DisattivaToolStripMenuItem.Text)
        Assert.Same(F.Form3.PictureBox30.Image, F.Form3.PictureBox28.Image)
        F.Form3.ComboBox11.SelectedIndex = 0
        Assert.Equal("Salva impostazioni", F.Form3.Button1.Text)
        Assert.Equal("Esci", F.Cpic.ToolStripMenuItem2.Text)
    End Sub

    <Fact>
    Public Sub AvvioConIlSistemaScriveLaChiaveRun()
        Avvia()
        Dim run As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        F.Form3.CheckBox13.Checked = True
        Assert.EndsWith("Cpic.exe", Microsoft.Win32.Registry.LocalMachine.OpenSubKey(run).GetValue("CPic"))
        F.Form3.CheckBox13.Checked = False
        Assert.Null(Microsoft.Win32.Registry.LocalMachine.OpenSubKey(run).GetValue("CPic"))
    End Sub
End Class
