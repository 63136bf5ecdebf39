''' <summary>
''' Shared state and procedures for a screen-capture program that also saves and shows clipboard
''' images; its public fields carry settings, counters and scratch values between Cpic and the
''' numbered forms, and every procedure reads or writes those forms' controls directly. Settings are
''' written as fixed-width "label : value" lines to Settings.txt under aPath &amp; slach &amp;
''' "CPic" by salva_impostazioni and read back by position in carica_impostazioni, so cart_lav must
''' have set aPath and slach first. Captures go through salva_schermo (the whole primary screen) or
''' salva_schermo_crop (the area under Form8), and clipboard images go through salva_immagine. Each
''' of them names its file prefix + (contafile + 1) + suffix + extension, using the count that
''' conta_file refreshes. chk_lmt sets dimver from a registration marker file; in demo mode
''' controlla_totcat counts finished captures and notifications and locks the main window when the
''' count reaches mmisp.
''' </summary>
Module Module1
    ''''''''dichiarazione variabili e costanti

    'Aggiornamento procedure veccio Cpic 8 in Cpic 9 del 15/05/2010 -Inizio
    'Variabili usate dopo il 15/05/2010 e prima del 15/05/2010
    Public pulsstr(5) As Integer
    ''' <summary>
    ''' cx, cy, ix, iy and perc are scratch values shared by every resize routine in this module:
    ''' container width and height, image width and height, and the last scale factor. Each routine
    ''' assigns them before reading them, so they carry nothing from one call to the next.
    ''' </summary>
    Public cx As Double
    Public cy As Double
    Public ix As Double
    Public iy As Double
    Public perc As Double
    Public trp As Double
    ''' <summary>
    ''' Number of .bmp, .jpg, .tiff and .png files in the working folder, as counted by conta_file.
    ''' Every save builds the next file name from contafile + 1, so the count must be refreshed
    ''' before a name is built.
    ''' </summary>
    Public contafile As Integer
    Public nasc As Integer
    Public avv As Integer
    ''' <summary>
    ''' Primary screen width and height in pixels, captured by schermo_intero and used to size and
    ''' centre the full-screen frame on Form4.
    ''' </summary>
    Public xxw As Integer
    Public xxh As Integer
    ''' <summary>
    ''' Saved position of the capture icon window Form6. The values are loaded from settings 27 and
    ''' 28, written back by salva_impostazioni, and clamped to the screen by
    ''' controllo_uscita_schermo.
    ''' </summary>
    Public f6x As Integer
    Public f6y As Integer
    Public est_let As Integer
    Public est_num As Integer
    ''' <summary>
    ''' Capture type read from setting 33. 1 selects the whole-screen image and RadioButton7; 2
    ''' selects the part-of-screen image and RadioButton8.
    ''' </summary>
    Public cattura_cosa As Integer
    Public in_mov As Integer
    Public doppio_c As Integer
    Public prm As Integer
    Public strin As Integer
    Public avvst As Integer
    Public doppio_clk As Integer
    ''' <summary>
    ''' Selector for strip_menu: 0 greys out the tray menu items and 1 enables them.
    ''' </summary>
    Public strip_mnu As Integer
    'Aggiornamento procedure veccio Cpic 8 in Cpic 9 del 15/05/2010 -Fine

    'Variabili di Cpic 8 riutilizzate in Cpic 9
    Public spost_cp As Integer
    Public dir_pr As String
    ''' <summary>
    ''' Documents folder returned by cart_lav; the settings folder and file are built under it.
    ''' </summary>
    Public aPath As String
    ''' <summary>
    ''' crea_lmt and chk_lmt also recompute slach, from the local application data folder, so it
    ''' holds whatever the last of cart_lav, crea_lmt or chk_lmt decided.
    ''' </summary>
    Public slach As String 'per indicare se il percorso base finsce con \ o no (variabile di Cpic 8, in Cpic 9 slach è utilizzata anche per licenza)
        'se aPath = 'C:\' la variabile ' \ '
        'se aPath = 'C:' allora la variabile è '' , stringa vuota
    'Fine variabili di Cpic 8 riutilizzate in Cpic 9

    Public direc_imm As String
    Public aName As String
    Public slachreg As String 'variabile utilizzata per l'autoavvio da registro di sistema
    ''' <summary>
    ''' Set from setting 31 to one of .bmp, .jpg, .tiff or .png and appended to every saved file
    ''' name. The encoder is chosen separately from the format radio buttons.
    ''' </summary>
    Public estenz As String 'varibile per il salvataggio dell'estensione di immagine in creazione
    ''' <summary>
    ''' triniz, trmax and trfin become the intervals in milliseconds of Form1.Timer3, Timer2 and
    ''' Timer4. trmin is the ComboBox1 percentage divided by 100, for example "75" gives 0.75, with
    ''' "100" mapped to 1.
    ''' </summary>
    Public triniz As Double
    Public trmin As Double
    Public trmax As Double
    Public trfin As Double
    ''' <summary>
    ''' Local application data folder, recomputed by crea_lmt and chk_lmt before they look for the
    ''' registration marker file.
    ''' </summary>
    Public creadll As String
    ''' <summary>
    ''' Border colours stored as Win32 colour integers through ColorTranslator.ToWin32. colcornice
    ''' is used for Form1 and colcornice_tras for Form8, and both are saved as settings 36 and 38.
    ''' </summary>
    Public colcornice As Integer
    Public colcornice_tras As Integer
    ''' <summary>
    ''' Interface language: 0 is Italian and 1 is English. It comes from setting 40 and selects the
    ''' branch in lingua_di_sistema, crea_tooltip and every bilingual message.
    ''' </summary>
    Public lingua_menu As Integer
    ''' <summary>
    ''' Reset to 0 at the end of both branches of lingua_di_sistema.
    ''' </summary>
    Public lm As Integer
    Public annulla As Integer
    ''' <summary>
    ''' 0 makes the toggle menu item offer to enable and 1 makes it offer to disable; other values
    ''' leave its text unchanged.
    ''' </summary>
    Public cpic_attivo As Integer 'usata sulle scorciatoie
    ''' <summary>
    ''' In the shown code chk_lmt and crea_lmt set 0 for a registered copy, and chk_lmt sets 1 for
    ''' the demo.
    ''' </summary>
    Public dimver As Integer '-Usato dalla versione 8 una versione limitata (2 catture),mentre 1 usata dalla 8 registrata e dalla 9;
    ''' <summary>
    ''' Set to 10 by chk_lmt and by controllo_dimver, and displayed in parentheses after the demo
    ''' caption on Cpic.Label38.
    ''' </summary>
    Public scadtime As Integer 'serve a dare ritardo di 60 sec per chiudere le due catture della versione limitata
    ''' <summary>
    ''' Incremented once per call to controlla_totcat; chk_lmt and controllo_dimver reset it to 0.
    ''' </summary>
    Public totcat As Integer 'calcola le catture effettuate se uguali ad mmisp la versione limitata si spegne
    ''' <summary>
    ''' Assigned only in the demo branch of chk_lmt, where it becomes 2. While it is still 0 the
    ''' first increment of totcat already passes it, so the lock in controlla_totcat never fires.
    ''' </summary>
    Public mmisp As Integer 'Da utilizzare quando la versione demo che od oggi è sconosciuta supererà le
    'due catture se 11 corrisponde a due catture
    Public prot As Integer
    Public provprot As Integer
    Public fi As Integer
    Public fe As Integer
    Public ttr As Integer
    Public tot_imm As Integer = 0
    Public ee As Integer
    Private Datett As Double
    ''' <summary>
    ''' Single ToolTip shared by all forms. crea_tooltip configures it, and calling it again
    ''' replaces the text already attached to the same controls.
    ''' </summary>
    Public toolTip1 As New ToolTip
    ''''''''fine dichiarazione variabili e costanti
    '================================================================================
    ''''''''dichiarazione procedure

    Public Sub strip_menu()

        Select Case strip_mnu ' quando vale 0 i strip_menu non sono settati attivi nei loro simboli, e trasp_cpic viene poi impostato a 0
            'poichè non visualizzato, quando vale 1 gli strip_menu sono settati attivi nei loro simboli e trasp_cpic è visualizzato = 75%
            Case 0

                ' With strip_mnu = 0 both the settings item and the enable/disable item are greyed
                ' out; any value other than 0 or 1 changes nothing.
                Cpic.ToolStripMenuItem1.Enabled = False
                Cpic.DisattivaToolStripMenuItem.Enabled = False

            Case 1

                Cpic.ToolStripMenuItem1.Enabled = True

                ' The enable/disable item is turned on only once a working folder has been typed
                ' in Form3.TextBox1. With an empty path it keeps whatever Enabled state it had
                ' before.
                If Len(Form3.TextBox1.Text) > 0 Then

                    Cpic.DisattivaToolStripMenuItem.Enabled = True
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Rewrites every caption of the tray menu and of Form3, Form7, Form9 and Form10 in the
    ''' language chosen by lingua_menu; values other than 0 and 1 leave all captions untouched. In
    ''' each branch the demo captions are written first and then replaced when dimver = 0, so the
    ''' registered text has to stay after the demo text.
    ''' </summary>
    Public Sub lingua_di_sistema()

        Select Case lingua_menu

            Case 0
                ' cpic_attivo chooses the wording of the toggle item, 0 offering to enable and 1
                ' offering to disable; any other value keeps the current text.
                Select Case cpic_attivo

                    Case 0
                        Cpic.DisattivaToolStripMenuItem.Text = "Attiva Cpic" 'Cpic inattiva
                    Case 1
                        Cpic.DisattivaToolStripMenuItem.Text = "Disattiva Cpic" 'Cpic attiva

                End Select
                Cpic.ToolStripMenuItem2.Text = "Esci" 'Esce dal programma
                Cpic.ToolStripMenuItem1.Text = "Impostazioni" 'Visualizza finestra impostazioni
                Cpic.ApriCartellaImmaginiToolStripMenuItem.Text = "Apre cartella immagini"

                ' The language combo must already hold at least two items, because Items(0) and
                ' Items(1) are overwritten in place. SelectedIndex is then set to match the
                ' branch, so the combo and lingua_menu agree.
                Form3.ComboBox11.Items(0) = "Italiano"
                Form3.ComboBox11.Items(1) = "Inglese"
                Form3.ComboBox11.SelectedIndex = 0
                ' PictureBox29 holds the picture for this language and is copied into the visible
                ' PictureBox28; the English branch copies PictureBox30 instead.
                Form3.PictureBox28.Image = Form3.PictureBox29.Image
                Form3.Button1.Text = "Salva impostazioni"
                ' Pages 0 and 2 to 6 are renamed while page 1 keeps its caption, so the tab
                ' control needs at least seven pages or this line and those below throw.
                Form3.TabControl1.TabPages(0).Text = "Generale"
                Form3.TabControl1.TabPages(2).Text = "Notifica"
                Form3.TabControl1.TabPages(3).Text = "Effetti"
                Form3.TabControl1.TabPages(4).Text = "Cattura"
                Form3.TabControl1.TabPages(5).Text = "Protezione"
                Form3.TabControl1.TabPages(6).Text = "Licenza"
                Form3.Label38.Text = "Versione demo"
                Form3.Label56.Text = "Tutti i diritti riservati"
                Form3.Label3.Text = "Cartella di lavoro"
                Form3.Label4.Text = "File presenti"
                Form3.Label47.Text = "Spazio utilizzato"
                Form3.Label30.Text = "Capacità del disco"
                Form3.Label45.Text = "Spazio utilizzato"
                Form3.Label46.Text = "Spazio disponibile"
                Form3.Label14.Text = "Lingua"
                Form3.CheckBox13.Text = "Avvia con windows"
                Form3.CheckBox5.Text = "Avvia ridotto a icona"
                Form3.CheckBox7.Text = "Riproduci suono all'avvio se ridotto a icona"
                Form3.CheckBox6.Text = "Riduci a icona dopo aver salvato le impostazioni"
                Form3.CheckBox16.Text = "Visualizza icona nella system tray"
                Form3.Label59.Text = "File"
                Form3.Label58.Text = "Nota"
                Form3.Label2.Text = "Cambiare manualmente la cartella di destinazione solamente se si è sicuri di digitarla correttamente, altrimenti utlizzare il pulsante Sfoglia."
                Form3.Label1.Text = "Percorso di archiviazione"
                ' The browse button is left without text; its meaning is given by the tooltip set
                ' in crea_tooltip.
                Form3.Button2.Text = ""
                ' These placeholders stand until visualizza_spazio_e_rimanenza_hd fills the
                ' statistics from a readable folder.
                Form3.Label55.Text = "Spazio disponibile : n.d."
                Form3.Label48.Text = "(0 immagini)"
                Form3.Label35.Text = "Personalizzazione del nome dell'immagine (facoltativo)"
                Form3.Label34.Text = "Prima"
                Form3.Label37.Text = "Dopo"
                Form3.Label36.Text = "[ Contatore ]"
                Form3.Label41.Text = "Formato del file"
                Form3.CheckBox15.Text = "Controlla se esiste un'immagine identica (può richiedere molto tempo)"
                Form3.Label60.Text = "Notifica"
                Form3.Label5.Text = "Tipo di notifica"
                Form3.CheckBox1.Text = "Notifica con immagine"
                Form3.CheckBox2.Text = "Notifica con suono"
                Form3.CheckBox4.Text = "Visualizza contatore su immagine"
                Form3.CheckBox8.Text = "Apri cartella immagini dopo la copia"
                Form3.Label10.Text = "Modalità di notifica"
                Form3.RadioButton1.Text = "Trasparenza"
                Form3.RadioButton2.Text = "Schermo intero"
                Form3.RadioButton3.Text = "In movimento"
                Form3.Label11.Text = "Grandezza notifica"
                Form3.Label29.Text = "Durata"
                Form3.Label44.Text = "Colore del bordo"
                Form3.Label61.Text = "Effetti"
                Form3.Label15.Text = "Modalità movimento"
                Form3.Label19.Text = "Velocità in entrata"
                Form3.Label18.Text = "Durata"
                Form3.Label17.Text = "Velocità in uscita"
                Form3.Label20.Text = "Trasparenza"
                Form3.Label6.Text = "Modalità trasparenza"
                Form3.Label8.Text = "Ritardo in entrata"
                Form3.Label9.Text = "Durata"
                Form3.Label12.Text = "Ritardo in uscita"
                Form3.Label7.Text = "Trasparenza"
                Form3.Label62.Text = "Cattura"
                Form3.Label33.Text = "Modalità di cattura"
                Form3.RadioButton10.Text = "Clic sinistro [Modalità/Sposta] - Clic destro [Cattura]"
                Form3.RadioButton11.Text = "Clic sinistro [Cattura] - Clic destro [Modalità/Sposta]"
                Form3.Label32.Text = "Impostazioni visive per la cattura"
                Form3.Label42.Text = "Tipologia"
                Form3.Label31.Text = "Trasparenza"
                Form3.Label43.Text = "Trasparenza"
                Form3.CheckBox9.Text = "Icona sul desktop"
                Form3.CheckBox10.Text = "Salva nella cartella di archiviazione"
                Form3.CheckBox11.Text = "Notifica cattura con suono"
                Form3.CheckBox12.Text = "Apri cartella immagini dopo la cattura"
                Form3.RadioButton7.Text = "Schermo completo"
                Form3.RadioButton8.Text = "Parte dello schermo"
                Form3.Label13.Text = "Tutti i diritti riservati"
                Form3.Label22.Text = "Licenza"
                Form3.Label25.Text = "Versione demo"
                Form3.Label27.Text = "Il costo della licenza è di 12 Euro." + vbCrLf + vbCrLf + _
                "Vengono accettate varie modalità di pagamento,per altre modalità puoi contattarmi" + vbCrLf + _
                "all'indirizzo : info@software.example." + vbCrLf + vbCrLf + _
                "Per ricevere il numero di serie ti basterà avvisarmi dell'avvenuto pagamento."
                Form3.Label21.Text = "Versione 1.0"
                'dimver=0 significa che ho effettuato una registrazione valida
                If dimver = 0 Then

                    ' Registered state replaces the demo captions written just above, on Form3 and
                    ' on the main window's Label38.
                    Form3.Label25.Text = "Versione registrata"
                    Cpic.Label38.Text = "Versione registrata"
                    Form3.Label38.Text = "Versione registrata"
                    Form3.Label27.Text = "Grazie per aver effettuato la registrazione." + vbCrLf + _
                    "Da adesso qualsiasi aggiornamento verrà fornito gratuitamente."
                End If
                Form7.Text = "Salva file"
                Form7.Label30.Text = "Esiste gia un file con il solito nome."
                Form7.Label1.Text = "Esistente"
                Form7.Label3.Text = "Da salvare"
                Form7.Label4.Text = "Nome del file"
                Form7.Label8.Text = "Percorso"
                Form7.Label12.Text = "Dimensione"
                Form7.Label7.Text = "Nome del file"
                Form7.Label9.Text = "Destinazione"
                Form3.Label63.Text = "Protezione"
                Form3.Label65.Text = "Nota"
                Form3.Label64.Text = "Tramite la protezione e' possibile disabilitare le impostazioni e l'apertura" + vbCrLf + _
                "della cartella immagini da persone non autorizzate."
                Form3.Label66.Text = "Password"
                Form3.CheckBox14.Text = "Attiva protezione"
                Form9.Label65.Text = "Nota"
                Form9.Label64.Text = "Digitare la password per modificare le impostazioni e visualizzare la" + vbCrLf + _
                "cartella delle immagini."
                Form10.Text = "Controllo immagini identiche"
                Form10.Label3.Text = "Immagini trovate : 0"
                Form10.Label58.Text = "Nota"
                Form10.Button2.Text = "Esci"
                Form10.Button1.Text = "Avvia"
                Form10.Button3.Text = "Elimina immagini identiche"
                Form10.Button4.Text = "Annulla"
                Form10.Label1.Text = "Questa operazione può richiedere molto tempo. Premi avvia per iniziare il controllo" + vbCrLf + _
                "oppure annulla per sospendere." + vbCrLf + _
                "Annullando l'operazione non verranno perse l'immagini."
                ' Both language branches finish by resetting lm.
                lm = 0
            Case 1
                Select Case cpic_attivo

                    Case 0
                        Cpic.DisattivaToolStripMenuItem.Text = "Enable Cpic" 'Cpic inattiva
                    Case 1
                        Cpic.DisattivaToolStripMenuItem.Text = "Disable Cpic" 'Cpic attiva

                End Select
                Cpic.ToolStripMenuItem2.Text = "Exit" 'Esce dal programma
                Cpic.ToolStripMenuItem1.Text = "Settings" 'Visualizza finestra impostazioni
                Cpic.ApriCartellaImmaginiToolStripMenuItem.Text = "Open folder images"
                Form3.ComboBox11.Items(0) = "Italian"
                Form3.ComboBox11.Items(1) = "English"
                ' Index 1 matches lingua_menu = 1, so saving the settings writes the language back
                ' unchanged.
                Form3.ComboBox11.SelectedIndex = 1
                ' English branch: the language picture is taken from PictureBox30 instead of
                ' PictureBox29.
                Form3.PictureBox28.Image = Form3.PictureBox30.Image
                Form3.Button1.Text = "Save settings"
                Form3.TabControl1.TabPages(0).Text = "Main"
                Form3.TabControl1.TabPages(2).Text = "Notification"
                Form3.TabControl1.TabPages(3).Text = "Effects"
                Form3.TabControl1.TabPages(4).Text = "Capture"
                Form3.TabControl1.TabPages(5).Text = "Security"
                Form3.TabControl1.TabPages(6).Text = "License"
                Form3.Label38.Text = "Demo version"
                Form3.Label56.Text = "All right reserved"
                Form3.Label3.Text = "Working path"
                Form3.Label4.Text = "Existing files"
                Form3.Label47.Text = "Used space"
                Form3.Label30.Text = "HD drive capacity"
                Form3.Label45.Text = "Used space"
                Form3.Label46.Text = "Available space"
                Form3.Label14.Text = "Language"
                Form3.CheckBox13.Text = "Start with windows"
                Form3.CheckBox5.Text = "Start Minimized"
                Form3.CheckBox7.Text = "Play sound on startup if minimized"
                Form3.CheckBox6.Text = "Minimize after saving settings"
                Form3.CheckBox16.Text = "Show icon in system tray"
                Form3.Label59.Text = "File"
                Form3.Label58.Text = "Note"
                Form3.Label2.Text = "Manually change the target folder only if you are sure you type it correctly, otherwise use the Browse button."
                Form3.Label1.Text = "Storage path"
                Form3.Button2.Text = ""
                Form3.Label55.Text = "Space Available : n.d."
                Form3.Label48.Text = "(0 images)"
                Form3.Label35.Text = "Customizing the image name (optional)"
                Form3.Label34.Text = "Before"
                Form3.Label37.Text = "After"
                Form3.Label36.Text = "[ Counter ]"
                Form3.Label41.Text = "File Format"
                Form3.CheckBox15.Text = "Check if there is an identical image (may take a long time)"
                Form3.Label60.Text = "Notification"
                Form3.Label5.Text = "Notification Type"
                Form3.CheckBox1.Text = "Notification with image"
                Form3.CheckBox2.Text = "Notification with sound"
                Form3.CheckBox4.Text = "View counter on image"
                Form3.CheckBox8.Text = "Open the folder after copying images"
                Form3.Label10.Text = "Methods of notification"
                Form3.RadioButton1.Text = "Transparency"
                Form3.RadioButton2.Text = "Full screen"
                Form3.RadioButton3.Text = "Moving"
                Form3.Label11.Text = "Notify Size"
                Form3.Label29.Text = "Duration"
                Form3.Label44.Text = "Border Color"
                Form3.Label61.Text = "Effects"
                Form3.Label15.Text = "Motion mode"
                Form3.Label19.Text = "Input speed"
                Form3.Label18.Text = "Duration"
                Form3.Label17.Text = "Output speed"
                Form3.Label20.Text = "Transparency"
                Form3.Label6.Text = "Transparent mode"
                Form3.Label8.Text = "Entry Delay"
                Form3.Label9.Text = "Duration"
                Form3.Label12.Text = "Exit Delay"
                Form3.Label7.Text = "Transparency"
                Form3.Label62.Text = "Capture"
                Form3.Label33.Text = "Capture mode"
                Form3.RadioButton10.Text = "Left click [Mode/Move] - Right click [Capture]"
                Form3.RadioButton11.Text = "Left click [Capture] - Right click [Mode/Move]"
                Form3.Label32.Text = "Settings visual capture"
                Form3.Label42.Text = "Type"
                Form3.Label31.Text = "Transparency"
                Form3.Label43.Text = "Transparency"
                Form3.CheckBox9.Text = "Icon on desktop"
                Form3.CheckBox10.Text = "Save to storage folder"
                Form3.CheckBox11.Text = "Notification capture with sound"
                Form3.CheckBox12.Text = "Open folder images after capture"
                Form3.RadioButton7.Text = "Full screen"
                Form3.RadioButton8.Text = "Part of the screen"
                Form3.Label13.Text = "All Rights Reserved"
                Form3.Label22.Text = "License"
                Form3.Label25.Text = "Demo version"
                Form3.Label27.Text = "The cost of the license is 12 Euro." + vbCrLf + vbCrLf + _
                "We accepted various payment methods,for other ways you can contact me at" + vbCrLf + _
                "info@software.example." + vbCrLf + vbCrLf + _
                "To get the serial number you just let me know of payment."

                'dimver=0 significa che ho effettuato una registrazione valida
                If dimver = 0 Then

                    ' In this branch Label21 is written only inside the registered block, whereas
                    ' the Italian branch writes it unconditionally.
                    Form3.Label21.Text = "Version 1.0"
                    Form3.Label25.Text = "Registered version"
                    Cpic.Label38.Text = "Registered version"
                    Form3.Label38.Text = "Registered version"
                    Form3.Label27.Text = "Thank you for registering." + vbCrLf + _
                    "From now any updates will be provided free."
                End If
                Form7.Text = "Save file"
                Form7.Label30.Text = "There is already a file with the same name."
                Form7.Label1.Text = "Existing"
                Form7.Label3.Text = "to save"
                Form7.Label4.Text = "File name"
                Form7.Label8.Text = "Path"
                Form7.Label12.Text = "Size"
                Form7.Label7.Text = "File name"
                Form7.Label9.Text = "Destination"
                Form3.Label63.Text = "Security"
                Form3.Label65.Text = "Note"
                Form3.Label64.Text = "Through security, you can disable the settings and opening folder images from unauthorized persons."
                Form3.Label66.Text = "Password"
                Form3.CheckBox14.Text = "Enable Security"
                Form9.Label65.Text = "Note"
                Form9.Label64.Text = "Enter the password to change settings and view the images folder."
                Form10.Text = "Check for identical images"
                Form10.Label3.Text = "Images found : 0"
                Form10.Label58.Text = "Note"
                Form10.Button2.Text = "Exit"
                Form10.Button1.Text = "Start"
                Form10.Button3.Text = "Remove identical images"
                Form10.Button4.Text = "Abort"
                Form10.Label1.Text = "This operation may take a long time." + vbCrLf + _
                "Press start to begin checking or cancel to suspend. If you stop the operation the images will not be lost."
                ' Same closing step as the Italian branch.
                lm = 0
        End Select
    End Sub

    ''' <summary>
    ''' Registers Cpic.exe to start with Windows by writing a CPic value under the LocalMachine Run
    ''' key, and leaves an existing non-empty value alone. Any exception, for example when the key
    ''' cannot be opened for writing, lands on esci and the sub exits quietly, so the caller cannot
    ''' tell whether the value was written.
    ''' </summary>
    Public Sub crea_autoavvio()

        On Error GoTo esci
        Dim nomeprog As String
        Dim filedapart As String
        'Leggo la chiave se esiste
        Dim miaChiaveNew As Microsoft.Win32.RegistryKey
        ' Writing under LocalMachine requires write access to that hive; without it, OpenSubKey
        ' with writable True raises and control goes to esci.
        miaChiaveNew = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        'Accedo così
        If Len(miaChiaveNew.GetValue("CPic")) > 0 Then
            ' Len of a missing value is 0, so only a non-empty existing CPic entry stops the
            ' write.
            miaChiaveNew.Close()
            Exit Sub
        End If
        nomeprog = "Cpic.exe"
        ' GetFullPath normalises the startup folder before the separator test below.
        filedapart = System.IO.Path.GetFullPath(Application.StartupPath)

        Select Case Mid(filedapart, (Len(filedapart)), 1) ' da controllare le stringhe in modo da mettere giusto lo \

            ' Example: a folder ending in "\", such as a drive root, gets no extra separator,
            ' while "D:\Tools" gets one and becomes "D:\Tools\Cpic.exe".
            Case "\"

                slachreg = "" 'se la stringa contiene già \ allora non la aggingo

            Case Else

                slachreg = "\" 'se la stringa è sprovvista di \ allora lo aggiungo

        End Select

        ' The handle used for the existence check is closed and the key reopened for the write.
        miaChiaveNew.Close()
        miaChiaveNew = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)

        'Aggiungo finalmente(quando eseguito il programma compare nel registro)
        miaChiaveNew.SetValue("CPic", filedapart & slachreg & "Cpic.exe")
        ' Closing after SetValue releases the registry handle on the success path.
        miaChiaveNew.Close()
fine:
        Exit Sub
esci:
        ' Resume clears the error state before the sub leaves through fine.
        Resume fine
    End Sub

    ''' <summary>
    ''' Deletes the CPic autostart value. DeleteValue with throwOnMissingValue True raises when the
    ''' value is absent, and the handler swallows that, so calling this when autostart was never set
    ''' has no visible effect.
    ''' </summary>
    Public Sub elimina_autoavvio()
        On Error GoTo esci
        Dim miaChiaveNew As Microsoft.Win32.RegistryKey
        'Lo leggo
        miaChiaveNew = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        'Lo elimino
        miaChiaveNew.DeleteValue("CPic", True)
        ' Reached only when the delete succeeded.
        miaChiaveNew.Close()
