Public Class LicenzaTests

    Private ReadOnly licenza As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "System32.dll")

    <Fact>
    Public Sub SerialeErratoNonScriveLaLicenza()
        Avvia()
        F.Form3.TextBox2.Text = "1234567"
        F.Form3.TextBox6.Text = "1234567"
        F.Form3.TextBox7.Text = "1234567"
        F.Form3.TextBox9.Text = "1234567"
        Assert.False(IO.File.Exists(licenza))
        Assert.Equal(1, dimver)
        Assert.True(F.Form3.TextBox9.Enabled)
    End Sub

    <Fact>
    Public Sub LicenzaNonValidaDaLaDemo()
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(licenza))
        IO.File.WriteAllText(licenza, "non valida")
        Avvia()
        Assert.Equal(1, dimver)
        Assert.Equal(2, mmisp)
        Assert.True(F.Cpic.Timer2.Enabled)
        Assert.StartsWith("Versione demo (", F.Cpic.Label38.Text)
    End Sub
End Class
