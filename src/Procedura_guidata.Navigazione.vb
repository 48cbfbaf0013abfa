' Runs a step-by-step setup wizard. The tab pages are held in tabs and shown one at a time, picked
' by the integer stato. Each button handler sets stato, adjusts the target page through the statoN
' helpers, toggles Back/Next and then calls nuovaTab to swap the visible page. Device probing goes
' through checkConnected, which opens the serial port in mCom and reads two holding registers
' through mRtu. Manual connection probes once, while automatic search tries every port and every
' baud/parity/address range in ra_values, one probe per Timer3 tick. Settings are saved to an
' INI-style file through clsINI.
Imports Modbus.Utility
Imports System.Threading


Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Section name for the working-directory and language keys in inifile, read and written
    ''' through clsINI.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"
    ''' <summary>
    ''' Read at load into wkdir, which later becomes the save dialog's starting folder.
    ''' </summary>
    Public Shared keyWkDir As String = "WORKING DIR"
    ''' <summary>
    ''' Written by cambiaLingua with the culture chosen in the language dialog.
    ''' </summary>
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"


    ''' <summary>
    ''' Path of default.zc24do in the executable's folder, built once when the class is first used.
    ''' </summary>
    Public Shared default_ini As String = IO.Path.Combine(IO.Path.GetDirectoryName( _
                                                  Application.ExecutablePath), "default.zc24do")

    ''' <summary>
    ''' Shows the dialog in mode 2 and returns True only when it closes with OK; any other result
    ''' gives False.
    ''' </summary>
    Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim frm As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            visualizzaConfermaMsg = True
        Else
            visualizzaConfermaMsg = False
        End If
    End Function

    ''' <summary>
    ''' Mode 1 dialog shown modally, so the call blocks until the user closes it.
    ''' </summary>
    Sub visualizzaMsg(ByVal s As String)
        Dim frm As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the text first and then, only when an exception is passed, a second dialog with the
    ''' exception's full ToString text, stack trace included.
    ''' </summary>
    Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim frm1 As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        frm1.ShowDialog()
        If Not ex Is Nothing Then
            Dim frm2 As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            frm2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Detaches every page into tabs so the control holds exactly one page at a time, then shows
    ''' page 0 and sets up the version label and working directory.
    ''' </summary>
    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim app_Version As Version 'generic version

        ' tabs is indexed by stato, so the designer's page order fixes which page each state
        ' number shows.
        ReDim tabs(TabControl1.TabCount - 1)
        'estraggo le tab e tengo i riferimenti
        For i = 0 To TabControl1.TabCount - 1
            ' Always takes index 0 because the previous page was just removed; pages A, B, C end
            ' up in tabs(0), tabs(1), tabs(2) in order.
            tabs(i) = TabControl1.TabPages(0)
            TabControl1.TabPages.RemoveAt(0)
        Next

        stato = 0
        TabControl1.TabPages.Add(tabs(stato))
        ' Blank caption on the single visible tab; nuovaTab repeats this for every page it shows.
        TabControl1.TabPages(0).Text = ""
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True

        ' Preselects the first entries so the manual page never starts at SelectedIndex -1, which
        ' btnAvanti_Click would use to index Items.
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0

        txtStato.Text = My.Resources.StNonConnesso

        app_Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version

        ' Minor and Build are joined with no separator, so version 1.2.5 shows as VER 1.25.
        Label_versione.Text = String.Format("VER {0}.{1}{2}", app_Version.Major, app_Version.Minor, app_Version.Build)

        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")

    End Sub

    ''' <summary>
    ''' Opens the language chooser preset with cult and stores the chosen culture only on OK. The
    ''' running form is not relabelled here; b only decides whether the restart notice is shown.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)
        Dim frm As frmSelezioneLinguaggio = New frmSelezioneLinguaggio(cult)

        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'salvo
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, frm.cult)
            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Packs s two characters per Integer into reply from pos, first character in the low byte and
    ''' second in the high byte. "ABC" is padded to four characters, giving
    ''' reply(pos)=66*256+65=16961 and reply(pos+1)=67. reply needs room for half the padded length
    ''' starting at pos.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)

        Dim i As Integer

        ' Mod gives 1 for odd lengths, which VB treats as True, so only odd strings get the Chr(0)
        ' pad.
        If s.Length Mod 2 Then
            s = s & Chr(0)
        End If

        ' The length is even here, so the division is exact; an empty string gives 0 To -1 and
        ' writes nothing.
        For i = 0 To s.Length / 2 - 1
            reply(pos + i) = Asc(s.Chars(2 * i + 1)) * 256 + Asc(s.Chars(2 * i))
        Next

    End Sub


    ''' <summary>
    ''' Integer division by a power of two: Right_Shift(200, 3) = 200 \ 8 = 25.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Right_Shift = valore \ 2 ^ nr_bit
    End Function

    ''' <summary>
    ''' 2^nr_bit is a Double and the product is converted back to UInt32: Left_Shift(3, 4) = 48. A
    ''' product above UInt32.MaxValue raises an overflow exception rather than dropping high bits.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Left_Shift = valore * 2 ^ nr_bit
    End Function

    ''' <summary>
    ''' Releases the port if a probe or connection left it open.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
    End Sub

    ''' <summary>
    ''' Only states 0, 4, 6, 13 and 14 move forward; in any other state nuovaTab just reshows the
    ''' current page.
    ''' </summary>
    Private Sub btnAvanti_Click(sender As System.Object, e As System.EventArgs) Handles btnAvanti.Click

        Dim baudStr As String

        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            ' Device buttons are enabled before trying to connect.
            setOffline(False)
            Try
                ' The baud text is cut at its first space, so an item such as "9600 bps" gives
                ' "9600", which converts to checkConnected's Integer parameter.
                baudStr = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
                baudStr = baudStr.Substring(0, baudStr.IndexOf(" "))
                ' Parity index and address come straight from the controls; checkConnected maps
                ' index 0 to None, 2 to Even and any other value to Odd.
                If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baudStr, cmbModbusParity.SelectedIndex, numModbusAddr.Value) Then

                    visualizzaMsg(My.Resources.TrovatoZC_24DO)

                    showStatoConnesso()

                    ' State 8 is the page reached after connecting; the offline button and
                    ' automatic search also lead there.
                    stato = 8

                    btnAvanti.Enabled = False
                    btnIndietro.Enabled = True
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZC24DO)
                    showStatoDisconnesso()
                End If
            Catch ex As Exception
                ' A missing port selection or a baud item without a space throws here and is
                ' reported the same way as a probe with no reply.
                visualizzaMsg(My.Resources.NonConnessoaZC24DO)
                showStatoDisconnesso()
            End Try

        ElseIf stato = 6 Then
            ' stato13 enables the safe-value group only when error mode is at index 0.
            stato = 13
            stato13()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 13 Then
            ' Protocol index 0 goes through page 14 before the final page 7, and other protocols
            ' skip straight to 7; btnIndietro_Click follows the same paths in reverse.
            If ComboBoxProtType.SelectedIndex = 0 Then
                stato = 14
                stato14()
                btnAvanti.Enabled = True
                btnIndietro.Enabled = True
            Else
                stato = 7
                stato7()
                ' Page 7 is the last step, so Next is disabled.
                btnAvanti.Enabled = False
                btnIndietro.Enabled = True
            End If
        ElseIf stato = 14 Then
            stato = 7
            stato7()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        End If
        ' Shows tabs(stato) for whatever state the branches above chose.
        nuovaTab()
    End Sub

    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        ' fw is the second register read by the last successful checkConnected.
        txtStato.Text = txtStato.Text & String.Format("{0}", fw)
    End Sub
    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub
    ''' <summary>
    ''' Both protocol groups stay disabled when ComboBoxParamFrom is at index 0; otherwise only the
    ''' group matching the protocol type is enabled.
    ''' </summary>
    Private Sub Stato6()
        If ComboBoxParamFrom.SelectedIndex = 0 Then
            DratefenGroupBoxModbusProt.Enabled = False
            DratefenGroupBoxCANProt.Enabled = False
        Else
            If ComboBoxProtType.SelectedIndex = 0 Then
                DratefenGroupBoxCANProt.Enabled = False
                DratefenGroupBoxModbusProt.Enabled = True
            Else
                DratefenGroupBoxModbusProt.Enabled = False
                DratefenGroupBoxCANProt.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' SW2 and SW4 show off for protocol index 0 and on otherwise. SW1 is shown only when
    ''' ComboBoxParamFrom is not at index 0; at index 0 the address and baud labels take its place.
    ''' </summary>
    Private Sub stato7()
        If ComboBoxProtType.SelectedIndex = 0 Then
            Picture1_SW2.BackgroundImage = My.Resources.dip1_off_new
            Picture1_SW4.BackgroundImage = My.Resources.dip1_off_new
        Else
            Picture1_SW2.BackgroundImage = My.Resources.dip1_on_new
            Picture1_SW4.BackgroundImage = My.Resources.dip1_on_new
        End If

        If ComboBoxParamFrom.SelectedIndex = 0 Then
            Picture1_SW1.Visible = False
            Label_addr_sw1.Visible = True
            Label_baud_sw1.Visible = True
        Else
            Picture1_SW1.Visible = True
            Label_addr_sw1.Visible = False
            Label_baud_sw1.Visible = False
        End If

    End Sub

    Private Sub stato13()
        If ComboBoxErrorMode.SelectedIndex = 0 Then
            DratefenGroupBoxValoriSicurezza.Enabled = True
        Else
            DratefenGroupBoxValoriSicurezza.Enabled = False
        End If
    End Sub

    Private Sub stato14()
        ' The trackbar holds tenths, so 25 shows as 2.5, with the current culture's decimal
        ' separator.
        TextBoxTimeout.Text = String.Format("{0}", TrackBarTimeoutFail.Value / 10)
        ' Timeout is editable only when fail mode is not index 0.
        If ComboBoxModbusFailMode.SelectedIndex = 0 Then
            DratefenGroupBoxTimeout.Enabled = False
        Else
            DratefenGroupBoxTimeout.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same protocol rule as stato7, applied to the clone page's SW2 and SW4 pictures.
    ''' </summary>
    Private Sub stato_11()
        If ComboBoxProtType.SelectedIndex = 0 Then
            PictureBoxClonaSW2.BackgroundImage = My.Resources.dip1_off_new
            PictureBoxClonaSW4.BackgroundImage = My.Resources.dip1_off_new
        Else
            PictureBoxClonaSW2.BackgroundImage = My.Resources.dip1_on_new
            PictureBoxClonaSW4.BackgroundImage = My.Resources.dip1_on_new
        End If
    End Sub

    ''' <summary>
    ''' Assumes Load left exactly one page in the control; stato must be a valid index into tabs or
    ''' Add fails.
    ''' </summary>
    Private Sub nuovaTab()
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
    End Sub

    ''' <summary>
    ''' Fills the port list and probes each port at 2400 baud, no parity, address 1, stopping at the
    ''' first port that answers. The status text is reset whether or not a port answers.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        Dim coms(-1) As String
        Dim i As Integer

        coms = mCom.Get_Serial
        ' Sort then Reverse gives descending text order, not numeric: COM1, COM3, COM10 become
        ' COM3, COM10, COM1.
        Array.Sort(coms)
        Array.Reverse(coms)

        If coms.Length > 0 Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(coms)
            cmbModbusCom.SelectedIndex = 0
            For i = 0 To coms.Length - 1
                If checkConnected(coms(i), 2400, 0, 1) = True Then
                    txtStato.Text = My.Resources.StNonConnesso
                    Return False
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso
        ricercaOffline = False

    End Function


    ''' <summary>
    ''' Prepares automatic search and returns at once. Timer3_Tick then makes one probe per tick, so
    ''' the form keeps processing messages between attempts.
    ''' </summary>
    Private Sub btnRicercaAut_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaAut.Click
        setOffline(False)
        stato = 2
        nuovaTab()
        setOffline(False)
        ' Both navigation buttons stay off during the search; Timer3_Tick re-enables them when it
        ' finishes.
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

        pBarRicercaAut.Value = 0

        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0

        ricautComs = mCom.Get_Serial
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)

        If ricautComs.Length > 0 Then
            ' Search cursor: first port, first ra_values entry, and ra_newAddr False so the first
            ' tick loads that entry's address range.
            ricautIndCom = 0
            ra_index = 0
            ra_newAddr = False

            Dim i As Integer
            Dim totAddr As Integer = 0

            ' Each entry is read as baud index, parity index, then an address range min-max;
            ' "2,0,1-5" adds 5 addresses.
            For i = 0 To ra_values.Length - 1
                Dim s As String
                Dim addr_min As String
                Dim addr_max As String

                s = ra_values(i)

                s = s.Substring(s.IndexOf(",") + 1)
                s = s.Substring(s.IndexOf(",") + 1)
                addr_min = s.Substring(0, s.IndexOf("-"))
                addr_max = s.Substring(s.IndexOf("-") + 1)

                totAddr = totAddr + CInt(addr_max) - CInt(addr_min) + 1

            Next
            ' Total probes = ports times summed range sizes. Two ports with ranges 1-5 and 1-10
            ' give 2*15=30, which scales the progress bar.
            ra_total = ricautComs.Length * totAddr
            ra_tent = 1

            Timer3.Start()
        Else
            ' With no serial ports the timer never starts and the wizard returns to state 1.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

    End Sub

    Private Sub btnRicercaMan_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaMan.Click
        stato = 4
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        ' Runs the action once immediately and then on each Timer2 tick.
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs)

        Timer2_action()

    End Sub

    ''' <summary>
    ''' Probes one port/baud/parity/address combination. Any open port is closed first, then com is
    ''' opened with 8 data bits, one stop bit and no handshake, and registers 0 and 1 are read
    ''' through mRtu with nRetry 1. On success fw takes the second register and the port is left
    ''' open. Every failing path, exceptions included, closes the port and returns False.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean

        Dim parity As IO.Ports.Parity
        Dim registri() As Integer

        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            ' Index 1 and any value other than 0 or 2 give Odd.
            If p = 0 Then
                parity = IO.Ports.Parity.None
            ElseIf p = 2 Then
                parity = IO.Ports.Parity.Even
            Else
                parity = IO.Ports.Parity.Odd
            End If

            mCom.Serial_Open(com, baud, parity, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr

            ReDim registri(-1)
            registri = mRtu.Read_Holding_Registers(0, 2)

            If registri.Length = 2 Then
                ' Integer division keeps the high byte, so a first register of 8461 (33*256+13)
                ' passes.
                If registri(0) \ 256 = 33 Then
                    fw = registri(1)
                    checkConnected = True
                Else
                    mCom.Serial_Close()
                    checkConnected = False
                End If
            Else
                mCom.Serial_Close()
                checkConnected = False
            End If

        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            checkConnected = False
        End Try

    End Function


    ''' <summary>
    ''' Each state maps to a fixed earlier page; unlisted states such as 2 just reshow the current
    ''' page.
    ''' </summary>
    Private Sub btnIndietro_Click(sender As System.Object, e As System.EventArgs) Handles btnIndietro.Click

        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 6 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 7 Then
            ' Mirrors btnAvanti_Click: protocol index 0 arrived through page 14, others came
            ' straight from 13.
            If ComboBoxProtType.SelectedIndex = 0 Then
                stato = 14
                stato14()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
            Else
                stato = 13
                stato13()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
            End If


        ElseIf stato = 8 Then
            ' The port is not closed here; FormClosed or the next checkConnected closes it.
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 9 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf stato = 10 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 11 Then
            stato = 10
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf stato = 12 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            ' State 12 is the only state that stops Timer2, Timer3 and Timer4 on the way back.
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 14 Then
            stato = 13
            stato13()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 13 Then
            ' Stato6 reapplies the protocol-group enabling before page 6 is shown again.
            stato = 6
            Stato6()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        End If
        nuovaTab()

    End Sub

    ''' <summary>
    ''' Reaches page 8 without a device; setOffline(True) disables the test and load-from-device
    ''' buttons.
    ''' </summary>
    Private Sub btnOffline_Click(sender As System.Object, e As System.EventArgs) Handles btnOffline.Click
        stato = 8
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    ''' <summary>
    ''' Only btnTestCfg and btnLoadStrum differ between modes; the two send buttons are enabled
    ''' either way.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = True
        Else
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped while the blocking probe runs and restarted at the end, so ticks never
    ''' overlap. The search ends by leaving it stopped after a hit or after the last port.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Dim ra_conf As String
        Dim ra_bdr As String
        Dim ra_bdr_num As Integer
        Dim ra_par As String
        Dim ra_addr_min As String
        Dim ra_max As String



        Timer3.Stop()
        ' Percent done: probe 15 of 30 gives 50; since ra_tent starts at 1, the first tick already
        ' shows progress.
        pBarRicercaAut.Value = (ra_tent * 100) / ra_total
        ra_tent = ra_tent + 1

        ' The entry is parsed on every tick, but its address bounds are used only when ra_newAddr
        ' is False.
        ra_conf = ra_values(ra_index)

        ra_bdr = ra_conf.Substring(0, ra_conf.IndexOf(","))
        ra_bdr_num = Integer.Parse(ra_bdr)

        ra_conf = ra_conf.Substring(ra_conf.IndexOf(",") + 1)
        ' The first field indexes the baud list, and the item text up to its first space is the
        ' baud value; ra_bdr_num keeps the index to restore the selection.
        ra_bdr = cmbModbusBaud.Items(Integer.Parse(ra_bdr))
        ra_bdr = ra_bdr.Substring(0, ra_bdr.IndexOf(" "))

        ra_par = ra_conf.Substring(0, ra_conf.IndexOf(","))
        ra_conf = ra_conf.Substring(ra_conf.IndexOf(",") + 1)
        ra_addr_min = ra_conf.Substring(0, ra_conf.IndexOf("-"))
        ra_max = ra_conf.Substring(ra_conf.IndexOf("-") + 1)

        ' Loads the range once per entry; later ticks keep incrementing ra_addr.
        If ra_newAddr = False Then
            ra_addr = ra_addr_min
            ra_addr_max = ra_max
            ra_newAddr = True
        End If


        ' The baud and parity strings convert implicitly to checkConnected's Integer parameters.
        If checkConnected(ricautComs(ricautIndCom), ra_bdr, ra_par, ra_addr) = True Then
            ' On a reply, the manual controls are set to the port, baud index, parity and address
            ' that answered.
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(ricautComs)
            cmbModbusCom.SelectedIndex = ricautIndCom
            cmbModbusBaud.SelectedIndex = ra_bdr_num
            cmbModbusParity.SelectedIndex = ra_par
            numModbusAddr.Value = ra_addr

            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            nuovaTab()
            visualizzaMsg(My.Resources.ConnessoaZC24DO + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + ra_bdr + " Parity : " + cmbModbusParity.SelectedItem)
            showStatoConnesso()
            ' Timer3 is left stopped, ending the search.
            Exit Sub
        End If

        ' Advance order is address, then ra_values entry, then port. One entry 1-2 with two ports
        ' probes port0/1, port0/2, port1/1, port1/2.
        ra_addr = ra_addr + 1
        If ra_addr > ra_addr_max Then

            ra_index = ra_index + 1
            If ra_index = ra_values.Length Then
                ricautIndCom = ricautIndCom + 1
                If ricautIndCom = ricautComs.Length Then
                    ' Every port and entry was tried without a reply, so the wizard goes back to
                    ' state 1.
                    visualizzaMsg(My.Resources.NonTrovatoZC24DO)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 1
                    nuovaTab()
                    btnIndietro.Enabled = True
                    btnAvanti.Enabled = False
                    Exit Sub
                Else
                    ra_index = 0
                End If
            End If
            ' Makes the next tick load the new entry's range.
            ra_newAddr = False
        End If
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' Goes to page 6 and fills its controls from loadCfgDefFromFile before the page is shown.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 6
        Stato6()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        'carico le impostazioni di default da file
        loadCfgDefFromFile()
        nuovaTab()

    End Sub


    ''' <summary>
    ''' Deletes and recreates the chosen file empty, so no keys from an older file remain, then
    ''' writes every wizard setting as a key in section sezMain.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveCfgFile.Click

        Try
            Dim cf_file As String
            Dim frm As New SaveFileDialog

            frm.Title = My.Resources.SelSaveFile

            frm.InitialDirectory = wkdir
            ' Text before the bar is the label shown in the dialog; the part after it is the
            ' pattern.
            frm.Filter = "(*.zc24do) | *.zc24do"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                cf_file = frm.FileName
                'creo file e lo preparo 
                If IO.File.Exists(cf_file) Then
                    IO.File.Delete(cf_file)
                End If

                ' Create returns an open stream; Close releases it so clsINI can write to the
                ' file.
                IO.File.Create(cf_file).Close()

                ' Unselected protocol and parameter-source combos are set to index 0 before
                ' saving; other combos are saved as they stand.
                If ComboBoxProtType.SelectedIndex = -1 Then
                    ComboBoxProtType.SelectedIndex = 0
                End If

                If ComboBoxParamFrom.SelectedIndex = -1 Then
                    ComboBoxParamFrom.SelectedIndex = 0
                End If


                clsINI.INI_SCRIVI(cf_file, sezMain, KeyProtType, encodeCmb(ComboBoxProtType))
                clsINI.INI_SCRIVI(cf_file, sezMain, KeyProtParFrom, encodeCmb(ComboBoxParamFrom))
                clsINI.INI_SCRIVI(cf_file, sezMain, keyNewMBbaud, encodeCmb(ComboBoxModbusNewBaud))
                clsINI.INI_SCRIVI(cf_file, sezMain, keyNewMBparity, encodeCmb(ComboBoxModbusNewParity))
                ' Numeric controls and the trackbar value, in tenths, are written directly rather
                ' than through encodeCmb.
                clsINI.INI_SCRIVI(cf_file, sezMain, keyNewMBaddr, ModbusNewAddr.Value)
                clsINI.INI_SCRIVI(cf_file, sezMain, keyNewMBdelay, ModbusNewDelay.Value)
                clsINI.INI_SCRIVI(cf_file, sezMain, keyCANAddr, CANAddr.Value)
                clsINI.INI_SCRIVI(cf_file, sezMain, keyCANBaud, encodeCmb(ComboBoxCANBaud))
                clsINI.INI_SCRIVI(cf_file, sezMain, keyModbusOutFailMode, encodeCmb(ComboBoxModbusFailMode))
                clsINI.INI_SCRIVI(cf_file, sezMain, keyModbusOutFailTimeout, TrackBarTimeoutFail.Value)
                clsINI.INI_SCRIVI(cf_file, sezMain, keyErrorModeOut, encodeCmb(ComboBoxErrorMode))
                ' One safe value per output, 1 to 24, each from its own combo.
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue1Out, encodeCmb(ComboBoxError1))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue2Out, encodeCmb(ComboBoxError2))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue3Out, encodeCmb(ComboBoxError3))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue4Out, encodeCmb(ComboBoxError4))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue5Out, encodeCmb(ComboBoxError5))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue6Out, encodeCmb(ComboBoxError6))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue7Out, encodeCmb(ComboBoxError7))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue8Out, encodeCmb(ComboBoxError8))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue9Out, encodeCmb(ComboBoxError9))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue10Out, encodeCmb(ComboBoxError10))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue11Out, encodeCmb(ComboBoxError11))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue12Out, encodeCmb(ComboBoxError12))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue13Out, encodeCmb(ComboBoxError13))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue14Out, encodeCmb(ComboBoxError14))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue15Out, encodeCmb(ComboBoxError15))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue16Out, encodeCmb(ComboBoxError16))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue17Out, encodeCmb(ComboBoxError17))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue18Out, encodeCmb(ComboBoxError18))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue19Out, encodeCmb(ComboBoxError19))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue20Out, encodeCmb(ComboBoxError20))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue21Out, encodeCmb(ComboBoxError21))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue22Out, encodeCmb(ComboBoxError22))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue23Out, encodeCmb(ComboBoxError23))
                clsINI.INI_SCRIVI(cf_file, sezMain, keySafeValue24Out, encodeCmb(ComboBoxError24))

            End If
        Catch ex As Exception
            ' Any dialog or file error shows the save-error message followed by the exception
            ' details.
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try

    End Sub

End Class