fine:
        Exit Sub
esci:
        Resume fine
    End Sub

    ''' <summary>
    ''' Delays are in milliseconds: a tip appears after 1000 ms of hovering, stays for 5000 ms, and
    ''' waits 500 ms when the pointer moves to another control. ShowAlways lets tips appear while
    ''' the form is not active.
    ''' </summary>
    Public Sub crea_tooltip()
        toolTip1.AutoPopDelay = 5000
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500
        toolTip1.ShowAlways = True
        ' Language 0 gives Italian texts and 1 gives English; any other value configures only the
        ' delays.
        Select Case lingua_menu
            Case 0
                'assegno ToolTip ai controls
                toolTip1.SetToolTip(Cpic.Button3, "Impostazioni")
                toolTip1.SetToolTip(Cpic.Button4, "Apre cartella immagini")
                toolTip1.SetToolTip(Cpic.Button2, "Esci")
                toolTip1.SetToolTip(Cpic.Button1, "Avvia")
                toolTip1.SetToolTip(Form3.Button5, "Suona")
                toolTip1.SetToolTip(Form3.Button3, "Suona")
                toolTip1.SetToolTip(Form3.Button6, "Suona")
                toolTip1.SetToolTip(Form3.Button2, "Sfoglia")
                toolTip1.SetToolTip(Form3.PictureBox20, "Cambia colore del bordo alla cornice")
                toolTip1.SetToolTip(Form3.PictureBox19, "Cambia colore allo sfondo della cattura schermo")
            Case 1
                'assegno ToolTip ai controls
                toolTip1.SetToolTip(Cpic.Button3, "Settings")
                toolTip1.SetToolTip(Cpic.Button4, "Open images folder")
                toolTip1.SetToolTip(Cpic.Button2, "Exit")
                toolTip1.SetToolTip(Cpic.Button1, "Start")
                toolTip1.SetToolTip(Form3.Button5, "Play sound")
                toolTip1.SetToolTip(Form3.Button3, "Play sound")
                toolTip1.SetToolTip(Form3.Button6, "Play sound")
                toolTip1.SetToolTip(Form3.Button2, "Browse")
                toolTip1.SetToolTip(Form3.PictureBox20, "Change the border color of the frame")
                toolTip1.SetToolTip(Form3.PictureBox19, "Change the background color of screen capture")
        End Select
    End Sub

    ''' <summary>
    ''' Fills the statistics on Form3 for the folder typed in TextBox1: the number of images with
    ''' four extensions, the total size of every file in the folder, and the drive's total, used and
    ''' free space. Any error, such as an empty or missing path, jumps to nond and writes "n.d."
    ''' into every field instead.
    ''' </summary>
    Public Sub visualizza_spazio_e_rimanenza_hd()

        On Error GoTo nond

        ' Constructing DirectoryInfo on an empty string raises, which sends an unset folder
        ' straight to the placeholders.
        Dim di As New IO.DirectoryInfo(Form3.TextBox1.Text)
        Dim aryFi As IO.FileInfo
        Dim hddd As IO.DriveInfo
        Dim con_png As Integer
        Dim con_bmp As Integer
        Dim con_jpg As Integer
        Dim con_tiff As Integer
        Dim i As Long

        ' Only these four patterns count as images, so the count in Label50 can be lower than the
        ' number of files summed for Label51.
        con_bmp = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.bmp").Length
        con_jpg = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.jpg").Length
        con_tiff = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.tiff").Length
        con_png = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.png").Length
        ' DriveInfo accepts the folder path and resolves the drive it lives on.
        hddd = New IO.DriveInfo(Form3.TextBox1.Text)
        ' GetFiles without a pattern returns every file, images or not, and only the top level of
        ' the folder.
        Dim aryFis As IO.FileInfo() = di.GetFiles()

        i = 0

        For Each aryFi In aryFis

            ' The total is kept in a Long, so folders larger than 2 GB do not overflow.
            i = i + aryFi.Length

        Next

        ' The switch point is a decimal 1,000,000,000 bytes, while the division is binary:
        ' 500,000,000 bytes shows as 476.84 MB and 2,000,000,000 bytes as 1.86 GB.
        If i < 1000000000 Then

            Form3.Label51.Text = Format((i / 1024) / 1024, "##0.00") + " MB"

        Else

            Form3.Label51.Text = Format((i / 1024) / 1024 / 1024, "##0.00") + " GB"

        End If

        Form3.Label49.Text = Form3.TextBox1.Text

        ' The integer sum is converted to text implicitly when assigned to the label.
        Form3.Label50.Text = con_bmp + con_jpg + con_tiff + con_png
        If lingua_menu = 0 Then
            Form3.Label48.Text = "(" & con_bmp + con_jpg + con_tiff + con_png & " immagini)"
        Else
            Form3.Label48.Text = "(" & con_bmp + con_jpg + con_tiff + con_png & " images)"
        End If
        Form3.Label52.Text = Format((hddd.TotalSize / 1024) / 1024 / 1024, "##0.00") + " GB"
        ' Used space is derived as total minus free, both in binary GB; for example 100 GB total
        ' and 40 GB free shows 60.00 GB.
        Form3.Label53.Text = Format(hddd.TotalSize / 1024 / 1024 / 1024 - hddd.TotalFreeSpace / 1024 / 1024 / 1024, "#0.00") + " GB"

        Form3.Label54.Text = Format((hddd.TotalFreeSpace / 1024) / 1024 / 1024, "##0.00") + " GB"
        If lingua_menu = 0 Then
            ' Label55 repeats the free-space figure already formatted in Label54, so Label54 must
            ' be set first.
            Form3.Label55.Text = "Spazio disponibile : " + Form3.Label54.Text
        Else
            Form3.Label55.Text = "Space available : " + Form3.Label54.Text
        End If
        Exit Sub
nond:
        ' Resume clears the error before the placeholders are written.
        Resume mostra_nd
mostra_nd:
        Form3.Label51.Text = "n.d."
        Form3.Label49.Text = "n.d."
        Form3.Label50.Text = "n.d."
        If lingua_menu = 0 Then
            Form3.Label48.Text = "(0 immagini)"
        Else
            Form3.Label48.Text = "(0 images)"
        End If
        Form3.Label52.Text = "n.d."
        Form3.Label53.Text = "n.d."
        Form3.Label54.Text = "n.d."
        If lingua_menu = 0 Then
            Form3.Label55.Text = "Spazio disponibile : n.d."
        Else
            Form3.Label55.Text = "Space available : n.d."
        End If
    End Sub

    ''' <summary>
    ''' Applies the start-up visibility options: starting minimized, the tray icon mode and the
    ''' desktop capture icon Form6. Call it after the settings are loaded, because it reads the
    ''' checkboxes restored by carica_impostazioni.
    ''' </summary>
    Public Sub visualizza_cpic()

        If Form3.CheckBox5.Checked = True Then 'Checked Avvia ridotto a icona
            ' Without a tray icon the window is only minimized to the taskbar. With a tray icon it
            ' is hidden, and the icon becomes its way back.
            If Form3.CheckBox16.Checked = False Then
                Cpic.WindowState = FormWindowState.Minimized
            Else
                Cpic.Hide()
                'la stringa è gia minimizzata nella stringa iniziale
            End If

            Cpic.Enabled = True
        End If


        'Cpic è minimizzata se stringa è !=0 viene ridotta a zero
        If Form3.CheckBox16.Checked = True Then
            ' The icon is switched off, given its picture and text, and then switched on again.
            Cpic.NotifyIcon1.Visible = False
            Cpic.Hide()
            Cpic.ShowInTaskbar = False
            Cpic.NotifyIcon1.Icon = My.Resources.cpics7i
            Cpic.NotifyIcon1.Text = "CPic"
            Cpic.NotifyIcon1.Visible = True

        Else
            ' Without the tray option the icon is emptied and the taskbar button restored, so the
            ' window stays reachable.
            Cpic.NotifyIcon1.Icon = Nothing
            Cpic.NotifyIcon1.Text = ""
            Cpic.ShowInTaskbar = True
        End If
        'visualizza(Form6.Visible=True) o meno l'icona del form6 solo in caso Cpic è minimizzata
        If dimver = 0 Then
            ' Form6 is shown only for a registered copy, with the desktop icon option checked and
            ' enabled, and only while Cpic is minimized or hidden. It is placed at the saved f6x,
            ' f6y.
            If Form3.CheckBox9.Checked = True And Form3.CheckBox9.Enabled = True And (Cpic.WindowState = FormWindowState.Minimized Or Cpic.Visible = False) Then

                Form6.Visible = True
                Form6.WindowState = FormWindowState.Normal
                Form6.Left = f6x
                Form6.Top = f6y

            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the main window for demo or registered mode. In demo mode (dimver = 1) it records which
    ''' buttons are enabled, restarts the countdown from 10 and the capture count from 0, and starts
    ''' Cpic.Timer2. In registered mode it enables all four buttons and shows Form6 if that option
    ''' is on.
    ''' </summary>
    Public Sub controllo_dimver()

        If dimver = 1 Then
            If lingua_menu = 0 Then
                ' The caption shows the value scadtime held before this call, because the reset to
                ' 10 happens further down; for example it shows "(3)" if the previous countdown
                ' stopped at 3.
                Cpic.Label38.Text = "Versione demo" + " " + "(" + CStr(scadtime) + ")"
            Else
                Cpic.Label38.Text = "Demo version" + " " + "(" + CStr(scadtime) + ")"
            End If

            ' pulsstr(1) to pulsstr(3) store 1 or 0 for Button1, Button4 and Button3 in that
            ' order; the other slots are not touched here.
            If Cpic.Button1.Enabled = True Then
                pulsstr(1) = 1
            Else
                pulsstr(1) = 0
            End If

            If Cpic.Button4.Enabled = True Then
                pulsstr(2) = 1
            Else
                pulsstr(2) = 0
            End If

            If Cpic.Button3.Enabled = True Then
                pulsstr(3) = 1
            Else
                pulsstr(3) = 0
            End If

            scadtime = 10
            totcat = 0
            ' Cpic is made visible so the demo countdown can be seen.
            Cpic.Timer2.Enabled = True
            Cpic.Visible = True
        Else

            If lingua_menu = 0 Then
                Cpic.Label38.Text = "Versione registrata"
            Else
                Cpic.Label38.Text = "Registered version"
            End If

            Cpic.Button1.Enabled = True
            Cpic.Button2.Enabled = True
            Cpic.Button3.Enabled = True
            Cpic.Button4.Enabled = True

            ' Unlike visualizza_cpic, this does not check whether Cpic is minimized before showing
            ' Form6.
            If Form3.CheckBox9.Checked = True And Form3.CheckBox9.Enabled = True Then
                Form6.Visible = True
                Form6.WindowState = FormWindowState.Normal
                Form6.Left = f6x
                Form6.Top = f6y
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts one finished capture or notification and locks the program when the count equals
    ''' mmisp. The test is equality, so the lock block runs once: with mmisp = 2, the second call
    ''' locks and a third call (totcat = 3) skips it.
    ''' </summary>
    Public Sub controlla_totcat()
        totcat = totcat + 1
        If totcat = mmisp Then

            ' The lock stops Form1.Timer1, hides every secondary form, disables the capture,
            ' settings and folder buttons, restores the main window and shows the exhausted
            ' caption. Button2 stays enabled, so the program can still be closed.
            Form1.Timer1.Enabled = False
            Form3.Visible = False
            Form4.Visible = False
            Form6.Visible = False
            Form8.Visible = False
            Form7.Visible = False
            Form10.Visible = False
            Cpic.Enabled = True
            Cpic.Button1.Enabled = False
            Cpic.Button3.Enabled = False
            Cpic.Button4.Enabled = False
            Cpic.WindowState = FormWindowState.Normal
            If lingua_menu = 0 Then
                Cpic.Label38.Text = "Catture esaurite"
            Else
                Cpic.Label38.Text = "Catch exhausted"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the frame colour of Form1 from the basic palette, since custom colours
    ''' are turned off. On OK it updates the preview swatch, the form and colcornice; Cancel leaves
    ''' all three unchanged.
    ''' </summary>
    Public Sub color_border() ' Cornice intorno a  form1

        Dim MyDialog As New ColorDialog()
        MyDialog.AllowFullOpen = False
        MyDialog.ShowHelp = True
        If MyDialog.ShowDialog() = DialogResult.OK Then

            Form3.PictureBox20.BackColor = MyDialog.Color
            Form1.BackColor = MyDialog.Color
            ' Stored as a Win32 integer, which salva_impostazioni writes as setting 36 and
            ' carica_impostazioni turns back with FromWin32.
            colcornice = ColorTranslator.ToWin32(MyDialog.Color)

        End If

    End Sub

    ''' <summary>
    ''' Same colour picker for the border of the crop window Form8, stored in colcornice_tras.
    ''' </summary>
    Public Sub colore_bordo_trasparenza() ' Cornice intorno a  form8

        Dim MyDialog As New ColorDialog()
        MyDialog.AllowFullOpen = False
        'Stops the user from being able to define custom colors.
        MyDialog.ShowHelp = True
        'Allows the user to get help.
        If MyDialog.ShowDialog() = DialogResult.OK Then
            'Sets the form's back color to
            'that selected in the dialog.

            Form3.PictureBox19.BackColor = MyDialog.Color
            Form8.BackColor = MyDialog.Color
            ' TransparencyKey makes every WhiteSmoke pixel of Form8 see-through, so choosing
            ' WhiteSmoke as the border colour makes the border itself transparent.
            Form8.TransparencyKey = Color.WhiteSmoke
            ' Saved as setting 38.
            colcornice_tras = ColorTranslator.ToWin32(MyDialog.Color)

        End If

    End Sub

    ''' <summary>
    ''' Captures the whole primary screen. It plays the optional sound, hides Form6 so the icon is
    ''' not in the shot, copies the screen into a 32-bit bitmap held by Form6.PictureBox1, and then
    ''' either asks for a file name or saves automatically into direc_imm with the next counter.
    ''' Each saved capture is counted through controlla_totcat. Any error shows a disk-space warning
    ''' and gives Form6 back.
    ''' </summary>
    Public Sub salva_schermo() 'blocco immagini monitor

        ' The sound needs the option both checked and enabled.
        If Form3.CheckBox11.Checked = True Then 'Suona file cattura
            If Form3.CheckBox11.Enabled = True Then
                suona_file_cattura()
            End If
        End If


        'Prendo le coordinate dello schermo
        Form6.Visible = False
        ' The handler is armed only after the sound, which has its own handler.
        On Error GoTo sa
        Dim prpos As Drawing.Rectangle ' prpos.Location.X , prpos.Location.y sono le coordinate utili di visual basic da 0 a -xxw e da 0 a -xxh
        ' Only the primary screen is captured; other monitors are outside these bounds.
        prpos = Screen.PrimaryScreen.Bounds 'prpos.Width , prpos.Height sono le grandezze dello schermo

        'il seguente codice cattura tutto lo schermo
        Dim imageGraph As New Bitmap(prpos.Width, prpos.Height, Imaging.PixelFormat.Format32bppArgb)
        ' The Graphics object draws into the new bitmap and is disposed right after the copy; the
        ' bitmap itself stays alive.
        Dim screengraph As Graphics = Graphics.FromImage(imageGraph)
        ' Copies the block starting at the screen origin (X, Y) to the bitmap's origin (0, 0), so
        ' on a 1920x1080 screen the bitmap receives all 1920x1080 pixels.
        screengraph.CopyFromScreen(New Point(prpos.X, prpos.Y), New Point(0, 0), prpos.Size, CopyPixelOperation.SourceCopy)
        screengraph.Dispose()

        'copio lo schermo tutto in form6
        If Form6.PictureBox1.Image IsNot Nothing Then Form6.PictureBox1.Image.Dispose()
        ' The previous image was disposed just above, so repeated captures do not accumulate
        ' bitmaps.
        Form6.PictureBox1.Image = imageGraph 'carica l'immagine nel form temporaneo 6

        ' CheckBox10 picks the path: False asks for a file name and True saves automatically into
        ' the storage folder.
        Select Case Form3.CheckBox10.Checked
            Case False 'Salva nella cartella di archiviazione non  selezionato
                ' Form6 is disabled while the dialog is open so it cannot start another capture.
                Form6.Enabled = False
                Dim sav As New SaveFileDialog 'Apre finestra di salvataggio

                If lingua_menu = 0 Then
                    sav.Title = "Salva immagine dello schermo"
                    sav.FileName = "Cattura dello schermo"
                Else
                    sav.Title = "Save screen image"
                    sav.FileName = "Screen capture"
                End If

                ' FilterIndex is 1-based in this order: 1 BMP, 2 JPEG, 3 TIFF, 4 PNG. Choose maps
                ' it to the encoder, so index 4 writes PNG whatever extension the user typed.
                sav.Filter = "Bitmap [BMP]|*.bmp|Joint Photographic Experts Group [JPEG]|*.jpg|Tagged Image File Format [TIFF]|*.tiff|Portable Network Graphics [PNG]|*.png"
                If sav.ShowDialog() = Windows.Forms.DialogResult.OK Then 'Conferma salvataggio del documento
                    Form6.PictureBox1.Image.Save(sav.FileName, Choose(sav.FilterIndex, Imaging.ImageFormat.Bmp, Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Tiff, Imaging.ImageFormat.Png))
                    Form6.Enabled = True
                    If Form3.CheckBox12.Checked = True Then 'Apri cartella immagini dopo la cattura
                        open_folder()
                    End If
                    ' A cancelled dialog does not count, because controlla_totcat is called only
                    ' after a save.
                    controlla_totcat()

                Else

                    Form6.Enabled = True

                End If
                ' Form6 comes back unless the demo has used up its captures; for example dimver =
                ' 1, totcat = 2, mmisp = 2 keeps it hidden.
                Form6.Visible = Not (dimver = 1 And totcat >= mmisp)
            Case True 'Salva nella cartella di archiviazione  selezionato

                ' Refreshes contafile so the name below is unused at this moment; with 7 images
                ' present the new file gets the number 8 between the prefix from TextBox11 and the
                ' suffix from TextBox12.
                conta_file()

                ' Each format radio button is tested on its own and only a checked one writes a
                ' file; if none is checked, nothing is saved but the capture is still counted.
                Select Case Form3.RadioButton9.Checked

                    Case True
                        ' The path is direc_imm, the platform separator, the prefix, the number,
                        ' the suffix and estenz.
                        Form6.PictureBox1.Image.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Bmp)

                End Select
                Select Case Form3.RadioButton4.Checked

                    Case True

                        Form6.PictureBox1.Image.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Jpeg)

                End Select
                Select Case Form3.RadioButton5.Checked

                    Case True
                        Form6.PictureBox1.Image.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Tiff)

                End Select
                Select Case Form3.RadioButton6.Checked

                    Case True
                        Form6.PictureBox1.Image.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Png)

                End Select

                ' Counting again after the save brings the statistics up to date; the count is now
                ' one higher.
                conta_file()

                ' In automatic mode the bitmap is released right away, while the dialog path
                ' leaves it in Form6.
                Form6.PictureBox1.Image.Dispose()
                Form6.PictureBox1.Image = Nothing

                Form6.Visible = True
                If Form3.CheckBox12.Checked = True Then 'Apri cartella immagini dopo la cattura
                    open_folder()
                End If
                controlla_totcat()
        End Select
        Exit Sub
