' Stand-in for the Windows clipboard's pictures, compiled only off Windows: Mono's WinForms
' clipboard carries no pictures, so Clipboard.GetDataObject and My.Computer.Clipboard reach the
' X CLIPBOARD selection through xclip (image/png).
Public Class Clipboard

    Private Shared Function xclip(ByVal argomenti As String, Optional ByVal leggi As Boolean = True) As Byte()
        Dim info As New ProcessStartInfo("xclip", "-selection clipboard " & argomenti)
        info.UseShellExecute = False
        ' In scrittura xclip resta in attesa per servire la selezione: l'uscita non va catturata
        info.RedirectStandardOutput = leggi
        info.RedirectStandardError = leggi
        Using p As Process = Process.Start(info)
            Dim dati As New IO.MemoryStream
            If leggi Then p.StandardOutput.BaseStream.CopyTo(dati)
            p.WaitForExit()
            If p.ExitCode <> 0 Then Return Nothing
            Return dati.ToArray()
        End Using
    End Function

    Public Shared Function GetDataObject() As IDataObject
        Dim dati As New DataObject
        Dim formati As Byte() = xclip("-o -t TARGETS")
        If formati IsNot Nothing AndAlso Text.Encoding.ASCII.GetString(formati).Contains("image/png") Then
            Dim png As Byte() = xclip("-o -t image/png")
            If png IsNot Nothing AndAlso png.Length > 0 Then
                dati.SetData(DataFormats.Bitmap, New Bitmap(New IO.MemoryStream(png)))
            End If
        End If
        Return dati
    End Function

    Public Shared Sub SetImage(ByVal immagine As Image)
        Dim file As String = IO.Path.GetTempFileName()
        immagine.Save(file, Imaging.ImageFormat.Png)
        xclip("-t image/png -i """ & file & """", False)
        IO.File.Delete(file)
    End Sub

    Public Shared Sub Clear()
        xclip("-i /dev/null", False)
    End Sub
End Class

Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Clipboard() As Global.CPic.Clipboard
            Get
                Return New Global.CPic.Clipboard
            End Get
        End Property
    End Class
End Namespace
