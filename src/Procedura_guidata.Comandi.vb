' Partial wizard form that configures and monitors a device over Modbus RTU on a serial port,
' keeping the current wizard step in stato and switching pages by setting stato and then calling
' nuovaTab. Timer4 polls three holding registers starting at address 2 and shows their low eight
' bits each as 24 LED images. The ButtonOut handlers stop Timer4, toggle one bit with a
' read-modify-write of a single register, and start it again. mCom and mRtu are shared by the
' timer and button handlers, so mRtu must already be bound to mCom through Modbus_setSerial before
' a button is used. The constructor sets the thread culture from the INI file before
' InitializeComponent, and the same INI file also holds the working folder, the update source and
' the help keywords.
Imports System.IO.File
Imports System.Runtime.InteropServices

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reopens the port with the settings chosen on the form, then reads registers 2 to 4 and sets
    ''' 24 LEDs from them. Any exception, including an empty selection or a baud entry with no
    ''' space, lands in the Catch, which only closes the port if it is open.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Try

            Dim baud As String

            baud = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            ' Keeps the text before the first space, so an item "9600 bps" becomes "9600". If the
            ' item has no space, IndexOf returns -1 and Substring throws.
            baud = baud.Substring(0, baud.IndexOf(" "))

            pBarReading.Value = 0
            Dim parity As System.IO.Ports.Parity

            ' Index 0 maps to None and index 2 to Even; index 1, and any other index, maps to Odd.
            If (cmbModbusParity.SelectedIndex = 0) Then
                parity = IO.Ports.Parity.None
            Else
                If (cmbModbusParity.SelectedIndex = 2) Then
                    parity = IO.Ports.Parity.Even
                Else
                    parity = IO.Ports.Parity.Odd
                End If
            End If


            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                            baud, _
                            parity, _
                            8, System.IO.Ports.StopBits.One, 300, _
                           System.IO.Ports.Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            ' Three retries and a 1000 ms timeout apply to every later mRtu call, including those
            ' from the ButtonOut handlers.
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            'verifica connessione con modulo aggiornato e senza spegnerlo
            If (Not checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                               baud, _
                               parity, _
                               numModbusAddr.Value)) Then

                ' When the check fails, polling stops and the wizard returns to step 1 with both
                ' navigation buttons disabled. The method does not return here, so the read below
                ' still runs inside the Try.
                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso

                btnAvanti.Enabled = False
                btnIndietro.Enabled = False

                nuovaTab()
            End If

            pBarReading.Value = 0
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
            pBarReading.Value = 20

            Dim responseArray() As Integer
            ' Each returned element holds one register. Bits 0 to 7 of element 0 drive OUT1 to
            ' OUT8, element 1 drives OUT9 to OUT16, and element 2 drives OUT17 to OUT24. For
            ' example, element 0 = 5 (binary 101) lights OUT1 and OUT3 and turns OUT2 and OUT4 to
            ' OUT8 off.
            responseArray = mRtu.Read_Holding_Registers(2, 3) 'address(2) and number of WORD to be read (3), WORD=16BIT
            '1) Leggo le uscite e visualizzo

            'Visualizzo OUTPUT 1
            If ((responseArray(0) And 1) <> 0) Then
                PictureOUT1.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT1.BackgroundImage = My.Resources.led_spento
            End If

            'Visualizzo OUTPUT 2
            If ((responseArray(0) And 2) <> 0) Then
                PictureOUT2.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT2.BackgroundImage = My.Resources.led_spento
            End If

            'Visualizzo OUTPUT 3
            If ((responseArray(0) And 4) <> 0) Then
                PictureOUT3.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT3.BackgroundImage = My.Resources.led_spento
            End If

            'Visualizzo OUTPUT 4
            If ((responseArray(0) And 8) <> 0) Then
                PictureOUT4.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT4.BackgroundImage = My.Resources.led_spento
            End If

            'Visualizzo OUTPUT 5
            If ((responseArray(0) And 16) <> 0) Then
                PictureOUT5.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT5.BackgroundImage = My.Resources.led_spento
            End If

            'Visualizzo OUTPUT 6
            If ((responseArray(0) And 32) <> 0) Then
                PictureOUT6.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT6.BackgroundImage = My.Resources.led_spento
            End If

            ' From here on, each block tests the next bit mask (64, then 128, then 1 to 128 again
            ' on the next register) and follows the same lit/unlit pattern as the commented blocks
            ' above.
            If ((responseArray(0) And 64) <> 0) Then
                PictureOUT7.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT7.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(0) And 128) <> 0) Then
                PictureOUT8.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT8.BackgroundImage = My.Resources.led_spento
            End If

            ' Second register (address 3): masks 1 to 128 map to OUT9 to OUT16.
            If ((responseArray(1) And 1) <> 0) Then
                PictureOUT9.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT9.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 2) <> 0) Then
                PictureOUT10.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT10.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 4) <> 0) Then
                PictureOUT11.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT11.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 8) <> 0) Then
                PictureOUT12.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT12.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 16) <> 0) Then
                PictureOUT13.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT13.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 32) <> 0) Then
                PictureOUT14.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT14.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 64) <> 0) Then
                PictureOUT15.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT15.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(1) And 128) <> 0) Then
                PictureOUT16.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT16.BackgroundImage = My.Resources.led_spento
            End If

            ' Third register (address 4): masks 1 to 128 map to OUT17 to OUT24.
            If ((responseArray(2) And 1) <> 0) Then
                PictureOUT17.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT17.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 2) <> 0) Then
                PictureOUT18.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT18.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 4) <> 0) Then
                PictureOUT19.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT19.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 8) <> 0) Then
                PictureOUT20.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT20.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 16) <> 0) Then
                PictureOUT21.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT21.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 32) <> 0) Then
                PictureOUT22.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT22.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 64) <> 0) Then
                PictureOUT23.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT23.BackgroundImage = My.Resources.led_spento
            End If

            If ((responseArray(2) And 128) <> 0) Then
                PictureOUT24.BackgroundImage = My.Resources.led_acceso
            Else
                PictureOUT24.BackgroundImage = My.Resources.led_spento
            End If

            ' The three progress values are set back to back with no work between them, so only
            ' the final 100 is likely to be seen.
            pBarReading.Value = 40

            pBarReading.Value = 60

            pBarReading.Value = 100

            mCom.Serial_Close()

        Catch ex As Exception
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The form closes only if the user confirms. ExitToolStripMenuItem calls Me.Close, so it goes
    ''' through this prompt as well.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        If (Not (visualizzaConfermaMsg(My.Resources.FinePrg))) Then
            e.Cancel = True
        End If


    End Sub
    ''' <summary>
    ''' Replaces the whole menu strip with the single FileToolStripMenuItem1 entry. Every other
    ''' top-level menu disappears until the items are rebuilt.
    ''' </summary>
    Public Sub EasySetupInit()
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {FileToolStripMenuItem1})

    End Sub

    ''' <summary>
    ''' Serial link and Modbus client shared by the polling timer, the output buttons and the send
    ''' routines.
    ''' </summary>
    Protected mCom As New Controlli.clsSeriale
    Protected mRtu As New Controlli.clsModbus

    ''' <summary>
    ''' Starts as an empty array, not Nothing, so code that reads its length before the array is
    ''' filled does not hit a null.
    ''' </summary>
    Public tabs() As TabPage = {}

    ''' <summary>
    ''' Current wizard step. It selects the page through nuovaTab and also serves as the help
    ''' keyword key in showHelp.
    ''' </summary>
    Dim stato As Integer = 0

    Public Sub New()

        'Read language from ini file, if not defined, set it to English
        inifile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The INI file lives in Documents\Dratefen\Easy_ZC_24DO\Easy_ZC_24DO.ini.
        inifile = IO.Path.Combine(inifile, "Dratefen")
        inifile = IO.Path.Combine(inifile, "Easy_ZC_24DO")
        inifile = IO.Path.Combine(inifile, "Easy_ZC_24DO.ini")
        ' The culture has to be set before InitializeComponent, so that the designer's localized
        ' resources and every later My.Resources lookup use the chosen language. A missing key
        ' yields "en". An unreadable INI file or an invalid culture name throws, and the Catch
        ' then falls back to "en".
        Try
            cult = clsINI.INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en" 'default
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try
        
        ' Chiamata richiesta da finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

        ' abilita doppio buffer per eliminare lo sfarfallio dei componenti disegnati da me e tutte le altre ottimizzazioni elencate
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.EnableNotifyMessage Or _
                  ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, _
                  True)

        ' Applies the styles set just above, so they take effect without waiting for a repaint.
        UpdateStyles()

    End Sub

    ''' <summary>
    ''' Starts the dialog at the saved folder. The INI file is written only when the user confirms
    ''' with OK; on Cancel, wkdir keeps the value just read.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'apre dialog per far scegliere la wkdir
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        With New FolderBrowserDialog
            .Description = My.Resources.WorkDir
            .SelectedPath = wkdir
            If .ShowDialog = DialogResult.OK Then
                wkdir = .SelectedPath
                clsINI.INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Stopping Timer3 ends the automatic search; the wizard then returns to step 1 with navigation
    ''' disabled, so the user must start again from that page.
    ''' </summary>
    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

    End Sub

    Private Sub btnSendMultipleStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMultipleStrum.Click
        ' stato is set and stato_11 runs before nuovaTab switches the page.
        stato = 11
        stato_11()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' All three timers are stopped so that none of them keeps refreshing ports or polling the
    ''' device after the return to step 1.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Takes one digit each from characters 1, 2 and 3 and ignores character 0. For example, "V123"
    ''' gives 1.2.3.0. A string shorter than four characters, or a non-digit in those positions,
    ''' throws; checkVersione catches it and reports an update error.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As Version
        Dim major As Integer = CInt(s.Substring(1, 1))
        Dim minor As Integer = CInt(s.Substring(2, 1))
        Dim build As Integer = CInt(s.Substring(3, 1))

        Return New Version(major, minor, build, 0)
    End Function

    ''' <summary>
    ''' Reads the version and download URL from the XML source named in the INI file and compares
    ''' the version with this assembly's version. Errors while reading or parsing are reported
    ''' through visualizzaMsgErrore.
    ''' </summary>
    Private Sub checkVersione()
        Dim versione As Version = Nothing
        Dim url As String = ""
        Dim reader As Xml.XmlTextReader = Nothing
        Try
            Dim path As String = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdate, "")

            ' The INI value is handed straight to XmlTextReader, which accepts either a local path
            ' or a URI.
            reader = New Xml.XmlTextReader(path)
            reader.DtdProcessing = Xml.DtdProcessing.Ignore

            ' Skips the XML declaration, comments and whitespace, so that the check below sees the
            ' root element.
            reader.MoveToContent()

            Dim nodeName As String = ""


            ' Only a root element whose name matches the INI value is scanned; otherwise
            ' versione stays Nothing. nodeName keeps the last element opened, so text is taken
            ' from any "version" or "url" element at any depth.
            If reader.NodeType = Xml.XmlNodeType.Element And reader.Name = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                Do While (reader.Read())
                    If reader.NodeType = Xml.XmlNodeType.Element Then
                        nodeName = reader.Name
                    ElseIf reader.NodeType = Xml.XmlNodeType.Text And reader.HasValue Then
                        If nodeName = "version" Then
                            ' When several "version" elements appear, the last one read wins; the
                            ' same holds for "url".
                            versione = convertVersionDratefen(reader.Value)

                        ElseIf nodeName = "url" Then
                            url = reader.Value
                        End If
                    End If
                Loop
            End If

            reader.Close()

            ' Version.CompareTo(Nothing) returns a positive value. If no version was found, the
            ' code therefore takes the Else branch and says the program is up to date.
            If (System.Reflection.Assembly.GetExecutingAssembly().GetName.Version.CompareTo(versione) < 0) Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then

                    ' Process.Start with a URL string opens it through the shell, normally in the
                    ' default browser.
                    Process.Start(url)
                End If
            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception

            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        Finally
            If reader IsNot Nothing Then reader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Looks for the help file next to the executable, named by a localized resource.
    ''' </summary>
    Private Sub showHelp()

        Dim helpFile As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)

        'Opens the help file at the keyword for the current step.
        'Caught for the case where the keyword cannot be shown.
        Try
            ' The INI section is sezHelp joined with the culture name, and the key is the step
            ' number as text. For example, stato 9 reads key "9" from that culture's section.
            Dim keyword As String = clsINI.INI_LEGGI(inifile, sezHelp + cult, String.Format("{0}", stato), "")
            'Opens the CHM and goes to the given keyword.
            Help.ShowHelp(Me, helpFile, HelpNavigator.KeywordIndex, keyword)

        Catch ex As Exception
            'On failure, display the CHM without a keyword.
            Help.ShowHelp(Me, helpFile)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the COM port list in descending sort order and reselects the previous position.
    ''' The index is restored by position, not by port name. An index that no longer fits throws;
    ''' the empty Catch swallows it and the list is left with no selection.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim oldIndexCom As Integer = cmbModbusCom.SelectedIndex

            Dim listcom() As String = mCom.Get_Serial

            ' Sort and then Reverse give descending order. For example, {"COM1","COM3"} becomes
            ' {"COM3","COM1"}.
            Array.Sort(listcom)
            Array.Reverse(listcom)
            cmbModbusCom.Items.Clear()
            For k As Integer = 0 To listcom.Length - 1
                cmbModbusCom.Items.Add(listcom(k))
            Next
            If (listcom.Length > 0) Then
                cmbModbusCom.SelectedIndex = oldIndexCom
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Timer2_action()

    End Sub

    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click

        ' In offline mode the send goes ahead only if ricercaOffline succeeds. Otherwise the
        ' wizard goes back to step 1 and gets the port settings ready for a new attempt.
        If offline Then
            If (Not ricercaOffline()) Then
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                ' Selects a default parity and baud only when none is selected, so Timer4_Tick
                ' does not read index -1.
                If (cmbModbusParity.SelectedIndex = -1) Then
                    cmbModbusParity.SelectedIndex = 0
                End If
                If (cmbModbusBaud.SelectedIndex = -1) Then
                    cmbModbusBaud.SelectedIndex = 0
                End If

                ' The list is refreshed once right away, and Timer2 keeps refreshing it while the
                ' user picks a port.
                Timer2_action()
                Timer2.Start()

                Return
            End If
        End If

        ' The buttons stay disabled for the whole send, so a second click cannot start another
        ' send on the same port. The result of sendModbus is not checked here.
        btnSaveCfgFile.Enabled = False
        Btn_InviaCfg.Enabled = False
        pBar1.Value = 0
        pBar1.Visible = True
        sendModbus(pBar1, True)
        btnSaveCfgFile.Enabled = True
        Btn_InviaCfg.Enabled = True
        pBar1.Value = 0
        pBar1.Visible = False
    End Sub

    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 9
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Sends the configuration to the next device in a multi-device session, using the address from
    ''' numAddrSendMult. In offline mode it stops with a message if ricercaOffline fails.
    ''' </summary>
    Private Sub btn_sendClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sendClone.Click
        If offline Then
            If (Not ricercaOffline()) Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)

                Return
            End If
        End If

        ' Copies the multi-send address into ModbusNewAddr before calling sendModbus.
        ModbusNewAddr.Value = numAddrSendMult.Value
        pBarMult.Value = 0
        pBarMult.Visible = True

        Dim sendOk As Boolean = sendModbus(pBarMult, True)
        pBarMult.Value = 0
        pBarMult.Visible = False
        ' On a failed send the wizard returns to step 2 with fixed selections: parity index 0 and
        ' baud index 6. It then refreshes the port list and keeps it refreshing.
        If (Not (sendOk)) Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6
            Timer2_action()
            Timer2.Start()
        End If
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Either protocol combo change runs Stato6 again, so the step 6 page follows both selections.
    ''' </summary>
    Private Sub ComboBoxProtType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxProtType.SelectedIndexChanged
        Stato6()
    End Sub

    Private Sub ComboBoxParamFrom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxParamFrom.SelectedIndexChanged
        Stato6()
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        cambiaLingua(True)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Every scroll of the timeout track bar runs stato14 again to refresh the step 14 page.
    ''' </summary>
    Private Sub TrackBarTimeoutFail_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTimeoutFail.Scroll

        stato14()
    End Sub
 
    ''' <summary>
    ''' Toggles bit 0 of register 2 and writes the whole register back, so the other seven outputs
    ''' keep the values just read. Timer4 is stopped first so that its tick does not reopen the port
    ''' in the middle of this exchange. Any Modbus error is ignored and polling resumes.
    ''' </summary>
    Private Sub ButtonOut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut1.Click

        Dim msg(1) As Integer
        Timer4.Stop()
        Try

            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 1) <> 0) Then
                ' For example, if the register reads 13 (binary 1101), clearing mask 1 gives 12,
                ' and 12 is the value written back.
                msg(0) = msg(0) And (Not 1)
                PictureOUT1.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 1
                PictureOUT1.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on bit 1 (mask 2) of register 2.
    ''' </summary>
    Private Sub ButtonOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut2.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 2) <> 0) Then
                msg(0) = msg(0) And (Not 2)
                PictureOUT2.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 2
                PictureOUT2.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on mask 4 of register 2. If the register reads 13, the
    ''' bit is set, and 13 And Not 4 = 9 is written.
    ''' </summary>
    Private Sub ButtonOut3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut3.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 4) <> 0) Then
                msg(0) = msg(0) And (Not 4)
                PictureOUT3.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 4
                PictureOUT3.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on mask 8 of register 2.
    ''' </summary>
    Private Sub ButtonOut4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut4.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 8) <> 0) Then
                msg(0) = msg(0) And (Not 8)
                PictureOUT4.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 8
                PictureOUT4.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on mask 16 of register 2.
    ''' </summary>
    Private Sub ButtonOut5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut5.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 16) <> 0) Then
                msg(0) = msg(0) And (Not 16)
                PictureOUT5.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 16
                PictureOUT5.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on mask 32 of register 2.
    ''' </summary>
    Private Sub ButtonOut6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut6.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 32) <> 0) Then
                msg(0) = msg(0) And (Not 32)
                PictureOUT6.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 32
                PictureOUT6.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on mask 64 of register 2.
    ''' </summary>
    Private Sub ButtonOut7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut7.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 64) <> 0) Then
                msg(0) = msg(0) And (Not 64)
                PictureOUT7.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 64
                PictureOUT7.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut1, on mask 128, the highest bit the LEDs show for
    ''' register 2.
    ''' </summary>
    Private Sub ButtonOut8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut8.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(2, 1)
            If ((msg(0) And 128) <> 0) Then
                msg(0) = msg(0) And (Not 128)
                PictureOUT8.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 128
                PictureOUT8.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(2, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Outputs 9 and up are in register 3, which is why this handler reads and writes address 3
    ''' with mask 1.
    ''' </summary>
    Private Sub ButtonOut9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut9.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(3, 1)

            If ((msg(0) And 1) <> 0) Then
                msg(0) = msg(0) And (Not 1)
                PictureOUT9.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 1
                PictureOUT9.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(3, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-modify-write as ButtonOut9, on mask 2 of register 3.
    ''' </summary>
    Private Sub ButtonOut10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut10.Click
        Dim msg(1) As Integer
        Timer4.Stop()
        Try
            msg = mRtu.Read_Holding_Registers(3, 1)
            If ((msg(0) And 2) <> 0) Then
                msg(0) = msg(0) And (Not 2)
                PictureOUT10.BackgroundImage = My.Resources.led_spento
            Else
                msg(0) = msg(0) Or 2
                PictureOUT10.BackgroundImage = My.Resources.led_acceso
            End If

            mRtu.Write_Single_Register(3, msg(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Section and key names used for the configuration in the INI file; changing a string makes
    ''' existing files unreadable under that key.
    ''' </summary>
    Protected sezMain As String = "CONFIGURATION"
    Protected KeyProtType As String = "PROTOCOL TYPE"
    Protected KeyProtParFrom As String = "PROTOCOL PARAM FROM"
    Protected keyNewMBaddr As String = "MODBUS ADDR"
    Protected keyNewMBbaud As String = "MODBUS BAUD"
    Protected keyNewMBparity As String = "MODBUS PARITY"
    Protected keyNewMBdelay As String = "MODBUS DELAY"
    Protected keyCANAddr As String = "CANOPEN ADDRESS"
    Protected keyCANBaud As String = "CANOPEN BAUD"

    'mantengo questo nome id INI per backward compatibility
    Protected keyModbusOutFailMode As String = "MODBUS OUT FAIL MODE"
    Protected keyModbusOutFailTimeout As String = "MODBUS OUT FAIL TIMEOUT"
    Protected keyErrorModeOut As String = "ERROR MODE CAN/MODBUS OUT"
    ''' <summary>
    ''' One safe-value key per output, numbered 1 to 24 to match OUT1 to OUT24.
    ''' </summary>
    Protected keySafeValue1Out As String = "SAFE VALUE1 OUT"
    Protected keySafeValue2Out As String = "SAFE VALUE2 OUT"
    Protected keySafeValue3Out As String = "SAFE VALUE3 OUT"
    Protected keySafeValue4Out As String = "SAFE VALUE4 OUT"
    Protected keySafeValue5Out As String = "SAFE VALUE5 OUT"
    Protected keySafeValue6Out As String = "SAFE VALUE6 OUT"
    Protected keySafeValue7Out As String = "SAFE VALUE7 OUT"
    Protected keySafeValue8Out As String = "SAFE VALUE8 OUT"
    Protected keySafeValue9Out As String = "SAFE VALUE9 OUT"
    Protected keySafeValue10Out As String = "SAFE VALUE10 OUT"
    Protected keySafeValue11Out As String = "SAFE VALUE11 OUT"
    Protected keySafeValue12Out As String = "SAFE VALUE12 OUT"
    Protected keySafeValue13Out As String = "SAFE VALUE13 OUT"
    Protected keySafeValue14Out As String = "SAFE VALUE14 OUT"
    Protected keySafeValue15Out As String = "SAFE VALUE15 OUT"
    Protected keySafeValue16Out As String = "SAFE VALUE16 OUT"
    Protected keySafeValue17Out As String = "SAFE VALUE17 OUT"
    Protected keySafeValue18Out As String = "SAFE VALUE18 OUT"
    Protected keySafeValue19Out As String = "SAFE VALUE19 OUT"
    Protected keySafeValue20Out As String = "SAFE VALUE20 OUT"
    Protected keySafeValue21Out As String = "SAFE VALUE21 OUT"
    Protected keySafeValue22Out As String = "SAFE VALUE22 OUT"
    Protected keySafeValue23Out As String = "SAFE VALUE23 OUT"
    Protected keySafeValue24Out As String = "SAFE VALUE24 OUT"

    ' Contiene Impostazioni DIP e Modbus IN
    Protected VALIs() As Integer = {}
    ''' <summary>
    ''' Starts at 0 to match the empty VALIs array.
    ''' </summary>
    Protected dimVALIS As Integer = 0
    Dim wkdir As String = ""

    ' ricerca automatica
    Dim ra_values() As String = {"0,0,1-15", "4,0,1-15", "2,0,1-15", "6,0,1-15"}
    Dim ra_index As Integer = 0
    Dim ra_addr As Integer = 0
    Dim ra_addr_max As Integer = 0
    Dim ra_total As Integer = 0
    Dim ra_tent As Integer = 0
    Dim ra_newAddr As Boolean = True

    ''' <summary>
    ''' When True, both send handlers first call ricercaOffline and stop if it returns False.
    ''' </summary>
    Dim offline As Boolean = False
End Class