sa:
        ' Resume clears the error before the warning is shown.
        Resume sa_avviso
sa_avviso:
        If lingua_menu = 0 Then
            ' The same warning about disk space is shown for every error, whatever its cause.
            MessageBox.Show("Non è stato possibile catturare lo schermo." + vbCrLf + "Controlla lo spazio sul disco.", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            MessageBox.Show("It is impossible to capture the screen." + vbCrLf + "Check disk space.", "Caution", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If
        ' Form6 is shown and enabled again so the icon is usable after a failure.
        Form6.Visible = True
        Form6.Enabled = True
    End Sub

    ''' <summary>
    ''' Captures only the area covered by Form8. It hides Form8, copies the matching screen
    ''' rectangle with GDI BitBlt into a 24-bit bitmap of the same size, then saves through a dialog
    ''' or automatically like salva_schermo. No error handler is set in this sub, so exceptions from
    ''' saving go to the caller.
    ''' </summary>
    Public Sub salva_schermo_crop() 'blocco immagini form8 crop

        If Form3.CheckBox11.Checked = True Then 'Suona file cattura
            If Form3.CheckBox11.Enabled = True Then
                suona_file_cattura()
            End If
        End If


        ' Form8 is hidden before the copy so its own frame is not part of the image.
        Form8.Visible = False

        ' The bitmap has the size of Form8, for example 300x200 pixels.
        Dim img As New Bitmap(Form8.Width, Form8.Height, System.Drawing.Imaging.PixelFormat.Format24bppRgb)

        Dim g As Graphics = Graphics.FromImage(img)
        Try
            Dim desktopDC As IntPtr
            Dim memoryDC As IntPtr
            ' GetDC with a zero handle returns the DC of the whole screen. Reading starts at
            ' Form8's Left and Top, so a window at (100, 50) measuring 300x200 copies the screen
            ' from x 100 to 400 and y 50 to 250.
            desktopDC = GetDC(System.IntPtr.Zero)
            memoryDC = g.GetHdc()
            BitBlt(memoryDC, 0, 0, Form8.Width, Form8.Height, desktopDC, Form8.Left, Form8.Top, CopyPixelOperation.SourceCopy)
            ' The borrowed HDC is handed back to the Graphics object before it is disposed, and
            ' the screen DC is released to match GetDC.
            g.ReleaseHdc(memoryDC)
            ReleaseDC(IntPtr.Zero, desktopDC)
        Finally
            ' Finally disposes the Graphics even if BitBlt or the DC calls throw.
            If Not (g Is Nothing) Then
                g.Dispose()
            End If
        End Try

        Select Case Form3.CheckBox10.Checked
            Case False 'Salva nella cartella di archiviazione non  selezionato
                Form8.Visible = False
                Dim sav As New SaveFileDialog 'Apre finestra di salvataggio

                If lingua_menu = 0 Then
                    sav.Title = "Salva immagine dello schermo"
                    sav.FileName = "Cattura dello schermo"
                Else
                    sav.Title = "Save screen image"
                    sav.FileName = "Screen Capture"
                End If

                sav.Filter = "Bitmap [BMP]|*.bmp|Joint Photographic Experts Group [JPEG]|*.jpg|Tagged Image File Format [TIFF]|*.tiff|Portable Network Graphics [PNG]|*.png"
                If sav.ShowDialog() = Windows.Forms.DialogResult.OK Then 'Conferma salvataggio del documento
                    ' Here the capture is counted as soon as the user confirms the dialog, before
                    ' the file is written.
                    controlla_totcat()
                    ' The bitmap is handed to Form6.PictureBox1 and saved from there, using the
                    ' same FilterIndex mapping as salva_schermo.
                    Form6.PictureBox1.Image = img
                    Form6.PictureBox1.Image.Save(sav.FileName, Choose(sav.FilterIndex, Imaging.ImageFormat.Bmp, Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Tiff, Imaging.ImageFormat.Png))
                    If Form3.CheckBox12.Checked = True Then 'Apri cartella immagini dopo la cattura
                        open_folder()
                    End If
                End If
                ' Form8 reappears for another crop unless the demo has used up its captures.
                Form8.Visible = Not (dimver = 1 And totcat >= mmisp)
            Case True 'Salva nella cartella di archiviazione  selezionato
                ' In automatic mode the capture is counted before the count of files is refreshed
                ' and the file is written.
                controlla_totcat()
                conta_file()
                Select Case Form3.RadioButton9.Checked
                    Case True
                        ' Same naming scheme and radio-button selection of the format as in
                        ' salva_schermo.
                        img.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Bmp)
                End Select
                Select Case Form3.RadioButton4.Checked
                    Case True
                        img.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Jpeg)
                End Select
                Select Case Form3.RadioButton5.Checked
                    Case True
                        img.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Tiff)
                End Select
                Select Case Form3.RadioButton6.Checked
                    Case True
                        img.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & contafile + 1 & Form3.TextBox12.Text & estenz, System.Drawing.Imaging.ImageFormat.Png)
                End Select
                conta_file()
                'update della picturebox e chiusura del form
                If Form3.CheckBox12.Checked = True Then 'Apri cartella immagini dopo la cattura
                    open_folder()
                End If
                ' After an automatic save Form8 stays hidden, whereas the dialog path may show it
                ' again.
                Form8.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Shows the current image full screen on Form4. The frame Corn takes the screen size, or the
    ''' image size when the image is smaller in both directions, and is centred.
    ''' ridimenziona_schermo_intero then scales the image into it, Form4 and its timer start, and
    ''' the clipboard is emptied.
    ''' </summary>
    Public Sub schermo_intero()
        ''''''''''Modalita Schermo intero
        xxw = Screen.PrimaryScreen.Bounds.Width
        xxh = Screen.PrimaryScreen.Bounds.Height
        'Imposto per valori larghezza > altchezza dimensioni cornice alla larghezza dello schermo immagine schermo intero
        If Form1.imm.Width > Form1.imm.Height Then

            ' Each of the three aspect cases assigns the same screen width, so the frame width
            ' always starts at xxw.
            Form4.Corn.Width = xxw
            'Imposto per valori altchezza > larghezza dimensioni cornice alla larghezza dello schermo immagine schermo intero
        End If
        If Form1.imm.Width < Form1.imm.Height Then

            Form4.Corn.Width = xxw
            'Imposto per valori altchezza = larghezza dimensioni cornice alla larghezza dello schermo immagine schermo intero
        End If
        If Form1.imm.Width = Form1.imm.Height Then
            Form4.Corn.Width = xxw

        End If
        'Imposto larghezza dimensioni cornice alla larghezza dello schermo immagine schermo intero
        Form4.Corn.Height = xxh
        'Schermo reale minore risoluzione Imposto nuova dimensione cornice caso immagine piccola
        If Form1.imm.Width < xxw And Form1.imm.Height < xxh Then

            ' Only an image smaller than the screen in both directions keeps its own size. For
            ' example 800x600 on 1920x1080 gives an 800x600 frame, while 2000x500 keeps the
            ' full-screen frame because its width is not smaller.
            Form4.Corn.Width = Form1.imm.Width
            Form4.Corn.Height = Form1.imm.Height
        End If

        ' Centring: (1920 - 800) / 2 = 560 for Left and (1080 - 600) / 2 = 240 for Top. The Double
        ' result is rounded when assigned to the integer property.
        Form4.Corn.Left = xxw / 2 - Form4.Corn.Width / 2
        Form4.Corn.Top = xxh / 2 - Form4.Corn.Height / 2

        ridimenziona_schermo_intero() 'Imposta immagine al centro dello schermo in scala nella modalià schermo intero
        Form4.Visible = True
        ' Form4.Timer1 uses the interval set from TextBox10, the full-screen duration.
        Form4.Timer1.Enabled = True
        ' The clipboard is cleared after its image has been copied into the display.
        My.Computer.Clipboard.Clear()
        '''''Fine Modalita schermo intero
    End Sub

    ''' <summary>
    ''' Fits Form1's image into the Form4 frame without distortion. The axis with the smaller ratio
    ''' of frame size to image size sets the scale. For example, frame 1920x1080 and image 800x800
    ''' give ratios 2.4 and 1.35, so the height becomes 1080, the width 800 * 1.35 = 1080, and Left
    ''' moves right by (1920 - 1080) / 2 = 420. Any error leaves ridim hidden.
    ''' </summary>
    Public Sub ridimenziona_schermo_intero()
        On Error GoTo cc
        Form4.ridim.Visible = False
        Form4.ridim.Top = Form4.Corn.Top
        Form4.ridim.Left = Form4.Corn.Left
        Form4.ridim.Width = Form1.imm.Width
        Form4.ridim.Height = Form1.imm.Height
        cx = Form4.Corn.Width
        cy = Form4.Corn.Height
        ix = Form1.imm.Width
        iy = Form1.imm.Height
        ' When width has more room than height, the height is the limit: the image is scaled to
        ' the frame height.
        If cx / ix > cy / iy Then
            Form4.ridim.Height = Form4.Corn.Height
            perc = Form4.Corn.Height / Form1.imm.Height
            Form4.ridim.Width = Form1.imm.Width * perc
        End If

        ' When height has more room, the image is scaled to the frame width instead.
        If cx / ix < cy / iy Then
            Form4.ridim.Width = Form4.Corn.Width
            perc = Form4.Corn.Width / Form1.imm.Width
            Form4.ridim.Height = Form1.imm.Height * perc
        End If

        ' Equal ratios mean the image has the frame's aspect and fills it exactly.
        If cx / ix = cy / iy Then
            Form4.ridim.Width = Form4.Corn.Width
            Form4.ridim.Height = Form4.Corn.Height
        End If

        ' A narrower result is centred horizontally inside the frame.
        If Form4.ridim.Width < Form4.Corn.Width Then
            Form4.ridim.Top = Form4.Corn.Top
            Form4.ridim.Left = Form4.Corn.Left + (Form4.Corn.Width - Form4.ridim.Width) / 2
        End If
        ' A shorter result is centred vertically inside the frame.
        If Form4.ridim.Height < Form4.Corn.Height Then
            Form4.ridim.Left = Form4.Corn.Left
            Form4.ridim.Top = Form4.Corn.Top + (Form4.Corn.Height - Form4.ridim.Height) / 2
        End If

        ' ridim shows the same Image object as Form1.imm, not a copy.
        Form4.ridim.Image = Form1.imm.Image
        Form4.ridim.Visible = True

