Public Class Form8

    Private x As Integer
    Private y As Integer

    Private Function trascina() As MouseButtons
        ' Come Form6: con RadioButton10 il sinistro sposta e il destro cattura, altrimenti il contrario
        If Form3.RadioButton10.Checked = True Then Return MouseButtons.Left
        Return MouseButtons.Right
    End Function

    Private Sub Form8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown
        If e.Button = trascina() Then
            x = MousePosition.X - Left
            y = MousePosition.Y - Top
        End If
    End Sub

    Private Sub Form8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove
        If e.Button = trascina() Then
            Left = MousePosition.X - x
            Top = MousePosition.Y - y
        End If
    End Sub

    Private Sub Form8_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Panel1.MouseUp
        If e.Button = trascina() Then
            controllo_uscita_schermo_crop()
        ElseIf e.Button = MouseButtons.Left Or e.Button = MouseButtons.Right Then
            salva_schermo_crop()
            ' Dopo una cattura nella cartella, o l'ultima della demo, Form8 resta nascosta
            If Visible = False Then chiudi()
        End If
    End Sub

    Private Sub Form8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Private Sub Form8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Chiudere la cornice annulla la cattura
        If e.CloseReason <> CloseReason.UserClosing Then Exit Sub
        e.Cancel = True
        Visible = False
        chiudi()
    End Sub

    Private Sub chiudi()
        ' Finite le catture della demo l'icona resta nascosta, come la lascia controlla_totcat
        Form6.Visible = Not (dimver = 1 And totcat >= mmisp)
        Cpic.Enabled = True
    End Sub
End Class
