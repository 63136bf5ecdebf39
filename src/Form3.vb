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

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so this mode and preview image are set
        ' even while RadioButton8 is being cleared.
        cattura_cosa = 2
        Form6.PictureBox2.Image = PictureBox18.Image
        Select Case RadioButton8.Checked
            Case True
                ' The transparency controls are usable only while this mode is selected and
                ' CheckBox9 is ticked.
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
        ' SelectedItem is converted at run time, so items must be numeric percentages: an item of
        ' 80 gives Opacity 0.8, and a non-numeric item throws InvalidCastException.
        Form8.Opacity = ComboBox9.SelectedItem / 100

    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        color_border()

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        crea_lmt()

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        crea_lmt()

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        crea_lmt()

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        crea_lmt()

    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Select Case CheckBox7.Checked
            Case True
                ' The sound choice and its test button work only while CheckBox7 is ticked.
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

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The autostart entry is created or removed on every toggle, including when Checked is set
        ' from code.
        Select Case CheckBox13.Checked
            Case True
                Call crea_autoavvio()
            Case False
                Call elimina_autoavvio()


        End Select
    End Sub

    Private Sub ComboBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' While avv is 0, or once lm is 1, the selection is ignored. lm is set before
        ' lingua_di_sistema runs so any change raised during it exits here, and this handler never
        ' resets it.
        If avv = 0 Or lm = 1 Then
            Exit Sub
        End If
        ' The index is stored, not the text, so the item order in ComboBox11 decides the language.
        lingua_menu = ComboBox11.SelectedIndex
        lm = 1
        lingua_di_sistema()

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' An empty password clears the protection option as well as disabling it, so it cannot
        ' stay ticked without text.
        If Len(TextBox13.Text) = 0 Then
            CheckBox14.Enabled = False
            CheckBox14.Checked = False

        Else
            CheckBox14.Enabled = True
        End If

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case CheckBox14.Checked
            Case True
                Cpic.PictureBox24.Image = Cpic.PictureBox3.Image
                ' prot mirrors the checkbox, 1 ticked and 0 clear, and PictureBox24 shows the
                ' matching image.
                prot = 1
            Case False

                Cpic.PictureBox24.Image = Cpic.PictureBox1.Image
                prot = 0
        End Select
    End Sub

    Private Sub RadioButton9_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        estenz = ".bmp"
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case CheckBox16.Checked
            Case True
                ' CheckBox6 is cleared in both branches, and re-enabling it does not restore an
                ' earlier tick.
                CheckBox6.Checked = False
                CheckBox6.Enabled = False
            Case False
                CheckBox6.Checked = False
                CheckBox6.Enabled = True
        End Select
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
