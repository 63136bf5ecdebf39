' Event handlers for a settings window. Checkbox and radio changes enable or disable dependent
' controls, write shared settings such as cattura_cosa, estenz, prot and lingua_menu, and push
' values onto other forms: opacity on Form6 and Form8, the timer interval on Form4 and an icon
' image on Cpic. Text changes in TextBox2, TextBox6, TextBox7 and TextBox9 all go to crea_lmt, and
' Button1 saves through salva_impo_form3. Some enable rules are computed in more than one handler.
' Label43, ComboBox9 and PictureBox19 are enabled only while both CheckBox9 and RadioButton8 are
' checked, and both of those handlers apply that rule, so a change to it must be made in both
' places.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Checking RadioButton8 sets cattura_cosa to 2 and shows PictureBox18's image in
    ''' Form6.PictureBox2. When RadioButton8 is cleared, cattura_cosa is left as it is, because the
    ''' newly checked radio's own handler writes its value, for example 1 from RadioButton7.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        Select Case RadioButton8.Checked
            Case True
                cattura_cosa = 2
                Form6.PictureBox2.Image = PictureBox18.Image
                If CheckBox9.Checked Then
                    Label43.Enabled = True
                    ComboBox9.Enabled = True
                    PictureBox19.Enabled = True

                Else
                    Label43.Enabled = False
                    ComboBox9.Enabled = False
                    PictureBox19.Enabled = False

                End If
            Case False
                Label43.Enabled = False
                ComboBox9.Enabled = False
                PictureBox19.Enabled = False

        End Select
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' SelectedItem is converted late-bound and divided by 100, so the list items act as
        ' percentages. Selecting 80, for example, sets Form8's opacity to 0.8.
        Form8.Opacity = ComboBox9.SelectedItem / 100

    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        color_border()

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Each keystroke in any of the four text boxes reruns crea_lmt, so it runs once per
        ' character typed, not once per finished entry.
        crea_lmt()

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        crea_lmt()

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        crea_lmt()

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        crea_lmt()

    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ComboBox10 and Button5 follow CheckBox7, and CheckBox7 itself is enabled only while
    ''' CheckBox5 is checked (see CheckBox5_CheckedChanged).
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Select Case CheckBox7.Checked
            Case True
                ComboBox10.Enabled = True
                Button5.Enabled = True

            Case False
                ComboBox10.Enabled = False
                Button5.Enabled = False
        End Select
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        suona_file_avvio()

    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        colore_bordo_trasparenza()

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when Checked is set from code, so crea_autoavvio or
    ''' elimina_autoavvio runs on any change of the box, not only on user clicks.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        Select Case CheckBox13.Checked
            Case True
                Call crea_autoavvio()
            Case False
                Call elimina_autoavvio()


        End Select
    End Sub

    Private Sub ComboBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        ' The handler does nothing while avv is 0 or lm is 1. It sets lm to 1 before calling
        ' lingua_di_sistema, so any ComboBox11 change that code raises during that call is
        ' ignored. Nothing in this class resets lm, so later selections also stop here unless
        ' other code sets it back. Or evaluates both comparisons.
        If avv = 0 Or lm = 1 Then
            Exit Sub
        End If
        lingua_menu = ComboBox11.SelectedIndex
        lm = 1
        lingua_di_sistema()

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        ' Emptying TextBox13 disables CheckBox14 and clears it. If it was checked, clearing it
        ' fires CheckBox14's handler, which sets prot to 0 and restores Cpic's icon.
        If Len(TextBox13.Text) = 0 Then
            CheckBox14.Enabled = False
            CheckBox14.Checked = False

        Else
            CheckBox14.Enabled = True
        End If

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        ' prot mirrors the box as 1 or 0. Cpic.PictureBox24 shows Cpic.PictureBox3's image while
        ' the box is checked and Cpic.PictureBox1's image while it is cleared.
        Select Case CheckBox14.Checked
            Case True
                Cpic.PictureBox24.Image = Cpic.PictureBox3.Image
                prot = 1
            Case False

                Cpic.PictureBox24.Image = Cpic.PictureBox1.Image
                prot = 0
        End Select
    End Sub

    Private Sub RadioButton9_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        estenz = ".bmp"
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' CheckBox6 is unchecked in both branches, so every change of CheckBox16 resets it. It is
    ''' locked only while CheckBox16 is checked.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        Select Case CheckBox16.Checked
            Case True
                CheckBox6.Checked = False
                CheckBox6.Enabled = False
            Case False
                CheckBox6.Checked = False
                CheckBox6.Enabled = True
        End Select
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        salva_impo_form3()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The dialog opens at TextBox1's current path. Only on OK is the path replaced and the
        ' disk-space display refreshed by visualizza_spazio_e_rimanenza_hd; cancelling leaves both
        ' unchanged.
        Dim sfoglia As New FolderBrowserDialog
        sfoglia.SelectedPath = TextBox1.Text
        If sfoglia.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = sfoglia.SelectedPath
            visualizza_spazio_e_rimanenza_hd()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        suona_file()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        suona_file_cattura()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' CheckedChanged fires both for the radio being checked and for the one being cleared, so
        ' the test ensures only the newly selected format writes estenz.
        If RadioButton4.Checked Then estenz = ".jpg"
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then estenz = ".tiff"
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then estenz = ".png"
    End Sub

    ''' <summary>
    ''' Counterpart of RadioButton8: cattura_cosa 1, with PictureBox17's image as the preview in
    ''' Form6.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            cattura_cosa = 1
            Form6.PictureBox2.Image = PictureBox17.Image
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' Come CheckBox7: il suono della cattura e la sua prova solo con CheckBox11
        ComboBox7.Enabled = CheckBox11.Checked
        Button6.Enabled = CheckBox11.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ' Il suono all'avvio suona solo se Cpic parte ridotta a icona
        CheckBox7.Enabled = CheckBox5.Checked
    End Sub

    ''' <summary>
    ''' CheckBox12 needs both CheckBox9 and CheckBox10, the same rule CheckBox10's handler applies.
    ''' Label43 needs CheckBox9 and RadioButton8, and ComboBox9 and PictureBox19 copy
    ''' Label43.Enabled so the three always switch together. For example, with CheckBox9 checked,
    ''' CheckBox10 cleared and RadioButton8 checked: CheckBox12 ends up disabled, while Label43,
    ''' ComboBox9 and PictureBox19 end up enabled.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        ' L'icona sul desktop abilita le opzioni di cattura
        CheckBox10.Enabled = CheckBox9.Checked
        CheckBox11.Enabled = CheckBox9.Checked
        CheckBox12.Enabled = CheckBox9.Checked And CheckBox10.Checked
        Label43.Enabled = CheckBox9.Checked And RadioButton8.Checked
        ComboBox9.Enabled = Label43.Enabled
        PictureBox19.Enabled = Label43.Enabled
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        ' La cartella delle immagini contiene la cattura solo se vi si salva
        CheckBox12.Enabled = CheckBox9.Checked And CheckBox10.Checked
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Same percentage conversion as ComboBox9, applied here to Form6: selecting 50 sets its
        ' opacity to 0.5.
        Form6.Opacity = ComboBox8.SelectedItem / 100
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        ' Val reads only the leading number, so "250ms" gives 250, while "abc" or an empty box
        ' gives 0 and leaves the interval at its previous value. The Double is converted when
        ' assigned to the Integer interval, so 100.4 becomes 100.
        If Val(TextBox10.Text) > 0 Then Form4.Timer1.Interval = Val(TextBox10.Text)
    End Sub
End Class