fine:
        Exit Sub
cc:
        Resume fine
    End Sub

    ''' <summary>
    ''' Keeps Form6 inside the primary screen by clamping its edges, and copies any clamped
    ''' coordinate into f6x or f6y so the corrected position is what gets saved. For example, on a
    ''' screen 1920 pixels wide, a 64-pixel-wide Form6 at Left 1900 is moved to 1856.
    ''' </summary>
    Public Sub controllo_uscita_schermo() 'controllo percorso form6

        ' Any Left below 1, including negative positions after dragging off-screen, snaps to 0.
        If Form6.Left < 1 Then

            Form6.Left = 0
            f6x = 0

        End If

        If Form6.Top < 1 Then

            Form6.Top = 0
            f6y = 0

        End If

        If Form6.Left < 1 And Form6.Top < 1 Then

            Form6.Left = 0
            f6x = 0
            Form6.Top = 0
            f6y = 0
        End If

        ' f6x and f6y are written here only when a clamp happens.
        If Form6.Left + Form6.Width > Screen.PrimaryScreen.Bounds.Width Then

            Form6.Left = Screen.PrimaryScreen.Bounds.Width - Form6.Width
            f6x = Form6.Left

        End If

        If Form6.Top + Form6.Height > Screen.PrimaryScreen.Bounds.Height Then

            Form6.Top = Screen.PrimaryScreen.Bounds.Height - Form6.Height
            f6y = Form6.Top
        End If

    End Sub

    ''' <summary>
    ''' Same clamping for the crop window Form8; nothing is recorded, because Form8's position is
    ''' not saved.
    ''' </summary>
    Public Sub controllo_uscita_schermo_crop() 'controllo percorso form8

        If Form8.Left < 1 Then

            Form8.Left = 0

        End If

        If Form8.Top < 1 Then

            Form8.Top = 0

        End If

        If Form8.Left + Form8.Width > Screen.PrimaryScreen.Bounds.Width Then

            Form8.Left = Screen.PrimaryScreen.Bounds.Width - Form8.Width

        End If

        If Form8.Top + Form8.Height > Screen.PrimaryScreen.Bounds.Height Then

            Form8.Top = Screen.PrimaryScreen.Bounds.Height - Form8.Height

        End If

    End Sub

    ''' <summary>
    ''' Closes the full-screen view: hides Form4, clears the images of its three picture boxes,
    ''' restarts Form1.Timer1, re-enables Cpic and counts the notification through controlla_totcat.
    ''' </summary>
    Public Sub esci_schermo_intero()
        Form4.Visible = False
        Form4.ridim.Image = Nothing
        Form4.imm.Image = Nothing
        Form4.Corn.Image = Nothing
        Form1.Timer1.Enabled = True
        Cpic.Enabled = True
        controlla_totcat()

    End Sub

    ''' <summary>
    ''' Opens direc_imm in Explorer; an empty folder path does nothing, and a launch failure is
    ''' swallowed by the handler.
    ''' </summary>
    Public Sub open_folder()
        'aprio cartella immagini
        On Error GoTo oe

        If direc_imm = "" Then
            Exit Sub
        End If

        ' The path is wrapped in double quotes so folder names with spaces reach Explorer as one
        ' argument.
        Process.Start("explorer.exe", """" & direc_imm & """")
fine:
        Exit Sub
oe:
        Resume fine
    End Sub

    ''' <summary>
    ''' Slides Form1 in from the right edge of the primary screen. Left counts down from the screen
    ''' width to screen width minus form width minus 1, using the step chosen in ComboBox4 ("1" to
    ''' "15"). Each Double is rounded when assigned to Left, so small steps repeat the same pixel
    ''' many times: a 300-pixel form with step 0.001 runs about 301,000 assignments, and step 5
    ''' about 61. The loop runs on the calling thread until it ends.
    ''' </summary>
    Public Sub scorri()
        Dim k As Double
        ' The selected item is compared with the strings "1" to "15"; anything else skips the
        ' animation and the form jumps to its final place.
        Select Case Form3.ComboBox4.SelectedItem

            Case "1"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.001
                    Form1.Left = k
                Next

            Case "2"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.002
                    Form1.Left = k
                Next

            Case "3"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.003
                    Form1.Left = k
                Next

            Case "4"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.004
                    Form1.Left = k
                Next

            Case "5"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.05
                    Form1.Left = k
                Next

            Case "6"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.06
                    Form1.Left = k
                Next

            Case "7"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.7
                    Form1.Left = k
                Next

            Case "8"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.8
                    Form1.Left = k
                Next

            Case "9"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -0.9
                    Form1.Left = k
                Next

            Case "10"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -1
                    Form1.Left = k
                Next

            Case "11"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -1.5
                    Form1.Left = k
                Next

            Case "12"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -2
                    Form1.Left = k
                Next

            Case "13"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -3
                    Form1.Left = k
                Next

            Case "14"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -4
                    Form1.Left = k
                Next

            Case "15"

                For k = Screen.PrimaryScreen.Bounds.Width To (Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1) Step -5
                    Form1.Left = k
                Next

        End Select

        ' The final position is set after the loop whichever branch ran, so rounding in the loop
        ' cannot leave the form a pixel off.
        Form1.Left = Screen.PrimaryScreen.Bounds.Width - Form1.Width - 1
        ' Timer6 starts once the form is in place; its interval comes from TextBox8.
        Form1.Timer6.Enabled = True
    End Sub

    ''' <summary>
    ''' Slides Form1 out past the right edge, counting Left up from its current value to screen
    ''' width plus form width with the step chosen in ComboBox5. It then re-enables Cpic, optionally
    ''' opens the folder, hides Form1, restarts Form1.Timer1 and counts the notification. For
    ''' example, Left 1619 on a 1920 screen with a 300-pixel form ends at 2220, which takes about
    ''' 301 iterations at step 2.
    ''' </summary>
    Public Sub chiudi_scorri()
        Dim k As Double
        ' This list of steps differs from the one in scorri; for example "2" moves by 0.003 here,
        ' and items outside "1" to "15" skip the animation.
        Select Case Form3.ComboBox5.SelectedItem

            Case "1"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.001
                    Form1.Left = k
                Next

            Case "2"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.003
                    Form1.Left = k
                Next

            Case "3"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.005
                    Form1.Left = k
                Next

            Case "4"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.1
                    Form1.Left = k
                Next

            Case "5"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.2
                    Form1.Left = k
                Next

            Case "6"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.3
                    Form1.Left = k
                Next

            Case "7"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.4
                    Form1.Left = k
                Next

            Case "8"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.5
                    Form1.Left = k
                Next

            Case "9"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.6
                    Form1.Left = k
                Next

            Case "10"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.7
                    Form1.Left = k
                Next

            Case "11"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.8
                    Form1.Left = k
                Next

            Case "12"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 0.9
                    Form1.Left = k
                Next

            Case "13"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 1
                    Form1.Left = k
                Next

            Case "14"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 1.5
                    Form1.Left = k
                Next

            Case "15"

                For k = Form1.Left To (Screen.PrimaryScreen.Bounds.Width + Form1.Width) Step 2
                    Form1.Left = k
                Next

        End Select

        ' Re-enabled after the slide whichever branch ran.
        Cpic.Enabled = True

        If Form3.CheckBox8.Checked = True Then 'Apri cartella immagini dopo la copia
            open_folder()
        End If

        Form1.Hide() ' Devo nasconderla perchè il tempo di aprire la cartella
        'è appena oppenibile e lo scorrimento non è perfetto
        Form1.Timer1.Enabled = True
        ' Every notification that slides out is counted towards the demo limit.
        controlla_totcat()
    End Sub

    ''' <summary>
    ''' Builds a mailto URI and hands it to the shell, returning False if Process.Start throws. For
    ''' example ("x", "Hi", "Text") gives "mailto:x?subject=Hi&amp;body=Text", and ("x", "", "Text")
    ''' gives "mailto:x?body=Text".
    ''' </summary>
    Function OpenEmail(ByVal EmailAddress As String, Optional ByVal Subject As String = "", Optional ByVal Body As String = "") As Boolean

        Dim bOK As Boolean = True

        Dim sMailTo = EmailAddress

        'if mailto: is not added to the start of email address, then Outlook comes up with a different title.

        If LCase(Left(sMailTo, 7)) <> "mailto:" Then

            ' The prefix test ignores case, so an address that already starts with "MAILTO:" is
            ' left as it is.
            sMailTo = "mailto:" & sMailTo

        End If

        If Subject <> "" Then

            sMailTo = sMailTo & "?subject=" & Subject

        End If

        If Body <> "" Then

            ' The body joins with "?" when there was no subject and with "&" after one, so the URI
            ' has exactly one query start.
            sMailTo = sMailTo & IIf(Subject = "", "?", "&") & "body=" & Body

        End If

        Try

            ' Opening the URI depends on the shell having a handler for mailto; if none exists,
            ' the exception is turned into a False result.
            Process.Start(sMailTo)

        Catch

            bOK = False

        End Try

        Return bOK

    End Function

    ''' <summary>
    ''' Saves the clipboard bitmap as the next numbered file in direc_imm. If a file with that name
    ''' already exists, it instead pauses Form1.Timer1, disables Cpic, hides Form6 and opens the
    ''' comparison on Form7 through ridimensiona_imm_uguale. Any error clears the clipboard and
    ''' shows a warning.
    ''' </summary>
    Public Sub salva_immagine()

        On Error GoTo errorsal

        Dim path_immagine2 As String

        ' This path uses a literal backslash while the save below uses DirectorySeparatorChar; on
        ' Windows both name the same file.
        path_immagine2 = direc_imm & "\" & Form3.TextBox11.Text & (contafile + 1) & Form3.TextBox12.Text & estenz

        If System.IO.File.Exists(path_immagine2) = True Then

            'L'immagine è gia presente
            Form1.Timer1.Enabled = False
            Cpic.Enabled = False
            Form6.Visible = False
            ridimensiona_imm_uguale()
            ' The comparison dialog takes over, and Form1.Timer1 stays stopped until that dialog
            ' restarts it.
            Exit Sub
        End If

        ' If the clipboard holds no bitmap, Image becomes Nothing and the next line throws, which
        ' ends in the warning.
        Form1.imm.Image = Clipboard.GetDataObject().GetData(DataFormats.Bitmap)
        Form1.imm.Size = Form1.imm.Image.Size ' Mono: nascosta, AutoSize non la ridimensiona
        ' formato_immagine chooses the encoder while estenz gives the extension; both come from
        ' the format settings.
        Form1.imm.Image.Save(direc_imm & IO.Path.DirectorySeparatorChar & Form3.TextBox11.Text & (contafile + 1) & Form3.TextBox12.Text & estenz, formato_immagine())

        Exit Sub
errorsal:
        Resume errore_avviso
errore_avviso:

        ' Clearing the clipboard after a failure keeps the same content from being processed
        ' again.
        My.Computer.Clipboard.Clear()
        If lingua_menu = 0 Then
            MessageBox.Show("Non è possibile salvare l'immagine", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            MessageBox.Show("It is impossible to save the image", "Caution", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If

    End Sub

    ''' <summary>
    ''' Returns the encoder for the checked format button, testing BMP, TIFF and PNG in that order;
    ''' JPEG is the fallback, so RadioButton4 is never tested directly.
    ''' </summary>
    Public Function formato_immagine() As Imaging.ImageFormat
        'formato scelto con i radiobutton, come in salva_schermo
        If Form3.RadioButton9.Checked = True Then Return Imaging.ImageFormat.Bmp
        If Form3.RadioButton5.Checked = True Then Return Imaging.ImageFormat.Tiff
        If Form3.RadioButton6.Checked = True Then Return Imaging.ImageFormat.Png
        Return Imaging.ImageFormat.Jpeg
    End Function

    ''' <summary>
    ''' Counts the image files in the folder typed in Form3.TextBox1 into contafile, resets the
    ''' progress display of Form10 to 0 out of that total, and refreshes the disk statistics. It
    ''' reads TextBox1 while the saves write to direc_imm; the two match once salva_impostazioni or
    ''' carica_impostazioni has copied one into the other. On any error contafile keeps its previous
    ''' value and the statistics are not refreshed.
    ''' </summary>
    Public Sub conta_file()

        On Error GoTo ca1
        Dim Bmp As Integer
        Dim Jpg As Integer
        Dim Tiff As Integer
        Dim Png As Integer
        ' Each pattern is counted with its own directory scan, so four scans are made per call.
        Bmp = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.bmp").Length
        Jpg = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.jpg").Length
        Tiff = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.tiff").Length
        Png = System.IO.Directory.GetFiles(Form3.TextBox1.Text, "*.png").Length
        'Fine lettura file presenti tiff bmp png jpeg
        contafile = Bmp + Jpg + Tiff + Png 'gli aggiunge tutti al contafile
        '-------------------------ESTRATTO DALLA Cpic 1.11 -----------------------------------------------------
        Form10.ProgressBar1.Maximum = contafile

        ' The progress bar maximum equals the file count, so a scan in Form10 can step Value up to
        ' contafile; with zero files the maximum is 0.
        Form10.ProgressBar1.Value = 0
        'get the total maximum files to read
        Form10.Label2.Text = "(" + "0" + "/" + CStr(contafile) + ")"
        ' Keeps the statistics on Form3 in step with the new count.
        visualizza_spazio_e_rimanenza_hd()
fine:
        Exit Sub
ca1:
        Resume fine
    End Sub

    Public Sub cart_lav()
        ''''''''M prendo la cartella di lavoro
        On Error GoTo wd
        ' Documents folder of the current user; the settings file lives in its CPic subfolder.
        aPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Select Case Mid(aPath, (Len(aPath)), 1) ' da controllare le stringhe in modo da mettere giusto lo \

            Case "\"

                ' Example: a path ending in "\" gets no extra separator, while "D:\Docs" gets one,
                ' giving "D:\Docs\CPic\Settings.txt" in carica_impostazioni.
                slach = "" 'se la stringa contiene già \ allora non la aggingo

            Case Else

                slach = "\" 'se la stringa è sprovvista di \ allora lo aggiungo

        End Select
fine:
        Exit Sub
wd:
        Resume fine
    End Sub

    ''' <summary>
    ''' Plays one of 30 embedded sounds, _1 to _30, chosen by the notification sound combo
    ''' ComboBox2. Background mode returns at once instead of waiting for the sound to end. The
    ''' selected item is compared with the integers 1 to 30; no selection or any other value plays
    ''' nothing, and errors are swallowed.
    ''' </summary>
    Public Sub suona_file()
        On Error GoTo s_no

        Select Case Form3.ComboBox2.SelectedItem

            Case 1

                My.Computer.Audio.Play(My.Resources._1, AudioPlayMode.Background)

            Case 2

                My.Computer.Audio.Play(My.Resources._2, AudioPlayMode.Background)

            Case 3

                My.Computer.Audio.Play(My.Resources._3, AudioPlayMode.Background)

            Case 4

                My.Computer.Audio.Play(My.Resources._4, AudioPlayMode.Background)

            Case 5

                My.Computer.Audio.Play(My.Resources._5, AudioPlayMode.Background)

            Case 6

                My.Computer.Audio.Play(My.Resources._6, AudioPlayMode.Background)

            Case 7

                My.Computer.Audio.Play(My.Resources._7, AudioPlayMode.Background)

            Case 8

                My.Computer.Audio.Play(My.Resources._8, AudioPlayMode.Background)

            Case 9

                My.Computer.Audio.Play(My.Resources._9, AudioPlayMode.Background)

            Case 10

                My.Computer.Audio.Play(My.Resources._10, AudioPlayMode.Background)

            Case 11

                My.Computer.Audio.Play(My.Resources._11, AudioPlayMode.Background)

            Case 12

                My.Computer.Audio.Play(My.Resources._12, AudioPlayMode.Background)

            Case 13

                My.Computer.Audio.Play(My.Resources._13, AudioPlayMode.Background)

            Case 14

                My.Computer.Audio.Play(My.Resources._14, AudioPlayMode.Background)

            Case 15

                My.Computer.Audio.Play(My.Resources._15, AudioPlayMode.Background)

            Case 16

                My.Computer.Audio.Play(My.Resources._16, AudioPlayMode.Background)

            Case 17

                My.Computer.Audio.Play(My.Resources._17, AudioPlayMode.Background)

            Case 18

                My.Computer.Audio.Play(My.Resources._18, AudioPlayMode.Background)

            Case 19

                My.Computer.Audio.Play(My.Resources._19, AudioPlayMode.Background)

            Case 20

                My.Computer.Audio.Play(My.Resources._20, AudioPlayMode.Background)

            Case 21

                My.Computer.Audio.Play(My.Resources._21, AudioPlayMode.Background)

            Case 22

                My.Computer.Audio.Play(My.Resources._22, AudioPlayMode.Background)

            Case 23

                My.Computer.Audio.Play(My.Resources._23, AudioPlayMode.Background)

            Case 24

                My.Computer.Audio.Play(My.Resources._24, AudioPlayMode.Background)

            Case 25

                My.Computer.Audio.Play(My.Resources._25, AudioPlayMode.Background)

            Case 26

                My.Computer.Audio.Play(My.Resources._26, AudioPlayMode.Background)

            Case 27

                My.Computer.Audio.Play(My.Resources._27, AudioPlayMode.Background)

            Case 28

                My.Computer.Audio.Play(My.Resources._28, AudioPlayMode.Background)

            Case 29

                My.Computer.Audio.Play(My.Resources._29, AudioPlayMode.Background)

            Case 30

                My.Computer.Audio.Play(My.Resources._30, AudioPlayMode.Background)

        End Select
fine:
        Exit Sub
s_no:
        Resume fine
    End Sub

    ''' <summary>
    ''' Same sound table, chosen by ComboBox7, the capture sound stored as setting 26; salva_schermo
    ''' and salva_schermo_crop call it before capturing.
    ''' </summary>
    Public Sub suona_file_cattura()
        On Error GoTo s_no
        Select Case Form3.ComboBox7.SelectedItem

            Case 1

                My.Computer.Audio.Play(My.Resources._1, AudioPlayMode.Background)

            Case 2

                My.Computer.Audio.Play(My.Resources._2, AudioPlayMode.Background)

            Case 3

                My.Computer.Audio.Play(My.Resources._3, AudioPlayMode.Background)

            Case 4

                My.Computer.Audio.Play(My.Resources._4, AudioPlayMode.Background)

            Case 5

                My.Computer.Audio.Play(My.Resources._5, AudioPlayMode.Background)

            Case 6

                My.Computer.Audio.Play(My.Resources._6, AudioPlayMode.Background)

            Case 7

                My.Computer.Audio.Play(My.Resources._7, AudioPlayMode.Background)

            Case 8

                My.Computer.Audio.Play(My.Resources._8, AudioPlayMode.Background)

            Case 9

                My.Computer.Audio.Play(My.Resources._9, AudioPlayMode.Background)

            Case 10

                My.Computer.Audio.Play(My.Resources._10, AudioPlayMode.Background)

            Case 11

                My.Computer.Audio.Play(My.Resources._11, AudioPlayMode.Background)

            Case 12

                My.Computer.Audio.Play(My.Resources._12, AudioPlayMode.Background)

            Case 13

                My.Computer.Audio.Play(My.Resources._13, AudioPlayMode.Background)

            Case 14

                My.Computer.Audio.Play(My.Resources._14, AudioPlayMode.Background)

            Case 15

                My.Computer.Audio.Play(My.Resources._15, AudioPlayMode.Background)

            Case 16

                My.Computer.Audio.Play(My.Resources._16, AudioPlayMode.Background)

            Case 17

                My.Computer.Audio.Play(My.Resources._17, AudioPlayMode.Background)

            Case 18

                My.Computer.Audio.Play(My.Resources._18, AudioPlayMode.Background)

            Case 19

                My.Computer.Audio.Play(My.Resources._19, AudioPlayMode.Background)

            Case 20

                My.Computer.Audio.Play(My.Resources._20, AudioPlayMode.Background)

            Case 21

                My.Computer.Audio.Play(My.Resources._21, AudioPlayMode.Background)

            Case 22

                My.Computer.Audio.Play(My.Resources._22, AudioPlayMode.Background)

            Case 23

                My.Computer.Audio.Play(My.Resources._23, AudioPlayMode.Background)

            Case 24

                My.Computer.Audio.Play(My.Resources._24, AudioPlayMode.Background)

            Case 25

                My.Computer.Audio.Play(My.Resources._25, AudioPlayMode.Background)

            Case 26

                My.Computer.Audio.Play(My.Resources._26, AudioPlayMode.Background)

            Case 27

                My.Computer.Audio.Play(My.Resources._27, AudioPlayMode.Background)

            Case 28

                My.Computer.Audio.Play(My.Resources._28, AudioPlayMode.Background)

            Case 29

                My.Computer.Audio.Play(My.Resources._29, AudioPlayMode.Background)

            Case 30

                My.Computer.Audio.Play(My.Resources._30, AudioPlayMode.Background)

        End Select
fine:
        Exit Sub
s_no:
        Resume fine
    End Sub

    ''' <summary>
    ''' Same sound table, chosen by ComboBox10, the start-up sound stored as setting 37.
    ''' </summary>
    Public Sub suona_file_avvio()
        On Error GoTo s_no

        Select Case Form3.ComboBox10.SelectedItem

            Case 1

                My.Computer.Audio.Play(My.Resources._1, AudioPlayMode.Background)

            Case 2

                My.Computer.Audio.Play(My.Resources._2, AudioPlayMode.Background)

            Case 3

                My.Computer.Audio.Play(My.Resources._3, AudioPlayMode.Background)

            Case 4

                My.Computer.Audio.Play(My.Resources._4, AudioPlayMode.Background)

            Case 5

                My.Computer.Audio.Play(My.Resources._5, AudioPlayMode.Background)

            Case 6

                My.Computer.Audio.Play(My.Resources._6, AudioPlayMode.Background)

            Case 7

                My.Computer.Audio.Play(My.Resources._7, AudioPlayMode.Background)

            Case 8

                My.Computer.Audio.Play(My.Resources._8, AudioPlayMode.Background)

            Case 9

                My.Computer.Audio.Play(My.Resources._9, AudioPlayMode.Background)

            Case 10

                My.Computer.Audio.Play(My.Resources._10, AudioPlayMode.Background)

            Case 11

                My.Computer.Audio.Play(My.Resources._11, AudioPlayMode.Background)

            Case 12

                My.Computer.Audio.Play(My.Resources._12, AudioPlayMode.Background)

            Case 13

                My.Computer.Audio.Play(My.Resources._13, AudioPlayMode.Background)

            Case 14

                My.Computer.Audio.Play(My.Resources._14, AudioPlayMode.Background)

            Case 15

                My.Computer.Audio.Play(My.Resources._15, AudioPlayMode.Background)

            Case 16

                My.Computer.Audio.Play(My.Resources._16, AudioPlayMode.Background)

            Case 17

                My.Computer.Audio.Play(My.Resources._17, AudioPlayMode.Background)

            Case 18

                My.Computer.Audio.Play(My.Resources._18, AudioPlayMode.Background)

            Case 19

                My.Computer.Audio.Play(My.Resources._19, AudioPlayMode.Background)

            Case 20

                My.Computer.Audio.Play(My.Resources._20, AudioPlayMode.Background)

            Case 21

                My.Computer.Audio.Play(My.Resources._21, AudioPlayMode.Background)

            Case 22

                My.Computer.Audio.Play(My.Resources._22, AudioPlayMode.Background)

            Case 23

                My.Computer.Audio.Play(My.Resources._23, AudioPlayMode.Background)

            Case 24

                My.Computer.Audio.Play(My.Resources._24, AudioPlayMode.Background)

            Case 25

                My.Computer.Audio.Play(My.Resources._25, AudioPlayMode.Background)

            Case 26

                My.Computer.Audio.Play(My.Resources._26, AudioPlayMode.Background)

            Case 27

                My.Computer.Audio.Play(My.Resources._27, AudioPlayMode.Background)

            Case 28

                My.Computer.Audio.Play(My.Resources._28, AudioPlayMode.Background)

            Case 29

                My.Computer.Audio.Play(My.Resources._29, AudioPlayMode.Background)

            Case 30

                My.Computer.Audio.Play(My.Resources._30, AudioPlayMode.Background)

        End Select
fine:
        Exit Sub
s_no:
        Resume fine
    End Sub

    ''' <summary>
    ''' Fits the image into Form1's frame, then shrinks the form to the fitted size plus a 1-pixel
    ''' border on each side. For example, a frame of 400x300 and an image of 1600x900 give ratios
    ''' 0.25 and 0.333; the width is the limit, so the image becomes 400x225 and Form1 402x227.
    ''' </summary>
    Public Sub ridimensiona() 'Ridimensiona l'immagine dentro la cornice form1 per non deformare il rettangolo dell'immagine , tanto nella schermo intero quanto nella trasparenza
        Form1.ridim.Visible = False
        Form1.ridim.Top = 1
        Form1.ridim.Left = 1
        Form1.ridim.Width = Form1.imm.Width
        Form1.ridim.Height = Form1.imm.Height
        cx = Form1.Corn.Width
        cy = Form1.Corn.Height
        ix = Form1.imm.Width
        iy = Form1.imm.Height
        ' The height is the limit here: the frame height is used and the width scaled by the same
        ' factor.
        If cx / ix > cy / iy Then
            Form1.ridim.Height = Form1.Corn.Height
            perc = Form1.Corn.Height / Form1.imm.Height
            Form1.ridim.Width = Form1.imm.Width * perc
        End If

        ' The width is the limit here: the frame width is used and the height scaled by the same
        ' factor.
        If cx / ix < cy / iy Then
            Form1.ridim.Width = Form1.Corn.Width
            perc = Form1.Corn.Width / Form1.imm.Width
            Form1.ridim.Height = Form1.imm.Height * perc
        End If

        If cx / ix = cy / iy Then
            Form1.ridim.Width = Form1.Corn.Width
            Form1.ridim.Height = Form1.Corn.Height
        End If

        ' Centring offsets are computed here as in the other fit routines.
        If Form1.ridim.Width < Form1.Corn.Width Then
            Form1.ridim.Top = 1
            Form1.ridim.Left = (Form1.Corn.Width - Form1.ridim.Width) / 2
        End If
        If Form1.ridim.Height < Form1.Corn.Height Then
            Form1.ridim.Left = 1
            Form1.ridim.Top = (Form1.Corn.Height - Form1.ridim.Height) / 2
        End If
        ' The form is resized around the scaled image, 2 pixels larger in each direction for the
        ' border.
        Form1.Width = Form1.ridim.Width + 2
        Form1.Height = Form1.ridim.Height + 2
        Form1.Corn.Width = Form1.ridim.Width
        Form1.Corn.Height = Form1.ridim.Height
        ' The centring offsets computed above are replaced by (1, 1), because the form has been
        ' shrunk around the image.
        Form1.ridim.Left = 1
        Form1.ridim.Top = 1
        Form1.ridim.Image = Form1.imm.Image
        Form1.ridim.Visible = True
    End Sub

    ''' <summary>
    ''' Fills Form7, the dialog shown when the next file name is already taken. It shows the size of
    ''' the existing file and previews the new clipboard image in the PictureBox2 area and the
    ''' existing file in the PictureBox1 area. It has no error handler of its own, so an error here
    ''' propagates to the handler of salva_immagine.
    ''' </summary>
    Public Sub ridimensiona_imm_uguale() 'Ridimensiona l'immagine dentro form7

        Dim path_immagine As String
        ' The path is rebuilt with the same counter as salva_immagine, so it names the file that
        ' already exists.
        path_immagine = direc_imm & "\" & Form3.TextBox11.Text & (contafile + 1) & Form3.TextBox12.Text & estenz
        Dim info As New IO.FileInfo(path_immagine)
        Dim dimensione_imm As Long
        dimensione_imm = info.Length

        ' Units step up at decimal thresholds and divide in binary: 524,288 bytes shows as 512.00
        ' KB and 5,242,880 bytes as 5.00 MB.
        If dimensione_imm < 1000000 Then 'kb
            Form7.Label14.Text = Format(dimensione_imm / 1024, "##0.00") + " KB"
        End If
        If dimensione_imm >= 1000000 And dimensione_imm < 1000000000 Then 'mb
            Form7.Label14.Text = Format((dimensione_imm / 1024) / 1024, "##0.00") + " MB"
        End If
        If dimensione_imm > 1000000000 Then 'gb
            Form7.Label14.Text = Format(((dimensione_imm / 1024) / 1024) / 1024, "##0.00") + " GB"
        End If

        Form7.imm.Image = Nothing
        Form7.ridim.Image = Nothing
        Form7.ridim1.Image = Nothing

        ' The new image must be taken from the clipboard here, before the clipboard is overwritten
        ' with the existing file further down.
        Form7.imm.Image = Clipboard.GetDataObject().GetData(DataFormats.Bitmap)
        Form7.imm.Size = Form7.imm.Image.Size ' Mono: nascosta, AutoSize non la ridimensiona
        ' Label6 shows the counter, suffix and extension, while the prefix appears at the end of
        ' the folder path in Label11.
        Form7.Label6.Text = (contafile + 1) & Form3.TextBox12.Text & estenz
        Form7.Label11.Text = direc_imm + "\" + Form3.TextBox11.Text
        Form7.ridim1.Visible = False
        Form7.ridim1.Top = Form7.PictureBox2.Top
        Form7.ridim1.Left = Form7.PictureBox2.Left
        Form7.ridim1.Width = Form7.imm.Width
        Form7.ridim1.Height = Form7.imm.Height
        ' Same fit by ratio as ridimensiona, aimed at the PictureBox2 area for the image about to
        ' be saved.
        cx = Form7.PictureBox2.Width
        cy = Form7.PictureBox2.Height
        ix = Form7.imm.Width
        iy = Form7.imm.Height

        If cx / ix > cy / iy Then
            Form7.ridim1.Height = Form7.PictureBox2.Height
            perc = Form7.PictureBox2.Height / Form7.imm.Height
            Form7.ridim1.Width = Form7.imm.Width * perc
        End If

        If cx / ix < cy / iy Then
            Form7.ridim1.Width = Form7.PictureBox2.Width
            perc = Form7.PictureBox2.Width / Form7.imm.Width
            Form7.ridim1.Height = Form7.imm.Height * perc
        End If

        If cx / ix = cy / iy Then
            Form7.ridim1.Width = Form7.PictureBox2.Width
            Form7.ridim1.Height = Form7.PictureBox2.Height
        End If

        If Form7.ridim1.Width < Form7.PictureBox2.Width Then
            Form7.ridim1.Top = Form7.PictureBox2.Top
            Form7.ridim1.Left = Form7.PictureBox2.Left + (Form7.PictureBox2.Width - Form7.ridim1.Width) / 2
        End If
        If Form7.ridim1.Height < Form7.PictureBox2.Height Then
            Form7.ridim1.Left = Form7.PictureBox2.Left
            Form7.ridim1.Top = Form7.PictureBox2.Top + (Form7.PictureBox2.Height - Form7.ridim1.Height) / 2
        End If

        Form7.ridim1.Image = Form7.imm.Image
        Form7.ridim1.Visible = True
        'ripresa immagine file salvato
        Form7.Label5.Text = (contafile + 1) & Form3.TextBox12.Text & estenz
        Form7.Label10.Text = direc_imm + "\" + Form3.TextBox11.Text
        'prima fa l'update e poi mette nella clipboard
        My.Computer.Clipboard.SetImage(Drawing.Image.FromFile(direc_imm + IO.Path.DirectorySeparatorChar + Form3.TextBox11.Text & (contafile + 1) & Form3.TextBox12.Text & estenz))
        ' By now the clipboard holds the existing file's image, which is read back into Form7.imm
        ' for the second preview; after this call the clipboard no longer holds the new capture.
        Form7.imm.Image = Clipboard.GetDataObject().GetData(DataFormats.Bitmap)
        Form7.imm.Size = Form7.imm.Image.Size ' Mono: nascosta, AutoSize non la ridimensiona
        Form7.ridim.Visible = False
        Form7.ridim.Top = Form7.PictureBox1.Top
        Form7.ridim.Left = Form7.PictureBox1.Left
        Form7.ridim.Width = Form7.imm.Width
        Form7.ridim.Height = Form7.imm.Height
        ' Same fit, aimed at the PictureBox1 area for the file already on disk.
        cx = Form7.PictureBox1.Width
        cy = Form7.PictureBox1.Height
        ix = Form7.imm.Width
        iy = Form7.imm.Height

        If cx / ix > cy / iy Then
            Form7.ridim.Height = Form7.PictureBox1.Height
            perc = Form7.PictureBox1.Height / Form7.imm.Height
            Form7.ridim.Width = Form7.imm.Width * perc
        End If

        If cx / ix < cy / iy Then
            Form7.ridim.Width = Form7.PictureBox1.Width
            perc = Form7.PictureBox1.Width / Form7.imm.Width
            Form7.ridim.Height = Form7.imm.Height * perc
        End If

        If cx / ix = cy / iy Then
            Form7.ridim.Width = Form7.PictureBox1.Width
            Form7.ridim.Height = Form7.PictureBox1.Height
        End If

        If Form7.ridim.Width < Form7.PictureBox1.Width Then
            Form7.ridim.Top = Form7.PictureBox1.Top
            Form7.ridim.Left = Form7.PictureBox1.Left + (Form7.PictureBox1.Width - Form7.ridim.Width) / 2
        End If
        If Form7.ridim.Height < Form7.PictureBox1.Height Then
            Form7.ridim.Left = Form7.PictureBox1.Left
            Form7.ridim.Top = Form7.PictureBox1.Top + (Form7.PictureBox1.Height - Form7.ridim.Height) / 2
        End If

        Form7.ridim.Image = Form7.imm.Image
        Form7.ridim.Visible = True
        ' Switching TopMost on and then off brings Form7 to the front without leaving it pinned
        ' above other windows.
        Form7.Visible = True
        Form7.TopMost = True
        Form7.TopMost = False
    End Sub

    ''' <summary>
    ''' Shows the clipboard bitmap scaled and centred in the PictureBox1 area of Form10 with the
    ''' same fit by ratio. The clipboard must hold a bitmap, otherwise reading Image.Size throws,
    ''' and there is no handler here.
    ''' </summary>
    Public Sub ridimenziona_controllo_immagini() 'Ridimensiona l'immagine dentro form10

        Form10.imm.Image = Clipboard.GetDataObject().GetData(DataFormats.Bitmap)
        Form10.imm.Size = Form10.imm.Image.Size ' Mono: nascosta, AutoSize non la ridimensiona
        Form10.ridim.Visible = False
        Form10.ridim.Top = Form10.PictureBox1.Top
        Form10.ridim.Left = Form10.PictureBox1.Left
        Form10.ridim.Width = Form10.imm.Width
        Form10.ridim.Height = Form10.imm.Height
        cx = Form10.PictureBox1.Width
        cy = Form10.PictureBox1.Height
        ix = Form10.imm.Width
        iy = Form10.imm.Height

        If cx / ix > cy / iy Then
            Form10.ridim.Height = Form10.PictureBox1.Height
            perc = Form10.PictureBox1.Height / Form10.imm.Height
            Form10.ridim.Width = Form10.imm.Width * perc
        End If

        If cx / ix < cy / iy Then
            Form10.ridim.Width = Form10.PictureBox1.Width
            perc = Form10.PictureBox1.Width / Form10.imm.Width
            Form10.ridim.Height = Form10.imm.Height * perc
        End If

        If cx / ix = cy / iy Then
            Form10.ridim.Width = Form10.PictureBox1.Width
            Form10.ridim.Height = Form10.PictureBox1.Height
        End If

        If Form10.ridim.Width < Form10.PictureBox1.Width Then
            Form10.ridim.Top = Form10.PictureBox1.Top
            Form10.ridim.Left = Form10.PictureBox1.Left + (Form10.PictureBox1.Width - Form10.ridim.Width) / 2
        End If
        If Form10.ridim.Height < Form10.PictureBox1.Height Then
            Form10.ridim.Left = Form10.PictureBox1.Left
            Form10.ridim.Top = Form10.PictureBox1.Top + (Form10.PictureBox1.Height - Form10.ridim.Height) / 2
        End If

        Form10.ridim.Image = Form10.imm.Image
        Form10.ridim.Visible = True

    End Sub

    ''' <summary>
    ''' Same fit for the preview on Form10: imm2 must already hold an image, which is then scaled
    ''' into the PictureBox4 area.
    ''' </summary>
    Public Sub ridimenziona_controllo_im_prev() 'ridimensiona im anteprima su form10

        Form10.ridim2.Visible = False
        Form10.ridim2.Top = Form10.PictureBox4.Top
        Form10.ridim2.Left = Form10.PictureBox4.Left
        Form10.ridim2.Width = Form10.imm2.Width
        Form10.ridim2.Height = Form10.imm2.Height
        cx = Form10.PictureBox4.Width
        cy = Form10.PictureBox4.Height
        ix = Form10.imm2.Width
        iy = Form10.imm2.Height

        If cx / ix > cy / iy Then
            Form10.ridim2.Height = Form10.PictureBox4.Height
            perc = Form10.PictureBox4.Height / Form10.imm2.Height
            Form10.ridim2.Width = Form10.imm2.Width * perc
        End If

        If cx / ix < cy / iy Then
            Form10.ridim2.Width = Form10.PictureBox4.Width
            perc = Form10.PictureBox4.Width / Form10.imm2.Width
            Form10.ridim2.Height = Form10.imm2.Height * perc
        End If

        If cx / ix = cy / iy Then
            Form10.ridim2.Width = Form10.PictureBox4.Width
            Form10.ridim2.Height = Form10.PictureBox4.Height
        End If

        If Form10.ridim2.Width < Form10.PictureBox4.Width Then
            Form10.ridim2.Top = Form10.PictureBox4.Top
            Form10.ridim2.Left = Form10.PictureBox4.Left + (Form10.PictureBox4.Width - Form10.ridim2.Width) / 2
        End If
        If Form10.ridim2.Height < Form10.PictureBox4.Height Then
            Form10.ridim2.Left = Form10.PictureBox4.Left
            Form10.ridim2.Top = Form10.PictureBox4.Top + (Form10.PictureBox4.Height - Form10.ridim2.Height) / 2
        End If

        Form10.ridim2.Image = Form10.imm2.Image
        Form10.ridim2.Visible = True
    End Sub

    ''' <summary>
    ''' Restores the settings from Settings.txt under aPath &amp; slach &amp; "CPic". Every line
    ''' goes into impo(1) onward, and each value is taken from character 21 on, right after the
    ''' 20-character label that salva_impostazioni writes. Any error, such as a missing file, a
    ''' non-numeric value or an index out of range, jumps to the defaults; controls already set
    ''' before the error keep their new values.
    ''' </summary>
    Public Sub carica_impostazioni()
        On Error GoTo ca3
        'Se la directory(percorso dove salvare immagini) e nulla ne scrivo una precedentemente

        Dim path As String
        ' aPath and slach must already be set by cart_lav. crea_lmt and chk_lmt also rewrite
        ' slach, so the order of those calls decides the separator used here.
        path = aPath & slach & "CPic\Settings.txt"
        Dim FileReader As System.IO.StreamReader
        ' OpenText runs before the Exists test, so a missing file raises here and goes to the
        ' defaults.
        FileReader = System.IO.File.OpenText(path)
        ' impo has slots 0 to 50 and the loop also stores the final Nothing, so a file of more
        ' than 49 lines overflows the array and falls back to the defaults.
        Dim impo(50) As String
        Dim s As String
        Dim n As Integer

        'array inizializzato con spazi vuoti  per i puntamenti dei successivi
        n = 1
        ' Clearing the array means absent trailing lines read as "". For a True/False setting that
        ' gives False; for a numeric setting the conversion of "" fails and control goes to the
        ' defaults.
        For i As Integer = 0 To 50
            impo(i) = ""
        Next

        If System.IO.File.Exists(path) Then

            Do
                ' ReadLine returns Nothing at the end of the file, and the loop stops after
                ' storing it.
                s = FileReader.ReadLine()
                impo(n) = s
                n = n + 1
            Loop Until s Is Nothing
            FileReader.Close()

        End If

        ' Mid of a line shorter than 21 characters returns "", which counts as False.
        If Mid(impo(2), 21) = "True" Then

            Form3.CheckBox5.Checked = True

        Else

            Form3.CheckBox5.Checked = False

        End If
        If Mid(impo(3), 21) = "True" Then

            Form3.CheckBox6.Checked = True

        Else

            Form3.CheckBox6.Checked = False

        End If
        If Mid(impo(4), 21) = "True" Then

            Form3.CheckBox1.Checked = True

        Else

            Form3.CheckBox1.Checked = False

        End If

        If Mid(impo(5), 21) = "True" Then

            Form3.CheckBox2.Checked = True

        Else

            Form3.CheckBox2.Checked = False

        End If

        If Mid(impo(6), 21) = "True" Then

            Form3.CheckBox4.Checked = True

        Else

            Form3.CheckBox4.Checked = False

        End If

        ' The text is converted implicitly to an Integer index, which must lie within the combo's
        ' item count or the defaults take over.
        Form3.ComboBox2.SelectedIndex = Mid(impo(7), 21)

        ' Setting 8 picks transparency mode when True and moving mode otherwise; setting 20,
        ' applied later, may then check the full-screen button.
        If Mid(impo(8), 21) = "True" Then

            Form3.RadioButton1.Checked = True

        Else

            Form3.RadioButton3.Checked = True

        End If

        Form3.ComboBox4.SelectedIndex = Mid(impo(9), 21)

        ' Setting 10 is the slide wait from TextBox8, which becomes Form1.Timer6's interval below.
        Form3.TextBox8.Text = Mid(impo(10), 21)

        Form3.ComboBox5.SelectedIndex = Mid(impo(11), 21)

        Form3.ComboBox3.SelectedIndex = Mid(impo(12), 21)

        Form3.TextBox3.Text = Mid(impo(13), 21)

        Form3.TextBox4.Text = Mid(impo(14), 21)

        Form3.TextBox5.Text = Mid(impo(15), 21)

        Form3.ComboBox1.SelectedIndex = Mid(impo(16), 21)

        Form3.ComboBox6.SelectedIndex = Mid(impo(17), 21)

        If Mid(impo(18), 21) = "True" Then

            Form3.CheckBox7.Checked = True

        Else

            Form3.CheckBox7.Checked = False

        End If

        If Mid(impo(19), 21) = "True" Then

            Form3.CheckBox8.Checked = True

        Else

            Form3.CheckBox8.Checked = False

        End If

        If Mid(impo(20), 21) = "True" Then

            Form3.RadioButton2.Checked = True

        Else

            Form3.RadioButton2.Checked = False

        End If

        Form3.TextBox10.Text = Mid(impo(21), 21)

        If Mid(impo(22), 21) = "True" Then

            Form3.CheckBox9.Checked = True

        Else

            Form3.CheckBox9.Checked = False

        End If

        Form3.ComboBox8.SelectedIndex = Mid(impo(23), 21)

        If Mid(impo(24), 21) = "True" Then

            Form3.CheckBox10.Checked = True

        Else

            Form3.CheckBox10.Checked = False

        End If

        If Mid(impo(25), 21) = "True" Then

            Form3.CheckBox11.Checked = True

        Else

            Form3.CheckBox11.Checked = False

        End If

        Form3.ComboBox7.SelectedIndex = Mid(impo(26), 21)

        ' Converted implicitly to Integer; a non-numeric value sends control to the defaults.
        f6x = Mid(impo(27), 21)
        f6y = Mid(impo(28), 21)

        Form3.TextBox11.Text = Mid(impo(29), 21) 'per evitare errore di no sfogliato ma non preso dall'ini 30
        Form3.TextBox12.Text = Mid(impo(30), 21) 'per evitare errore di no sfogliato ma non preso dall'ini

        ' Setting 31 sets the extension and the matching format button; an unknown value leaves
        ' both unchanged.
        Select Case Mid(impo(31), 21)
            Case ".bmp"
                estenz = ".bmp"
                Form3.RadioButton9.Checked = True
            Case ".jpg"
                estenz = ".jpg"
                Form3.RadioButton4.Checked = True
            Case ".tiff"
                estenz = ".tiff"
                Form3.RadioButton5.Checked = True
            Case ".png"
                estenz = ".png"
                Form3.RadioButton6.Checked = True
        End Select

        If Mid(impo(32), 21) = "True" Then

            Form3.RadioButton10.Checked = True

        Else

            Form3.RadioButton11.Checked = True

        End If

        ' Converted to Integer and applied further down, after the checkboxes, to pick the capture
        ' picture.
        cattura_cosa = Mid(impo(33), 21)
        If Mid(impo(34), 21) = "True" Then

            Form3.CheckBox12.Checked = True

        Else

            Form3.CheckBox12.Checked = False

        End If

        Form3.ComboBox9.SelectedIndex = Mid(impo(35), 21)
        ' The Win32 integer saved by color_border; it is turned back into a colour below.
        colcornice = Mid(impo(36), 21)
        Form3.ComboBox10.SelectedIndex = Mid(impo(37), 21)
        colcornice_tras = Mid(impo(38), 21)
        If Mid(impo(39), 21) = "True" Then

            Form3.CheckBox13.Checked = True

        Else

            Form3.CheckBox13.Checked = False

        End If

        ' Setting 40 sets both the language combo and lingua_menu, so they stay in step.
        Form3.ComboBox11.SelectedIndex = Mid(impo(40), 21)
        lingua_menu = Mid(impo(40), 21)
        Form3.TextBox13.Text = Mid(impo(41), 21)
        ' When protection (setting 42) is on, provprot picks PictureBox24's image, 0 taking
        ' PictureBox3 and 1 taking PictureBox1; other values leave it unchanged. Without
        ' protection PictureBox24 always takes PictureBox1's image.
        Select Case Mid(impo(42), 21)
            Case "True"
                Form3.CheckBox14.Checked = True
                prot = 1 'uno per attivare lock
                Select Case provprot
                    Case 0
                        Cpic.PictureBox24.Image = Cpic.PictureBox3.Image
                    Case 1
                        Cpic.PictureBox24.Image = Cpic.PictureBox1.Image
                End Select
            Case Else
                Form3.CheckBox14.Checked = False
                prot = 0
                Cpic.PictureBox24.Image = Cpic.PictureBox1.Image
        End Select

        If Mid(impo(43), 21) = "True" Then

            Form3.CheckBox15.Checked = True

        Else

            Form3.CheckBox15.Checked = False

        End If

        If Mid(impo(44), 21) = "True" Then

            Form3.CheckBox16.Checked = True

        Else

            Form3.CheckBox16.Checked = False

        End If

        ' Capture type 1 selects the whole-screen picture and radio button, and 2 the
        ' part-of-screen ones; other values change neither.
        Select Case cattura_cosa

            Case 1
                Form6.PictureBox2.Image = Form3.PictureBox17.Image
                Form3.RadioButton7.Checked = True
            Case 2
                Form6.PictureBox2.Image = Form3.PictureBox18.Image
                Form3.RadioButton8.Checked = True
        End Select

        ' The stored Win32 integers are turned back into colours for the swatches and the two
        ' framed forms.
        Form3.PictureBox20.BackColor = ColorTranslator.FromWin32(colcornice)
        Form3.PictureBox19.BackColor = ColorTranslator.FromWin32(colcornice_tras)

        Form8.BackColor = ColorTranslator.FromWin32(colcornice_tras)
        Form1.BackColor = ColorTranslator.FromWin32(colcornice)

        ' The option to open the folder after a capture is usable only while the desktop icon
        ' option is checked.
        Form3.CheckBox9.Enabled = True
        If Form3.CheckBox9.Checked = True Then
            Form3.CheckBox12.Enabled = True
        Else
            Form3.CheckBox12.Enabled = False
        End If


        ' "100" is mapped to 1 directly; any other percentage is divided by 100, for example "60"
        ' gives 0.6.
        If Form3.ComboBox1.SelectedItem = "100" Then

            trmin = 1

        Else
            trmin = Form3.ComboBox1.SelectedItem / 100

        End If
        ' The text boxes are converted to numbers and used as timer intervals. Windows Forms
        ' timers reject intervals below 1, so an empty, zero or non-numeric value raises here and
        ' sends control to the defaults.
        triniz = Form3.TextBox3.Text
        trmax = Form3.TextBox4.Text
        trfin = Form3.TextBox5.Text
        Form1.Timer2.Interval = trmax
        Form1.Timer3.Interval = triniz
        Form1.Timer4.Interval = trfin
        Form1.Timer5.Interval = Form3.TextBox4.Text
        ' Val turns non-numeric text into 0, which the Interval setter then rejects as out of
        ' range.
        Form1.Timer6.Interval = Val(Form3.TextBox8.Text)
        Form4.Timer1.Interval = Val(Form3.TextBox10.Text)

        ' Setting 1, the storage folder, is applied last; an empty value leaves TextBox1 as it
        ' was.
        direc_imm = Mid(impo(1), 21)
        If Not (direc_imm = "") Then 'se dalle impostazioni salvate è piena la stringa si ridimensiona la direc_imm
            Form3.TextBox1.Text = direc_imm  'altrimenti rimane vuota e nel salvataggio delle impostazioni risulterà con direc_imm=""
        End If
        Cpic.Enabled = True ' ABILITA CPIC DOPO AVER CARICATO LE IMPOSTAZIONI DA FILE
        ' Timer3 on Cpic is started on both the success path and the defaults path.
        Cpic.Timer3.Enabled = True

        Exit Sub
ca3:
        ' Resume clears the error before the defaults are applied.
        Resume valori_predefiniti
valori_predefiniti:
        ' Defaults: Form6 at the top-left corner, Italian language, and the capture, settings and
        ' folder buttons disabled until a folder is configured.
        f6x = 0
        f6y = 0

        Form3.ComboBox11.Items(0) = "Italiano"
        Form3.ComboBox11.Items(1) = "Inglese"


        Form3.ComboBox11.SelectedIndex = 0

        lingua_menu = 0
        Cpic.Button1.Enabled = False
        Cpic.Button3.Enabled = False
        Cpic.Button4.Enabled = False
        Cpic.Enabled = True

        Cpic.Timer3.Enabled = True

    End Sub

    ''' <summary>
    ''' Registers the program when the four serial boxes, joined, equal the joined obnr strings. On
    ''' a match, and only if no marker file exists yet in the local application data folder, it
    ''' writes that string to the marker file, sets dimver to 0, locks the serial boxes and shows
    ''' the registered captions. A mismatch does nothing at all.
    ''' </summary>
    Public Sub crea_lmt()

        Dim path1_allt As String
        Dim obnr(7), lmt1(2) As String ' 7 datas
        obnr(1) = "XXXX"
        obnr(2) = "XXXX"
        obnr(3) = "XXXX"
        obnr(4) = "XXXX"
        obnr(5) = "XXXX"
        obnr(6) = "XXXX"
        obnr(7) = "XXXX"
        ' The serial is the plain concatenation of the four boxes, with no separators.
        lmt1(1) = Form3.TextBox2.Text + Form3.TextBox6.Text + Form3.TextBox7.Text + Form3.TextBox9.Text
        ' Only obnr(1) to obnr(7) are joined; element 0 is never used.
        lmt1(2) = obnr(1) + obnr(2) + obnr(3) + obnr(4) + obnr(5) + obnr(6) + obnr(7)

        ' The comparison is an exact string equality.
        If lmt1(1) = lmt1(2) Then

            On Error GoTo chk_1
            creadll = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

            ' This existence check uses whatever slach currently holds; slach is recomputed for
            ' creadll only below.
            If System.IO.File.Exists(creadll + slach + "System32.dll") Then
                ' An existing marker ends the sub without touching dimver or the captions.
                Exit Sub
            End If

            Select Case Mid(creadll, (Len(creadll)), 1) ' da controllare le stringhe in modo da mettere giusto lo \

                Case "\"

                    slach = "" 'se la stringa contiene già \ allora non la aggingo

                Case Else

                    slach = "\" 'se la stringa è sprovvista di \ allora lo aggiungo

            End Select

            ' The marker file lives directly in the local application data folder.
            path1_allt = creadll + slach + "System32.dll"

            ' CreateText creates or overwrites the file; Using disposes the writer even if
            ' something below throws.
            Using objWriter2 As System.IO.StreamWriter = System.IO.File.CreateText(path1_allt)

                objWriter2.WriteLine( _
                    obnr(1) + obnr(2) + obnr(3) + obnr(4) + obnr(5) + obnr(6) + obnr(7))
                objWriter2.Close()
                ' The registered state is set only after the marker has been written; a failure in
                ' CreateText goes to chk_1 and leaves dimver unchanged.
                dimver = 0 ' è la registrazione a Cpic
                Form3.PictureBox16.Visible = True
                Form3.TextBox2.Enabled = False
                Form3.TextBox6.Enabled = False
                Form3.TextBox7.Enabled = False
                Form3.TextBox9.Enabled = False
                Form3.PictureBox14.Visible = False

                ' The captions are updated only for language 0 or 1.
                Select Case lingua_menu

                    Case 0
                        Form3.Label25.Text = "Versione registrata"
                        Cpic.Label38.Text = "Versione registrata"
                        Form3.Label38.Text = "Versione registrata"
                        Form3.Label27.Text = "Grazie per aver effettuato la registrazione." + vbCrLf + _
                        "Da adesso qualsiasi aggiornamento verrà fornito gratuitamente."
                    Case 1
                        Form3.Label25.Text = "Registered version"
                        Cpic.Label38.Text = "Registered version"
                        Form3.Label38.Text = "Registered version"
                        Form3.Label27.Text = "Thank you for registering." + vbCrLf + _
                        "From now any updates will be provided free."
                End Select


            End Using

        End If

fine:
        Exit Sub
chk_1:
        Resume fine
    End Sub

    ''' <summary>
    ''' Checks the registration marker at start-up. If the file's first line equals the joined obnr
    ''' strings, it sets registered mode: dimver 0, the serial boxes filled and locked, the
    ''' registered captions and the tray menu enabled. Every other outcome ends in the demo setup.
    ''' </summary>
    Public Sub chk_lmt()
        On Error GoTo chk_2
        ' creadll and slach are recomputed here as in crea_lmt.
        creadll = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Select Case Mid(creadll, (Len(creadll)), 1) ' da controllare le stringhe in modo da mettere giusto lo \

            Case "\"

                slach = "" 'se la stringa contiene già \ allora non la aggingo

            Case Else

                slach = "\" 'se la stringa è sprovvista di \ allora lo aggiungo

        End Select

        Dim path As String
        Dim obnr(7), lmt1(4) As String
        ' 1 valore da prendere dal disco 2 valore da licenza
        obnr(1) = "XXXX"
        obnr(2) = "XXXX"
        obnr(3) = "XXXX"
        obnr(4) = "XXXX"
        obnr(5) = "XXXX"
        obnr(6) = "XXXX"
        obnr(7) = "XXXX"

        If System.IO.File.Exists(creadll + slach + "System32.dll") Then 'se c'è entro con la dati
            path = creadll + slach + "System32.dll"
            Dim FileReader As System.IO.StreamReader
            ' OpenText can raise if the file vanishes after the Exists test; control then goes to
            ' chk_2.
            FileReader = System.IO.File.OpenText(path)
            Dim impo(10) As String
            Dim s As String
            Dim n As Integer

            'array inizializzato con spazi vuoti  per i puntamenti dei successivi
            n = 1
            For i As Integer = 0 To 10
                impo(i) = ""
            Next

            If System.IO.File.Exists(path) Then

                Do
                    s = FileReader.ReadLine()
                    impo(n) = s
                    n = n + 1
                Loop Until s Is Nothing
                FileReader.Close()

            End If

            ' Only the first line of the marker file is compared; any further lines are ignored.
            lmt1(1) = impo(1)
            lmt1(2) = obnr(1) + obnr(2) + obnr(3) + obnr(4) + obnr(5) + obnr(6) + obnr(7)
            If lmt1(1) = lmt1(2) Then

                dimver = 0 ' è la registrazione a Cpic
                Form3.PictureBox16.Visible = True
                ' The expected string is shown in four 7-character slices: characters 1 to 7, 8 to
                ' 14, 15 to 21 and 22 to 28. Mid returns fewer characters, or none, when the
                ' string is shorter than a slice's start.
                Form3.TextBox2.Text = Mid(lmt1(2), 1, 7)
                Form3.TextBox2.Enabled = False
                Form3.TextBox6.Text = Mid(lmt1(2), 8, 7)
                Form3.TextBox6.Enabled = False
                Form3.TextBox7.Text = Mid(lmt1(2), 15, 7)
                Form3.TextBox7.Enabled = False
                Form3.TextBox9.Text = Mid(lmt1(2), 22, 7)
                Form3.TextBox9.Enabled = False
                Form3.PictureBox14.Visible = False
                Select Case lingua_menu
                    Case 0
                        Form3.Label25.Text = "Versione registrata"
                        Cpic.Label38.Text = "Versione registrata"
                        Form3.Label38.Text = "Versione registrata"
                        Form3.Label27.Text = "Grazie per aver effettuato la registrazione." + vbCrLf + _
                        "Da adesso qualsiasi aggiornamento verrà fornito gratuitamente."
                    Case 1
                        Form3.Label25.Text = "Registered version"
                        Cpic.Label38.Text = "Registered version"
                        Form3.Label38.Text = "Registered version"
                        Form3.Label27.Text = "Thank you for registering." + vbCrLf + _
                        "From now any updates will be provided free."
                End Select
                Cpic.DisattivaToolStripMenuItem.Enabled = True
                Cpic.ToolStripMenuItem1.Enabled = True
                ' The open-folder menu item is enabled only when a storage folder is configured.
                If Form3.TextBox1.Text = "" Then
                    Cpic.ApriCartellaImmaginiToolStripMenuItem.Enabled = False
                Else
                    Cpic.ApriCartellaImmaginiToolStripMenuItem.Enabled = True
                End If
                ' This return is what keeps a registered start from reaching the demo setup below.
                Exit Sub
            End If
        End If

chk_2:
        Resume versione_demo
' Any error raised above ends here through chk_2.
versione_demo:

        ' Demo setup: countdown 10, capture count 0 and a limit of 2, with Cpic disabled and its
        ' Timer2 started.
        dimver = 1 'dim=1 versione limitata
        scadtime = 10 'utilizzato per il ritardo (in secondi) della cpic demo per terminare
        totcat = 0
        ' controlla_totcat increments before comparing, so the lock engages on the second counted
        ' capture or notification.
        mmisp = 2 ' due catture
        Cpic.Enabled = False
        Cpic.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Creates the CPic folder under the Documents folder if needed and rewrites Settings.txt with
    ''' 44 lines, each a 20-character label followed by a value, in the exact order
    ''' carica_impostazioni reads them by index. On success direc_imm takes the folder from
    ''' TextBox1. On failure the folder box is cleared and the save, capture and folder buttons are
    ''' disabled.
    ''' </summary>
    Public Sub salva_impostazioni()
        On Error GoTo cat1

        'Creo dir in documenti sottodir CPic
        If System.IO.Directory.Exists(aPath & slach & "CPic") Then
        Else
            ' The folder is created once; later saves find it already there.
            System.IO.Directory.CreateDirectory(aPath & slach & "CPic")
        End If

        If System.IO.Directory.Exists(aPath & slach & "CPic") Then
            'Creo file Opzioni a disposizione se non esiste
            Dim path As String
            path = aPath & slach & "CPic\Settings.txt"
            ' CreateText truncates an existing file, so each save replaces the whole file.
            Using objWriter As System.IO.StreamWriter = System.IO.File.CreateText(path)

                ' Every label, with its padding and ": ", must stay exactly 20 characters, because
                ' the loader reads each value from character 21. For example "Lingua            :
                ' 1" yields "1".
                objWriter.WriteLine( _
                   "Directory         : " & Form3.TextBox1.Text)
                objWriter.WriteLine( _
                "Avvia ridotto ico : " & Form3.CheckBox5.Checked)
                objWriter.WriteLine( _
                   "Rid. a icona  imp : " & Form3.CheckBox6.Checked)
                objWriter.WriteLine( _
                   "Not. con immagine : " & Form3.CheckBox1.Checked)
                objWriter.WriteLine( _
                   "Not. con suono    : " & Form3.CheckBox2.Checked)
                objWriter.WriteLine( _
                   "Mostra contat.    : " & Form3.CheckBox4.Checked)
                ' Combo boxes are saved by SelectedIndex, which the loader assigns straight back
                ' to SelectedIndex.
                objWriter.WriteLine( _
                   "Tipo suono        : " & Form3.ComboBox2.SelectedIndex)
                objWriter.WriteLine( _
                   "Scomparsa         : " & Form3.RadioButton1.Checked)
                objWriter.WriteLine( _
                   "Velocita in ent.  : " & Form3.ComboBox4.SelectedIndex)
                objWriter.WriteLine( _
                  "Attesa            : " & Form3.TextBox8.Text)
                objWriter.WriteLine( _
                   "Velocita in usc.  : " & Form3.ComboBox5.SelectedIndex)
                objWriter.WriteLine( _
                   "Trasparenza       : " & Form3.ComboBox3.SelectedIndex)
                objWriter.WriteLine( _
                   "Velocita in ent.  : " & Form3.TextBox3.Text)
                objWriter.WriteLine( _
                  "Attesa            : " & Form3.TextBox4.Text)
                objWriter.WriteLine( _
                   "Velocita in usc.  : " & Form3.TextBox5.Text)
                objWriter.WriteLine( _
                   "Trasparenza       : " & Form3.ComboBox1.SelectedIndex)
                objWriter.WriteLine( _
                    "Zoom              : " & Form3.ComboBox6.SelectedIndex)
                objWriter.WriteLine( _
                   "Rip. suono avvio  : " & Form3.CheckBox7.Checked)
                objWriter.WriteLine( _
                   "Apri car. dopo cop: " & Form3.CheckBox8.Checked)
                objWriter.WriteLine( _
                  "Schermo intero    : " & Form3.RadioButton2.Checked)
                objWriter.WriteLine( _
                  "Durata S.Intero   : " & Form3.TextBox10.Text)
                objWriter.WriteLine( _
                   "Icona cattura sch : " & Form3.CheckBox9.Checked)
                objWriter.WriteLine( _
                   "Tras. I. cat.sch. : " & Form3.ComboBox8.SelectedIndex)
                objWriter.WriteLine( _
                   "Cartella predef.  : " & Form3.CheckBox10.Checked)
                objWriter.WriteLine( _
                   "Notifica  suono   : " & Form3.CheckBox11.Checked)
                objWriter.WriteLine( _
                   "Tipo suono        : " & Form3.ComboBox7.SelectedIndex)
                objWriter.WriteLine( _
                   "catturax          : " & f6x)
                objWriter.WriteLine( _
                  "catturay          : " & f6y)
                objWriter.WriteLine( _
                   "Testo prima       : " & Form3.TextBox11.Text)
                objWriter.WriteLine( _
                   "Testo dopo        : " & Form3.TextBox12.Text)
                ' The extension is written from estenz rather than from the radio buttons; the
                ' loader sets both from this line.
                objWriter.WriteLine( _
                   "Formato           : " & estenz)
                objWriter.WriteLine( _
                   "Cattura sinistro  : " & Form3.RadioButton10.Checked)
                objWriter.WriteLine( _
                   "Cattura tipo      : " & cattura_cosa)
                objWriter.WriteLine( _
                   "Apri cartella     : " & Form3.CheckBox12.Checked)
                objWriter.WriteLine( _
                   "Trasparenza       : " & Form3.ComboBox9.SelectedIndex)
                objWriter.WriteLine( _
                   "Colore cornice    : " & colcornice)
                objWriter.WriteLine( _
                   "Suono avvio       : " & Form3.ComboBox10.SelectedIndex)
                objWriter.WriteLine( _
                   "Trasparenza  corn : " & colcornice_tras)

                objWriter.WriteLine( _
                   "Auto avvia        : " & Form3.CheckBox13.Checked)
                objWriter.WriteLine( _
                   "Lingua            : " & Form3.ComboBox11.SelectedIndex)

                objWriter.WriteLine( _
                   "Password          : " & Form3.TextBox13.Text)
                objWriter.WriteLine( _
                   "Attiva prot.      : " & Form3.CheckBox14.Checked)
                objWriter.WriteLine( _
                   "Controlla imm.    : " & Form3.CheckBox15.Checked)
                objWriter.WriteLine( _
                   "Visualizza icona  : " & Form3.CheckBox16.Checked)
                ' This is the 44th line, matching the loader's last index, impo(44).
                objWriter.Close()

            End Using
        End If
        ' Reached only when no error occurred; from here on the saves use the folder just written.
        direc_imm = Form3.TextBox1.Text ' gli modifichi sia il file di impo sia la directory usata nel programma
        Exit Sub
cat1:
        ' Resume clears the error before the recovery steps run.
        Resume errore_impo
errore_impo:
        ' Clearing the folder and disabling the buttons stops captures from being saved to a path
        ' that could not be stored.
        Form3.TextBox1.Text = ""
        Form3.Button1.Enabled = False
        Cpic.Button1.Enabled = False
        Cpic.Button4.Enabled = False
    End Sub

    ''' <summary>
    ''' Applies the values from Form3 to the running program and then saves them. It recomputes
    ''' opacity and timer intervals, enables buttons according to the folder, switches autostart,
    ''' restores or hides Cpic, shows or hides Form6, writes the file and hides Form3. There is no
    ''' error handler here, so an empty or non-numeric timer value raises to the caller before
    ''' anything is saved.
    ''' </summary>
    Public Sub salva_impo_form3()
        ''''Salvataggio dati in forma3''''-----------------------------Impo-self---------------------
        ' Inizio salvataggio della velocita e trasparenza sia modificate che salvate''''''''''-------Viene modificato il form1
        '-----------------------------------------------------------------------------------------

        If Form3.ComboBox1.SelectedItem = "100" Then 'resetta il valore del trasp minimo a meno di 1 se il cursore è a 100
            ' Same opacity mapping as in carica_impostazioni: "100" gives 1 and "60" gives 0.6.
            trmin = 1
        Else
            trmin = Form3.ComboBox1.SelectedItem / 100
        End If
        triniz = Form3.TextBox3.Text
        trmax = Form3.TextBox4.Text
        trfin = Form3.TextBox5.Text
        Form1.Timer2.Interval = trmax
        Form1.Timer3.Interval = triniz
        Form1.Timer4.Interval = trfin
        Form1.Timer5.Interval = Form3.TextBox4.Text
        Form1.Timer6.Interval = Val(Form3.TextBox8.Text)
        Form4.Timer1.Interval = Val(Form3.TextBox10.Text)


        '''''Questa funzione attiva lo state disattiva dei pulsanti di Cpic
        If Len(Form3.TextBox1.Text) > 0 Then

            ' A configured folder enables capturing and opening the folder, and makes the desktop
            ' icon option available.
            Cpic.Button1.Enabled = True
            Cpic.Button4.Enabled = True

            Form3.CheckBox9.Enabled = True ' Attiva la form6

        Else

            Form3.CheckBox9.Enabled = False

        End If
        '-------------------------------------------FINE----------------------------------------------
        Select Case (Form3.CheckBox13.Checked)

            ' The registry entry follows CheckBox13 on every save: unchecked removes it and
            ' checked creates it.
            Case (False)

                elimina_autoavvio()

            Case (True)

                crea_autoavvio()

        End Select
        '-------------------------------------------------------------------------------------------------------------------------------------------

        If Form3.CheckBox6.Checked = True Then 'riduci a icona se non ha selezionato di avvio ridotto

        Else
            'rimonto cpic che esce dal setting form3
            If Form3.CheckBox16.Checked = False Then
                ' Switching TopMost on and then off brings Cpic to the front without keeping it
                ' above other windows.
                Cpic.Enabled = True
                Cpic.TopMost = True
                Cpic.Show()
                Cpic.TopMost = False
            Else
                'se la stringa è minimizzata non la visualizzo ma la lasciho allo stato minimized in modo che vario la sua visualizzazzione
                'in quella dell'icona
                Cpic.Hide()
            End If

        End If
        'Questa funzione attiva la visualizzazzione e mette sempre ontop del laminator form1 (quanto form1 non è visibile)
        'quando striscia viene lanciata e form2 è cliccato perde ontop e form2 la tira di sotto
        If Form3.CheckBox9.Enabled = True And Form3.CheckBox9.Checked = True Then

            ' Form6 is shown only when the icon option is both enabled and checked; otherwise it
            ' is hidden and minimized.
            Form6.Visible = True
            Form6.WindowState = FormWindowState.Normal
        Else
            Form6.Visible = False
            Form6.WindowState = FormWindowState.Minimized
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''salva impo.txt
        salva_impostazioni()
        ' Form3 is hidden even when salva_impostazioni failed and cleared the folder.
        Form3.Hide()
    End Sub

    ''' <summary>
    ''' GDI BitBlt, used by salva_schermo_crop. dwRop takes the raster operation, here
    ''' CopyPixelOperation.SourceCopy, which copies the source pixels unchanged.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("gdi32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Public Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function

    ''' <summary>
    ''' With a zero handle GetDC returns the device context of the whole screen, which has to be
    ''' handed back with ReleaseDC.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Public Function GetDC(ByVal hWnd As System.IntPtr) As System.IntPtr
    End Function

    ''' <summary>
    ''' Returns a DC obtained from GetDC; salva_schermo_crop passes the same zero handle it used to
    ''' get it.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Public Function ReleaseDC(ByVal hWnd As System.IntPtr, ByVal hDC As System.IntPtr) As System.IntPtr
    End Function

    ''' <summary>
    ''' ANSI declaration of the disk space query; visualizza_spazio_e_rimanenza_hd reads its sizes
    ''' through DriveInfo rather than this function.
    ''' </summary>
    Public Declare Ansi Function GetDiskFreeSpaceEx Lib "kernel32" Alias "GetDiskFreeSpaceExA" (ByVal lpDirectoryName As String, ByRef lpFreeBytesAvailableToMe As Long, ByRef lpTotalNumberOfBytes As Long, ByRef lpTotalNumberOfFreeBytes As Long) As Integer
End Module
