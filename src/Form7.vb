Public Class Form7

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sovrascrive il file esistente con la nuova immagine, come salva_immagine
        ridim1.Image.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & (contafile + 1) & Form3.TextBox12.Text & estenz, formato_immagine())
        chiudi()
        conta_file()
        controlla_totcat()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Mantiene il file esistente
        chiudi()
    End Sub

    Private Sub chiudi()
        ' La clipboard contiene ora l'immagine esistente: va svuotata
        My.Computer.Clipboard.Clear()
        Me.Hide()
        Form1.Timer1.Enabled = True
        Cpic.Enabled = True
        If Form3.CheckBox9.Checked = True Then
            Form6.Visible = True
        End If
    End Sub
End Class
