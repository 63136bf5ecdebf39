''' <summary>
''' Polls the clipboard for a bitmap, saves each captured image, and can then show it briefly as a
''' preview near the top-right corner of the screen or through another form. Timer1 does the polling
''' and dispatches to one of several display modes. Each mode hands off to its own timer: Timer3,
''' Timer2 and Timer4 fade in, pause and fade out; Timer5 hides after its interval; Timer7 and
''' Timer8 call scorri and schermo_intero after a delay. The shared field trp tracks the current
''' opacity step. Cpic.Enabled is switched off while a capture or preview is in progress and back on
''' when it ends.
''' </summary>
Public Class Form1
    Private cattura As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Capturing is switched off while cpic_attivo or avvst is zero, so the tick does nothing.
        If cpic_attivo = 0 Then Exit Sub



        If avvst = 0 Then Exit Sub

        ' Any runtime error below jumps to errore, which re-enables Cpic so the busy state is not
        ' left stuck.
        On Error GoTo errore
        ' Any running display timer or any of these visible forms means a preview or dialog is
        ' already active, so Cpic is marked busy and this tick is skipped.
        If Timer2.Enabled = True Or Timer3.Enabled = True Or Timer4.Enabled = True Or Timer5.Enabled = True Or Timer6.Enabled = True Or Timer7.Enabled = True Or Timer8.Enabled = True Or Me.Visible = True Or Form4.Visible = True Or Form7.Visible = True Or Form10.Visible = True Then
            Cpic.Enabled = False
            Exit Sub
        Else
            Cpic.Enabled = True
        End If

        ' When dimver is 1 and totcat has reached mmisp, no more pictures are captured.
        If dimver = 1 And totcat >= mmisp Then Exit Sub

        ' With Normal and Maximized both rejected, capture continues only while Cpic is minimized.
        If Cpic.WindowState = FormWindowState.Normal Then Exit Sub
        If Cpic.WindowState = FormWindowState.Maximized Then Exit Sub
        If Form7.Visible = True Then Exit Sub


        If Timer2.Enabled = True Or Timer3.Enabled = True Or Timer4.Enabled = True Or Timer5.Enabled = True Or Timer6.Enabled = True Or Timer7.Enabled = True Or Timer8.Enabled = True Then Exit Sub

        If Clipboard.GetDataObject.GetDataPresent(DataFormats.Bitmap) Then


            ' Cpic stays disabled while the image is saved and the display path is chosen; each
            ' path below, or the error handler, turns it back on.
            Cpic.Enabled = False
            conta_file()

            ' Both picture boxes are emptied before salva_immagine, so any earlier preview is gone
            ' before the new capture is saved.
            Me.ridim.Image = Nothing

            Me.Corn.Image = Nothing
            salva_immagine()
            ' Controllo immagini identiche (Form10) al posto dell'anteprima, sulle immagini gia salvate
            If Form3.CheckBox15.Checked = True And Form7.Visible = False Then
                ' Polling stops while the identical-image check runs, so a second capture cannot
                ' start in the meantime.
                Timer1.Enabled = False
                ridimenziona_controllo_immagini()
                controlla_totcat()
                ' Dopo il conteggio: finite le catture della demo la finestra non si apre
                Form10.Visible = Not (dimver = 1 And totcat >= mmisp)
                Exit Sub
            End If
            ' cambio dimensione form1
            Select Case Form3.ComboBox6.SelectedItem

                ' Sets the form and Corn to a square size based on the chosen scale; for example,
                ' 50 gives 232 by 232. Any other selection leaves the current size unchanged.
                Case 25
                    Me.Width = 150
                    Me.Height = 150
                    Me.Corn.Width = 150
                    Me.Corn.Height = 150

                Case 50
                    Me.Width = 232
                    Me.Height = 232
                    Me.Corn.Width = 232
                    Me.Corn.Height = 232

                Case 75
                    Me.Width = 280
                    Me.Height = 280
                    Me.Corn.Width = 280
                    Me.Corn.Height = 280
                Case 100
                    Me.Width = 332
                    Me.Height = 332
                    Me.Corn.Width = 332
                    Me.Corn.Height = 332
            End Select


            If Form3.CheckBox2.Checked = True Then suona_file()


            ' Reaching the code after this block implies CheckBox1 is checked, so the later
            ' display branches only need to test the radio buttons.
            If Form3.CheckBox1.Checked = False Then
                ' NON VEDO il ridimensionamento, allora non controllo nemmeno radiobutton2

                    ' MOSTRA STRUTTURA DELLE DIRECTORY
                    If Form3.CheckBox8.Checked = True Then
                        open_folder()
                    End If

                    conta_file()
                    ' Clearing the clipboard stops the next tick from finding the same bitmap and
                    ' saving it again.
                    My.Computer.Clipboard.Clear()


                    ' Timer1 is still enabled on this path, so polling simply continues with no
                    ' preview.
                    Cpic.Enabled = True
                    ' Con Form7 aperta conta solo Sovrascrivi
                    If Form7.Visible = False Then controlla_totcat()
                    Exit Sub

            End If

            ' VEDO DEFINITAMENTE il ridimensionamento
            ridimensiona()

            conta_file()
            My.Computer.Clipboard.Clear()
            ' Polling stops while the preview is shown; the fade-out in Timer4, the hide in
            ' Timer5, esci_schermo_intero and chiudi_scorri turn it back on.
            Timer1.Enabled = False

            If Form7.Visible = False Then
                ' Center mode maximizes Form4 and leaves the full-screen display to
                ' schermo_intero, which Timer8 calls after its interval.
                If Form3.RadioButton2.Checked = True Then     ' RIDIMENSIONA STA AL CENTRO

                    If Form3.CheckBox1.Checked = True Then

                        ' AL CENTRO DELLO SCHERMO 
                        Form4.ridim.Image = Nothing
                        Form4.Corn.Image = Nothing
                        Form4.WindowState = FormWindowState.Maximized

                        Timer8.Enabled = True
                        Exit Sub


                    End If

                End If
            End If

            If Form7.Visible = False Then
                If Form3.RadioButton1.Checked = True Then

                    If Form3.CheckBox1.Checked = True Then


                        ' INSERISCI TRASPARENTE SCORRE
                        ' SCORRIMENTO LATERALE
                        If Form3.ComboBox1.SelectedItem <> "100" Then
                            ' The fade-in starts at 0.1 opacity, and Timer3 raises it by 0.1 per
                            ' tick. For example, with trmin at 0.45, trp passes it at 0.5 after
                            ' four steps; Timer2 then pauses and Timer4 fades the form out.
                            Me.Opacity = 0.1
                            trp = 0.1
                            Me.Visible = True
                            Me.Show()
                            Me.Top = 1
                            Me.WindowState = FormWindowState.Normal  ' normale
                            ' This places the form against the right edge with a 1 px margin.
                            Me.Left = My.Computer.Screen.Bounds.Width - Me.Width - 1
                            Timer3.Enabled = True

                        Else
                            ' At 100 there is no fade: the form appears fully opaque, and Timer5
                            ' hides it after one interval.
                            Me.Top = 1
                            Me.Opacity = 1
                            trp = 1
                            Me.Visible = True
                            Me.Show()
                            Me.WindowState = FormWindowState.Normal
                            Me.Left = My.Computer.Screen.Bounds.Width - Me.Width - 1
                            Timer5.Enabled = True  ' programma timer

                        End If


                        Exit Sub
                    End If

                End If
            End If

            If Form7.Visible = False Then
                If Form3.RadioButton3.Checked = True And Form3.CheckBox1.Checked = True Then

                    ' ANGOLO
                    ' metti visibile == traspaernza
                    Me.Left = My.Computer.Screen.Bounds.Width - 1
                    ' The selected percentage string becomes an opacity; for example, "40" gives
                    ' 0.4. An unlisted value keeps the current opacity.
                    Select Case Form3.ComboBox3.SelectedItem

                        Case "10"
                            Me.Opacity = 0.1

                        Case "20"
                            Me.Opacity = 0.2

                        Case "30"
                            Me.Opacity = 0.3

                        Case "40"
                            Me.Opacity = 0.4

                        Case "50"
                            Me.Opacity = 0.5

                        Case "60"
                            Me.Opacity = 0.6

                        Case "70"
                            Me.Opacity = 0.7

                        Case "80"
                            Me.Opacity = 0.8

                        Case "90"
                            Me.Opacity = 0.9

                        Case "100"
                            Me.Opacity = 1

                    End Select

                    ' trp is set to 1 whatever opacity was chosen above.
                    trp = 1
                    Me.Visible = True
                    Me.Top = 1
                    Me.Show()
                    Me.WindowState = FormWindowState.Normal
                    Timer7.Enabled = True

                End If

            Else

                ' This Else belongs to the Form7.Visible test. While Form7 is open, Cpic stays
                ' disabled as long as Form3, Form4 or this form is showing.
                If Form3.Visible = True Or Form4.Visible = True Or Me.Visible = True Then
                    Cpic.Enabled = False

                    Exit Sub
                End If
                Cpic.Enabled = True
            End If

        End If

        Exit Sub

' Resume clears the error state before execution continues at riabilita.
errore:
        Resume riabilita
riabilita:
        Cpic.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Corn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corn.Click

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Timer2 is a one-shot pause. When it fires, it sets opacity to trmin and starts the
        ' fade-out.
        Timer2.Enabled = False
        ' INSERISCI TEMPO BREVE TRA UNO SCORRIMENTO E L'ALTRO
        Me.Opacity = trmin
        trp = trmin
        Timer4.Enabled = True

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' SCORRI SCORRIMENTO LATERALE 

        If trp > trmin Then
            ' The fade-in ends once trp exceeds trmin; until then, each tick raises it by 0.1.
            Timer3.Enabled = False
            Timer2.Enabled = True
        Else
            trp = trp + 0.1
            Me.Opacity = trp
        End If

    End Sub


    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Each tick lowers opacity by 0.1 until trp drops below 0.2. For example, starting at 0.5,
        ' trp steps through 0.4, about 0.3 and about 0.2 to about 0.1, and the next tick hides the
        ' form and resumes polling.
        If trp < 0.2 Then

            Me.ridim.Image = Nothing

            Me.imm.Image = Nothing

            Me.Corn.Image = Nothing

            Me.Visible = False


            Timer4.Enabled = False
            Timer1.Enabled = True
            Cpic.Enabled = True

            ' MOSTRA STRUTTURA DELLE DIRECTORY
            If Form3.CheckBox8.Checked = True Then
                open_folder()
            End If

            ' The capture count is checked only after the preview has ended and polling is back
            ' on.
            controlla_totcat()

        Else
            trp = trp - 0.1
            Me.Opacity = trp
        End If

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' A one-shot hide with no fade, used when the preview runs at full opacity.
        Timer5.Enabled = False

        Me.ridim.Image = Nothing

        Me.imm.Image = Nothing

        Me.Corn.Image = Nothing

        Me.Visible = False

        Timer1.Enabled = True
        Cpic.Enabled = True
        ' MOSTRA STRUTTURA DELLE DIRECTORY
        If Form3.CheckBox8.Checked = True Then
            open_folder()
        End If
        controlla_totcat()

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' A one-shot delay that runs chiudi_scorri only once.
        Timer6.Enabled = False
        chiudi_scorri()
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' A one-shot delay: the form is placed at the screen edge first, then scorri runs.
        Timer7.Enabled = False
        scorri()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub ridim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ridim.Click

    End Sub


    Private Sub ridim_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ridim.Paint

        Dim mystring As String
        ' The contafile value is drawn onto the preview only when CheckBox4 is checked.
        mystring = contafile
        If Form3.CheckBox4.Checked = True Then
            Dim font As Font = New Font("Arial", 12, FontStyle.Regular)
            Dim graphic = e.Graphics
            Dim Ypos As Single = ridim.Top + 5
            Dim xpos As Single = ridim.Left + 5
            graphic.DrawString(mystring, font, Brushes.Red, xpos, Ypos)
            ' A new font is created on every paint and is disposed right after drawing.
            font.Dispose()

        End If

    End Sub



    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick

        ' A one-shot delay between maximizing Form4 and switching to full screen.
        Timer8.Enabled = False
        schermo_intero()

    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
