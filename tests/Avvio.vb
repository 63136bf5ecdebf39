' Aiuti dei test: avviano CPic come fa il programma e lo guidano come un utente.
Module Avvio

    ReadOnly Property F() As Global.CPic.My.MyProject.MyForms
        Get
            Return Global.CPic.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Casa() As String
        Get
            Return Environment.GetEnvironmentVariable("HOME")
        End Get
    End Property

    Sub Attendi(ByVal condizione As Func(Of Boolean), Optional ByVal secondi As Integer = 20)
        Dim fine As Date = Now.AddSeconds(secondi)
        Do Until condizione()
            If Now > fine Then Throw New TimeoutException("condizione non raggiunta")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Sub Pausa(ByVal ms As Integer)
        Dim fine As Date = Now.AddMilliseconds(ms)
        Attendi(Function() Now > fine)
    End Sub

    ' La finestra principale si apre: impostazioni, licenza e, col Timer3, il resto dell'avvio
    Sub Avvia()
        F.Cpic.Show()
        Attendi(Function() avv = 1)
    End Sub

    ' Primo avvio in demo: finito il conto alla rovescia si sceglie la cartella in Form3 e si salva
    Function AvviaConCartella(Optional ByVal imposta As Action = Nothing) As String
        Avvia()
        Attendi(Function() avvst = 1)
        Dim cartella As String = IO.Path.Combine(Casa, "immagini")
        IO.Directory.CreateDirectory(cartella)
        F.Form3.TextBox1.Text = cartella
        If imposta IsNot Nothing Then imposta()
        F.Form3.Button1.PerformClick()
        Return cartella
    End Function

    ' Avvia la cattura: Cpic ridotta a icona
    Sub Riduci()
        F.Cpic.Button1.PerformClick()
        Attendi(Function() F.Cpic.WindowState = FormWindowState.Minimized)
    End Sub

    Function Immagine(ByVal colore As Color, Optional ByVal larghezza As Integer = 40, Optional ByVal altezza As Integer = 30) As Bitmap
        Dim b As New Bitmap(larghezza, altezza)
        Using g As Graphics = Graphics.FromImage(b)
            g.Clear(colore)
        End Using
        Return b
    End Function

    Function Esegui(ByVal programma As String, ByVal argomenti As String) As String
        Dim info As New ProcessStartInfo(programma, argomenti)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Using p As Process = Process.Start(info)
            Dim testo As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return testo
        End Using
    End Function

    ' La finestra di salvataggio è modale: la compila un altro programma, col nome e il tipo del filtro
    Sub SalvaConNome(ByVal file As String, ByVal tipo As Integer)
        Dim tasti As String = "Tab" & Replace(Space(tipo - 1), " ", " Down") & " Return"
        Process.Start("bash", "-c ""xdotool search --sync --onlyvisible --name '^Salva immagine dello schermo$' windowactivate --sync; " & _
                      "xdotool type '" & file & "'; xdotool key --delay 300 " & tasti & """")
    End Sub

    ' Copia un'immagine negli appunti di X da un altro programma (xclip)
    Sub Copia(ByVal immagine As Bitmap)
        Dim file As String = IO.Path.Combine(Casa, "copia.png")
        immagine.Save(file, Imaging.ImageFormat.Png)
        Dim info As New ProcessStartInfo("xclip", "-selection clipboard -t image/png -i " & file)
        info.UseShellExecute = False
        Process.Start(info).WaitForExit()
    End Sub

    Function AppuntiConImmagine() As Boolean
        Return Esegui("xclip", "-selection clipboard -o -t TARGETS").Contains("image/png")
    End Function

    Function Colore(ByVal file As String, ByVal x As Integer, ByVal y As Integer) As Integer
        Using b As New Bitmap(file)
            Return b.GetPixel(x, y).ToArgb() And &HFFFFFF
        End Using
    End Function

    Function ColoreSchermo(ByVal x As Integer, ByVal y As Integer) As Integer
        Using b As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(b)
            g.CopyFromScreen(x, y, 0, 0, New Size(1, 1))
            Return b.GetPixel(0, 0).ToArgb() And &HFFFFFF
        End Using
    End Function
End Module
