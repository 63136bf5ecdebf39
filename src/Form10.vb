' Scans a numbered series of image files for copies of the picture in imm and lets the user delete
' them. Button1 loads each file into imm2 and calls Compare, which sets the shared flag ttr to 1
' on a match, and the file number then goes into ListBox1. Button4 and Button2 stop a scan by
' setting the shared annulla flag, which the loop sees because it calls Application.DoEvents
' between files. Button3 deletes the listed files using the same naming pattern as the scan.
Imports System.Security.Cryptography

Public Class Form10
    Public Enum CompareResult
        ciCompareOk
        ciPixelMismatch
        ciSizeMismatch
    End Enum

    ''' <summary>
    ''' Reports the result through ttr as well as the return value: ttr ends at 1 only when the
    ''' sizes match and both SHA-256 digests agree byte for byte.
    ''' </summary>
    Public Function Compare(ByVal bmp1 As Bitmap, ByVal bmp2 As Bitmap) As CompareResult
        'Usato per identificare immagini identiche
        If Not Visible Then
            Exit Function
        End If

        ' When the form is hidden or a cancel is pending, the function exits before touching ttr.
        If annulla = 1 Then Exit Function
        ' Un errore arriva al chiamante con ttr a 0: il file non conta come identico
        ttr = 0

        Dim Result As CompareResult = CompareResult.ciCompareOk

        ' Different dimensions end the check before any encoding or hashing is done.
        If bmp1.Size <> bmp2.Size Then
            ttr = 0
            Return (CompareResult.ciSizeMismatch)
        End If

        'convert images to byte arrays
        Dim converter As New ImageConverter
        ' The hashes cover the bytes ImageConverter produces for each bitmap, so two images match
        ' only when those encoded buffers are equal.
        Dim img1buff As Byte() = CType(converter.ConvertTo(bmp1, GetType(Byte())), Byte())

        Dim img2buff As Byte() = CType(converter.ConvertTo(bmp2, GetType(Byte())), Byte())
        Dim dig1 As Byte()
        Dim dig2 As Byte()
        'hash both images
        Dim shaM As New SHA256Managed()
        dig1 = shaM.ComputeHash(img1buff)
        dig2 = shaM.ComputeHash(img2buff)

        'compare the hash
        Dim i As Integer = 0
        ' Both digests are 32 bytes, and the loop stops at the first differing byte because Result
        ' then leaves ciCompareOk.
        While i < dig1.Length AndAlso i < dig2.Length AndAlso Result = CompareResult.ciCompareOk
            If dig1(i) <> dig2(i) Then
                Result = CompareResult.ciPixelMismatch
                ttr = 0
            End If
            i += 1
        End While

        If Result = CompareResult.ciCompareOk Then ttr = 1
        Return (Result)
    End Function
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Elimina i file elencati, nominati come in Button1
        For Each c In ListBox1.Items
            ' For example, number 3 with prefix p and suffix s names the file p3s followed by
            ' estenz, inside direc_imm.
            IO.File.Delete(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & c & Form3.TextBox12.Text & estenz)
        Next
        ListBox1.Items.Clear()
        tot_imm = 0
        If lingua_menu = 0 Then
            Label3.Text = "Immagini trovate : 0"
        Else
            Label3.Text = "Images found : 0"
        End If
        Button3.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes the search window: setting annulla to 1 makes a scan still running in Button1 stop at
    ''' its next check, and Form1's timer is turned back on.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Computer.Clipboard.Clear()
        ridim2.Visible = False

        Me.Visible = False
        Label2.Text = "(1/" & contafile & ")"
        If lingua_menu = 0 Then
            Label3.Text = "Immagini trovate : 0"
        Else
            Label3.Text = "Images found : 0"
        End If
        ridim2.Image = Nothing
        Button3.Enabled = False
        Button1.Enabled = True
        Button4.Enabled = False

        Form1.Timer1.Enabled = True
        ttr = 0
        annulla = 1
        Cpic.Enabled = True
        If Form3.CheckBox9.Checked = True Then
            Form6.Visible = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListBox1.Items.Clear()
        Dim c As Integer = 1
        If contafile = 0 Then
            Exit Sub
        End If
        ' After a cancel or exit (annulla 1 or 2) a click resets tot_imm and starts the run.
        If annulla > 0 Then
            c = 1
            tot_imm = 0
            annulla = 0
        End If
        If Me.Visible = True Then

        Else
            c = 1
            Exit Sub
        End If
        Label2.Text = "(1/" & contafile & ")"
        If lingua_menu = 0 Then
            Label3.Text = "Immagini trovate : 0"
        Else
            Label3.Text = "Images found : 0"
        End If
        Button4.Enabled = True
        Button3.Enabled = False
        Button1.Enabled = False
        c = 1
        ttr = 0
        tot_imm = 0

        For c = 1 To contafile
            ' annulla 1 is a stop request from Button4 or Button2, and it becomes 2 once the loop
            ' has actually quit.
            If annulla = 1 Then
                annulla = 2
                Exit For
            End If

            ' With one file, the bar's maximum is forced to 1 so that a Value of 1 is in range.
            If contafile = 1 Then
                ProgressBar1.Maximum = 1
                ProgressBar1.Value = 1
            Else
                ProgressBar1.Value = c
            End If

            ' A load or compare error jumps to aa with ttr still 0, so that file is not counted.
            On Error GoTo ee
            ' The file name is the folder, prefix, number and suffix plus extension.
            imm2.Image = New Bitmap(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & c & Form3.TextBox12.Text & estenz)
            imm2.Size = imm2.Image.Size ' Mono: nascosta, AutoSize non la ridimensiona
            ridimenziona_controllo_im_prev()

            ' The returned CompareResult is ignored, and the branch at aa reads ttr instead.
            Compare(imm2.Image, imm.Image)
            ' DoEvents lets Button4 and Button2 clicks run mid-scan and change annulla.
            Application.DoEvents()

            GoTo aa
ee:
            Resume aa
aa:

            If ttr = 0 Then
                If annulla = 1 Then
                    annulla = 2
                    Exit For
                End If

                Label2.Text = "(" & c & "/" & contafile & ")"

            Else
                ' A match found after a stop request is not counted.
                If annulla < 1 Then
                    tot_imm = tot_imm + 1
                    ListBox1.Items.Add(c)
                    If lingua_menu = 0 Then
                        Label3.Text = "Immagini trovate : " & tot_imm
                    Else
                        Label3.Text = "Images found : " & tot_imm
                    End If


                    Application.DoEvents()
                    imm2.Image = Nothing

                End If
            End If

            ' ttr is cleared so the next file starts as not identical.
            ttr = 0
            Label2.Text = "(" & c & "/" & contafile & ")"

        Next c
        ' c exceeds contafile only when the loop ran to the end, because after Exit For the
        ' stopping handler has already set the buttons.
        If c > contafile Then
            Button1.Enabled = True
            Button4.Enabled = False
            If tot_imm > 0 Then
                Button3.Enabled = True
            Else
                Button3.Enabled = False
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Requests a stop: the loop sees annulla at 1 at its next check and ends, keeping the matches
    ''' found so far.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        annulla = 1
        ttr = 0
        Button1.Enabled = True
        Button4.Enabled = False
        Button1.Enabled = True
        If tot_imm > 0 Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
