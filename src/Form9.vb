''' <summary>
''' A password gate: OK is enabled only while the typed text equals Form3.TextBox13's text. Both
''' buttons re-enable Cpic, clear the entry, hide the form, show Form6 when Form3.CheckBox9 is
''' checked and restart Form1.Timer1. Only OK also sets provprot and copies PictureBox1's image into
''' PictureBox24.
''' </summary>
Public Class Form9

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

        If Len(Me.TextBox13.Text) = 0 Then
            Me.Button1.Enabled = False

        End If

        ' This check runs after the empty-text check, so its result is the one that stays, and it
        ' is re-run on every keystroke.
        If Me.TextBox13.Text = Form3.TextBox13.Text Then
            Me.Button1.Enabled = True
        Else
            Me.Button1.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the OK path sets this flag; Cancel leaves it unchanged.
        provprot = 1
        Cpic.PictureBox24.Image = Cpic.PictureBox1.Image
        Cpic.Enabled = True
        ' Hide keeps this instance, so the typed text is cleared: next time OK waits for the password.
        Me.TextBox13.Text = ""
        Me.Hide()
        If Form3.CheckBox9.Checked = True Then
            Form6.Visible = True
        End If

        Form1.Timer1.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel takes the same steps as OK for hiding and resuming, but skips the flag and the
        ' image copy.
        Cpic.Enabled = True
        Me.TextBox13.Text = ""
        Me.Hide()
        If Form3.CheckBox9.Checked = True Then
            Form6.Visible = True
        End If
        Form1.Timer1.Enabled = True

    End Sub


    Private Sub Form9_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub Form9_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
