''' <summary>
''' Four triggers lead to the same exit: clicks on ridim, on Corn or on the form itself, and a
''' Timer1 tick. Each disables Timer1 and then calls esci_schermo_intero. When Form3's CheckBox4 is
''' checked, ridim's Paint handler draws contafile in red Arial 12, centred across ridim.
''' </summary>
Public Class Form4

    Private Sub ridim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ridim.Click

        ' Stopping the timer first keeps a pending tick from calling esci_schermo_intero a second
        ' time.
        Timer1.Enabled = False
        esci_schermo_intero()


    End Sub

    Private Sub Corn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corn.Click

        ' Same disable-then-exit order as ridim_Click.
        Timer1.Enabled = False
        esci_schermo_intero()


    End Sub

    Private Sub Form4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click

        Timer1.Enabled = False
        esci_schermo_intero()

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub ridim_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ridim.Paint

        ' The checkbox is read on each paint, so toggling it takes effect at ridim's next repaint.
        If Form3.CheckBox4.Checked = True Then
            Dim myFont As New Font("Arial", 12, FontStyle.Regular)
            Dim Disegna As Graphics = e.Graphics
            Dim testo As String = contafile
            Dim dimensione As SizeF = Disegna.MeasureString(testo, myFont)
            Dim Y As Single = ridim.Top + 5
            ' Centres the counter.
            Dim X As Single = ridim.Width / 2 - dimensione.Width / 2
            ' For a 200-wide ridim and text 40 wide, X = 100 - 20 = 80.
            Disegna.DrawString(testo, myFont, Brushes.Red, X, Y)
            ' A new Font is created on every paint, so each one is disposed after drawing.
            myFont.Dispose()

        End If

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One-shot: disabled on its first tick, so the preview closes once after 1500 ms.
        Timer1.Enabled = False
        esci_schermo_intero()


    End Sub

End Class
