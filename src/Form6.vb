''' <summary>
''' Shows a 27-by-27 icon window that the user drags around the screen and clicks to start a capture
''' action chosen on Form3. Form3.RadioButton10 decides which mouse button drags PictureBox2 and
''' which one acts. MouseDown records the grab offset. MouseMove moves the form and copies its
''' position into the shared f6x and f6y. MouseUp either runs the screen check and saves settings,
''' or calls salva_schermo or opens Form8. Double-clicking toggles Form3 between RadioButton7 and
''' RadioButton8, and the mouse handlers do nothing while doppio_clk is 1 or Cpic.Timer2 is running.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Offset of the grab point inside PictureBox2, taken from e.X and e.Y on the drag button's
    ''' MouseDown and subtracted from the screen cursor position in MouseMove.
    ''' </summary>
    Private x As Integer
    Private y As Integer

    Private Sub Form6_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Every activation resets the size and moves the form back to f6x and f6y, so it returns
        ' to the position the last drag stored.
        Width = 27
        Height = 27
        Left = f6x
        Top = f6y

    End Sub

    
    Private Sub Form6_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' L'icona resta sul desktop anche se il window manager la riduce insieme a Cpic
        If Visible And WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Normal
    End Sub

    Private Sub Form6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Width = 27
        Height = 27


        ' Values below 1 are clamped to 0, so a start position of Left = -15 puts the form at the
        ' left screen edge.
        If Left < 1 Then Left = 0
        If Top < 1 Then Top = 0

    End Sub


    Private Sub Form6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

    End Sub

    Private Sub Form6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove


    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick

        ' Held at 1 while the mode toggles, so the mouse handlers, which exit on doppio_clk = 1,
        ' ignore input meanwhile; both branches set it back to 0.
        doppio_clk = 1
        ' The current RadioButton7 state picks the opposite mode. Unchecked switches to mode 1:
        ' RadioButton7, the PictureBox17 image, and ComboBox9, Label43 and PictureBox19 enabled.
        ' Checked switches to mode 2: RadioButton8, the PictureBox18 image, and those controls
        ' disabled.
        Select Case Form3.RadioButton7.Checked

            Case False

                cattura_cosa = 1

                PictureBox2.Image = Form3.PictureBox17.Image

                Form3.Label43.Enabled = True
                Form3.ComboBox9.Enabled = True
                Form3.PictureBox19.Enabled = True

                doppio_clk = 0
                Form3.RadioButton7.Checked = True


            Case True

                cattura_cosa = 2

                PictureBox2.Image = Form3.PictureBox18.Image

                Form3.Label43.Enabled = False
                Form3.ComboBox9.Enabled = False
                Form3.PictureBox19.Enabled = False
                Form3.RadioButton8.Checked = True

                doppio_clk = 0

        End Select

    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown

        If doppio_clk = 1 Then Exit Sub

        If Cpic.Timer2.Enabled = True Then Exit Sub

        ' With RadioButton10 unchecked the right button drags and the left one acts; checked swaps
        ' them. MouseMove and MouseUp use the same mapping, so all three must change together.
        Select Case Form3.RadioButton10.Checked

            Case False

                Select Case e.Button

                    Case Windows.Forms.MouseButtons.Left

                    Case Windows.Forms.MouseButtons.Right

                        x = e.X
                        y = e.Y


                End Select


            Case True

                Select Case e.Button

                    Case Windows.Forms.MouseButtons.Left

                        x = e.X
                        y = e.Y

                    Case Windows.Forms.MouseButtons.Right


                End Select


        End Select

    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove

        If doppio_clk = 1 Then Exit Sub

        If Cpic.Timer2.Enabled = True Then Exit Sub

        Select Case Form3.RadioButton10.Checked

            Case False


                Select Case e.Button

                    Case Windows.Forms.MouseButtons.Left

                    Case Windows.Forms.MouseButtons.Right

                        in_mov = 1

                        ' x and y hold where the button was grabbed, so the grab point stays under
                        ' the cursor.
                        Left = MousePosition.X - x
                        ' Storing the position in f6x and f6y lets Activated restore it. Example:
                        ' a grab offset of (10, 5) with the cursor at (300, 200) gives Left 290
                        ' and Top 195.
                        f6x = Left

                        Top = MousePosition.Y - y
                        f6y = Top


                End Select


            Case True

                Select Case e.Button

                    Case Windows.Forms.MouseButtons.Left

                        in_mov = 1

                        Left = MousePosition.X - x
                        f6x = Left

                        Top = MousePosition.Y - y
                        f6y = Top

                    Case Windows.Forms.MouseButtons.Right

                End Select

        End Select

    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp


        If doppio_clk = 1 Then Exit Sub

        If Cpic.Timer2.Enabled = True Then Exit Sub


        Select Case Form3.RadioButton10.Checked

            Case False

                Select Case e.Button

                    Case Windows.Forms.MouseButtons.Right

                        ' Releasing the drag button runs controllo_uscita_schermo before
                        ' salva_impostazioni, so the save follows the screen check.
                        controllo_uscita_schermo()
                       
                        salva_impostazioni()

                    Case Windows.Forms.MouseButtons.Left

                        ' On release of the action button, mode RadioButton7 calls salva_schermo
                        ' and mode RadioButton8 opens Form8; both exit before in_mov is reset.
                        If Form3.RadioButton7.Checked = True Then

                            salva_schermo()
                            Exit Sub

                        ElseIf Form3.RadioButton8.Checked = True Then

                            ' Cpic is disabled and this icon is hidden while Form8 shows centered
                            ' at 300 by 300. ComboBox9 holds a percentage, so 80 gives an Opacity
                            ' of 0.8.
                            Cpic.Enabled = False

                            Form8.StartPosition = FormStartPosition.CenterScreen
                            Form8.Width = 300
                            Form8.Height = 300
                            Form8.Visible = True
                            Form8.Opacity = Form3.ComboBox9.SelectedItem / 100

                            Me.Visible = False
                            Exit Sub

                        End If

                End Select


            Case True


                Select Case e.Button

                    Case Windows.Forms.MouseButtons.Left

                        controllo_uscita_schermo()
                       
                        salva_impostazioni()


                    Case Windows.Forms.MouseButtons.Right

                        If Form3.RadioButton7.Checked = True Then

                            salva_schermo()
                            Exit Sub

                        ElseIf Form3.RadioButton8.Checked = True Then

                            Cpic.Enabled = False

                            Form8.StartPosition = FormStartPosition.CenterScreen
                            Form8.Width = 300
                            Form8.Height = 300
                            Form8.Visible = True

                            Form8.Opacity = Form3.ComboBox9.SelectedItem / 100

                            Me.Visible = False
                            Exit Sub

                        End If
                End Select


        End Select

        in_mov = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

          
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted


    End Sub
End Class
