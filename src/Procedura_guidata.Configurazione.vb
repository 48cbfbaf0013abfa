' Moves the wizard's device configuration between the form's controls, a settings file and the
' instrument itself. Configuration loads from a user-chosen file or from default_ini through
' INI_LEGGI and decodeCmb. receiveModbus reads holding registers over a serial Modbus RTU link and
' decodes them into the controls, and sendModbus packs the controls back into registers and writes
' them. Both Modbus routines build the port from cmbModbusCom, cmbModbusBaud, cmbModbusParity and
' numModbusAddr, open mCom fresh, and close it on success or in their error helpers. Wizard
' progress is driven by setting stato and then calling nuovaTab.
Imports Controlli
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Produces "text,index" from the current item, for example "X,2" when item "X" sits at index
    ''' 2; decodeCmb reads back only the number after the comma.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Return CStr(c.Items(c.SelectedIndex)) & "," & String.Format("{0}", c.SelectedIndex)
    End Function
    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)
        ' Everything after the first comma is parsed as the index. A string with no comma makes
        ' IndexOf return -1, so the whole string is parsed. An empty string makes CInt throw,
        ' which the callers' Try blocks report as a load error.
        Dim subs As String = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = CInt(subs)
    End Sub

    ''' <summary>
    ''' Reads every setting from the chosen file in sequence inside one Try. A bad value stops the
    ''' load partway, leaving the controls already set changed and skipping the step change at the
    ''' end.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim ofd As New OpenFileDialog()
            ofd.CheckFileExists = True
            ofd.Multiselect = False
            ofd.Title = My.Resources.SelLoadFile
            ofd.InitialDirectory = wkdir
            ofd.Filter = "(*.zc24do) | *.zc24do"
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim v As String = ofd.FileName

                ' general
                decodeCmb(ComboBoxProtType, clsINI.INI_LEGGI(v, sezMain, KeyProtType, ""))
                decodeCmb(ComboBoxParamFrom, clsINI.INI_LEGGI(v, sezMain, KeyProtParFrom, ""))

                decodeCmb(ComboBoxModbusNewBaud, clsINI.INI_LEGGI(v, sezMain, keyNewMBbaud, ""))
                decodeCmb(ComboBoxModbusNewParity, clsINI.INI_LEGGI(v, sezMain, keyNewMBparity, ""))
                ' These numeric controls are assigned the raw string from INI_LEGGI and rely on
                ' implicit conversion. An empty or out-of-range value throws and ends the load.
                ModbusNewAddr.Value = clsINI.INI_LEGGI(v, sezMain, keyNewMBaddr, "")
                ModbusNewDelay.Value = clsINI.INI_LEGGI(v, sezMain, keyNewMBdelay, "")
                CANAddr.Value = clsINI.INI_LEGGI(v, sezMain, keyCANAddr, "")
                decodeCmb(ComboBoxCANBaud, clsINI.INI_LEGGI(v, sezMain, keyCANBaud, ""))

                decodeCmb(ComboBoxModbusFailMode, clsINI.INI_LEGGI(v, sezMain, keyModbusOutFailMode, ""))
                TrackBarTimeoutFail.Value = clsINI.INI_LEGGI(v, sezMain, keyModbusOutFailTimeout, "")
                decodeCmb(ComboBoxErrorMode, clsINI.INI_LEGGI(v, sezMain, keyErrorModeOut, ""))
                decodeCmb(ComboBoxError1, clsINI.INI_LEGGI(v, sezMain, keySafeValue1Out, ""))
                decodeCmb(ComboBoxError2, clsINI.INI_LEGGI(v, sezMain, keySafeValue2Out, ""))
                decodeCmb(ComboBoxError3, clsINI.INI_LEGGI(v, sezMain, keySafeValue3Out, ""))
                decodeCmb(ComboBoxError4, clsINI.INI_LEGGI(v, sezMain, keySafeValue4Out, ""))
                decodeCmb(ComboBoxError5, clsINI.INI_LEGGI(v, sezMain, keySafeValue5Out, ""))
                decodeCmb(ComboBoxError6, clsINI.INI_LEGGI(v, sezMain, keySafeValue6Out, ""))
                decodeCmb(ComboBoxError7, clsINI.INI_LEGGI(v, sezMain, keySafeValue7Out, ""))
                decodeCmb(ComboBoxError8, clsINI.INI_LEGGI(v, sezMain, keySafeValue8Out, ""))
                decodeCmb(ComboBoxError9, clsINI.INI_LEGGI(v, sezMain, keySafeValue9Out, ""))
                decodeCmb(ComboBoxError10, clsINI.INI_LEGGI(v, sezMain, keySafeValue10Out, ""))
                decodeCmb(ComboBoxError11, clsINI.INI_LEGGI(v, sezMain, keySafeValue11Out, ""))
                decodeCmb(ComboBoxError12, clsINI.INI_LEGGI(v, sezMain, keySafeValue12Out, ""))
                decodeCmb(ComboBoxError13, clsINI.INI_LEGGI(v, sezMain, keySafeValue13Out, ""))
                decodeCmb(ComboBoxError14, clsINI.INI_LEGGI(v, sezMain, keySafeValue14Out, ""))
                decodeCmb(ComboBoxError15, clsINI.INI_LEGGI(v, sezMain, keySafeValue15Out, ""))
                decodeCmb(ComboBoxError16, clsINI.INI_LEGGI(v, sezMain, keySafeValue16Out, ""))
                decodeCmb(ComboBoxError17, clsINI.INI_LEGGI(v, sezMain, keySafeValue17Out, ""))
                decodeCmb(ComboBoxError18, clsINI.INI_LEGGI(v, sezMain, keySafeValue18Out, ""))
                decodeCmb(ComboBoxError19, clsINI.INI_LEGGI(v, sezMain, keySafeValue19Out, ""))
                decodeCmb(ComboBoxError20, clsINI.INI_LEGGI(v, sezMain, keySafeValue20Out, ""))
                decodeCmb(ComboBoxError21, clsINI.INI_LEGGI(v, sezMain, keySafeValue21Out, ""))
                decodeCmb(ComboBoxError22, clsINI.INI_LEGGI(v, sezMain, keySafeValue22Out, ""))
                decodeCmb(ComboBoxError23, clsINI.INI_LEGGI(v, sezMain, keySafeValue23Out, ""))
                decodeCmb(ComboBoxError24, clsINI.INI_LEGGI(v, sezMain, keySafeValue24Out, ""))

                ' Ends on the same step and button state as a successful instrument read in
                ' btnLoadStrum_Click, so both loading paths lead to the same page.
                stato = 10
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the same controls from default_ini with the same keys as btnLoadFile_Click. It leaves
    ''' stato and the navigation buttons untouched and uses its own error message.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            decodeCmb(ComboBoxProtType, clsINI.INI_LEGGI(default_ini, sezMain, KeyProtType, ""))
            decodeCmb(ComboBoxParamFrom, clsINI.INI_LEGGI(default_ini, sezMain, KeyProtParFrom, ""))

            decodeCmb(ComboBoxModbusNewBaud, clsINI.INI_LEGGI(default_ini, sezMain, keyNewMBbaud, ""))
            decodeCmb(ComboBoxModbusNewParity, clsINI.INI_LEGGI(default_ini, sezMain, keyNewMBparity, ""))
            ModbusNewAddr.Value = clsINI.INI_LEGGI(default_ini, sezMain, keyNewMBaddr, "")
            ModbusNewDelay.Value = clsINI.INI_LEGGI(default_ini, sezMain, keyNewMBdelay, "")
            CANAddr.Value = clsINI.INI_LEGGI(default_ini, sezMain, keyCANAddr, "")
            decodeCmb(ComboBoxCANBaud, clsINI.INI_LEGGI(default_ini, sezMain, keyCANBaud, ""))

            decodeCmb(ComboBoxModbusFailMode, clsINI.INI_LEGGI(default_ini, sezMain, keyModbusOutFailMode, ""))
            TrackBarTimeoutFail.Value = clsINI.INI_LEGGI(default_ini, sezMain, keyModbusOutFailTimeout, "")

            decodeCmb(ComboBoxErrorMode, clsINI.INI_LEGGI(default_ini, sezMain, keyErrorModeOut, ""))
            decodeCmb(ComboBoxError1, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue1Out, ""))
            decodeCmb(ComboBoxError2, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue2Out, ""))
            decodeCmb(ComboBoxError3, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue3Out, ""))
            decodeCmb(ComboBoxError4, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue4Out, ""))
            decodeCmb(ComboBoxError5, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue5Out, ""))
            decodeCmb(ComboBoxError6, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue6Out, ""))
            decodeCmb(ComboBoxError7, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue7Out, ""))
            decodeCmb(ComboBoxError8, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue8Out, ""))
            decodeCmb(ComboBoxError9, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue9Out, ""))
            decodeCmb(ComboBoxError10, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue10Out, ""))
            decodeCmb(ComboBoxError11, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue11Out, ""))
            decodeCmb(ComboBoxError12, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue12Out, ""))
            decodeCmb(ComboBoxError13, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue13Out, ""))
            decodeCmb(ComboBoxError14, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue14Out, ""))
            decodeCmb(ComboBoxError15, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue15Out, ""))
            decodeCmb(ComboBoxError16, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue16Out, ""))
            decodeCmb(ComboBoxError17, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue17Out, ""))
            decodeCmb(ComboBoxError18, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue18Out, ""))
            decodeCmb(ComboBoxError19, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue19Out, ""))
            decodeCmb(ComboBoxError20, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue20Out, ""))
            decodeCmb(ComboBoxError21, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue21Out, ""))
            decodeCmb(ComboBoxError22, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue22Out, ""))
            decodeCmb(ComboBoxError23, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue23Out, ""))
            decodeCmb(ComboBoxError24, clsINI.INI_LEGGI(default_ini, sezMain, keySafeValue24Out, ""))
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the wizard to step 12 with back navigation only, and starts Timer4.
    ''' </summary>
    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        stato = 12
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Splits a value into two 16-bit words, high first. For example, 70000 gives reply(ind) = 1
    ''' and reply(ind + 1) = 4464; getUnsignedLong reverses this. The high word must fit in an
    ''' Integer, or the assignment throws.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = v Mod 65536
    End Sub

    ''' <summary>
    ''' Writes the form's configuration to the instrument as three register blocks plus two single
    ''' writes to register 200. It stops at the first empty reply. With sh False, both the success
    ''' and failure messages are suppressed, and the caller relies only on the Boolean result.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            ' read baud
            Dim b As String = CStr(cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex))
            ' The baud rate is taken as the item text up to the first space. An item without a
            ' space makes Substring throw, which the Catch turns into a send error.
            b = b.Substring(0, b.IndexOf(" "))
            ' read parity
            Dim p As Parity
            ' Index 0 maps to None and index 2 to Even; every other index, including 1, maps to
            ' Odd. receiveModbus uses the same mapping.
            If cmbModbusParity.SelectedIndex = 0 Then
                p = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                p = Parity.Even
            Else
                p = Parity.Odd
            End If
            ' apro la porta
            mCom.Serial_Open(CStr(cmbModbusCom.Items(cmbModbusCom.SelectedIndex)), CInt(b), p, 8, StopBits.One, 300, Handshake.None)
            ' imposto parametri
            mRtu.Modbus_setSerial(mCom)
            ' The timeout here is 1000, while receiveModbus uses 300 for its reads.
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000
            ' buffers
            Dim rep() As Integer = {}

            ' The bar is forced to 80 before any write. It reaches 100 only after all writes
            ' succeed, so a failure leaves it at 80 for the caller to reset.
            pBar1.Value = 10

            pBar1.Value = 20
            pBar1.Value = 80
            ReDim rep(6)
            ' Error mode index 0 writes 255 into the first three values and any other index writes
            ' 0. receiveModbus maps 255 back to index 0 and any other value to index 1.
            If ComboBoxErrorMode.SelectedIndex = 0 Then
                rep(0) = 255
                rep(1) = 255
                rep(2) = 255
            Else
                rep(0) = 0
                rep(1) = 0
                rep(2) = 0
            End If
            ' Each error combo adds its index times a power of two, so combos 1 to 8 form one
            ' byte. For example, ComboBoxError1 = 1 and ComboBoxError3 = 1 with the rest 0 gives 1
            ' + 4 = 5. The byte decodes cleanly in receiveModbus only while every index is 0 or 1.
            rep(3) = ComboBoxError1.SelectedIndex + ComboBoxError2.SelectedIndex * 2 + ComboBoxError3.SelectedIndex * 4 + ComboBoxError4.SelectedIndex * 8 + ComboBoxError5.SelectedIndex * 16 + ComboBoxError6.SelectedIndex * 32 + ComboBoxError7.SelectedIndex * 64 + ComboBoxError8.SelectedIndex * 128
            rep(4) = ComboBoxError9.SelectedIndex + ComboBoxError10.SelectedIndex * 2 + ComboBoxError11.SelectedIndex * 4 + ComboBoxError12.SelectedIndex * 8 + ComboBoxError13.SelectedIndex * 16 + ComboBoxError14.SelectedIndex * 32 + ComboBoxError15.SelectedIndex * 64 + ComboBoxError16.SelectedIndex * 128
            rep(5) = ComboBoxError17.SelectedIndex + ComboBoxError18.SelectedIndex * 2 + ComboBoxError19.SelectedIndex * 4 + ComboBoxError20.SelectedIndex * 8 + ComboBoxError21.SelectedIndex * 16 + ComboBoxError22.SelectedIndex * 32 + ComboBoxError23.SelectedIndex * 64 + ComboBoxError24.SelectedIndex * 128
            ' An empty array from the write is treated as failure. The port is closed, the error
            ' is shown if sh is set, and later blocks are not sent.
            If mRtu.Write_Multiple_Register(8, 6, rep).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ReDim rep(4)
            rep(0) = CANAddr.Value
            rep(1) = ComboBoxCANBaud.SelectedIndex + 1
            ' Parity index goes in the low byte and the new address in the high byte. For example,
            ' address 5 with parity index 2 gives 2 + 5 * 256 = 1282, which receiveModbus splits
            ' back into 5 and 2. Values of 256 or more would spill into the other byte.
            rep(2) = ComboBoxModbusNewParity.SelectedIndex + ModbusNewAddr.Value * 256
            ' The baud index is stored 1-based in the high byte and the delay in the low byte. For
            ' example, index 3 with delay 10 gives 4 * 256 + 10 = 1034, and receiveModbus recovers
            ' 1034 \ 256 - 1 = 3 and 1034 And 255 = 10. CAN baud above is stored 1-based in the
            ' same way.
            rep(3) = (ComboBoxModbusNewBaud.SelectedIndex + 1) * 256 + ModbusNewDelay.Value
            If mRtu.Write_Multiple_Register(14, 4, rep).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Fail mode index and the timeout slider value are sent unchanged. receiveModbus reads
            ' them back from the same block starting at 18.
            ReDim rep(2)
            rep(0) = ComboBoxModbusFailMode.SelectedIndex
            rep(1) = TrackBarTimeoutFail.Value
            If mRtu.Write_Multiple_Register(18, 2, rep).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Register 200 is written twice in this order. Only the first write decides success,
            ' and the second write's reply does not affect the return value.
            If mRtu.Write_Single_Register(200, 47792).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            mRtu.Write_Single_Register(200, 49568)

            pBar1.Value = 100

            mCom.Serial_Close()
            ' The port is already closed here, so the success message appears only after the link
            ' is released.
            If sh Then
                visualizzaMsg(My.Resources.SendOk)
            End If
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the port only if it is still open, so it is safe to reach from any failure point. ex
    ''' is Nothing when the failure was an empty reply rather than an exception.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If sh Then visualizzaMsgErrore(My.Resources.SendErr, ex)
    End Sub

    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        ' Both load buttons stay disabled for the duration of the synchronous read, so a second
        ' load cannot start until it ends.
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True
        If receiveModbus() Then
            stato = 10
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            ' A failed read returns the wizard to step 1 and marks the device as not connected.
            ' Back stays enabled, unlike the offline path in btnSendStrum_Click.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong
        ' The 65536L literal makes the multiplication Long. Without it, a high word above 32767
        ' would overflow Integer before the low word is added. For example, 1 * 65536 + 4464 =
        ' 70000.
        Return reply(ind) * 65536L + reply(ind + 1)
    End Function

    ''' <summary>
    ''' Reads three register blocks and decodes each straight into the controls as soon as it
    ''' arrives. An empty reply or an exception therefore leaves the earlier blocks applied and
    ''' reports a read error. Success always shows a message, since there is no sh flag here.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            ' read baud
            Dim b As String = CStr(cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex))
            b = b.Substring(0, b.IndexOf(" "))
            ' read parity
            Dim p As Parity
            If cmbModbusParity.SelectedIndex = 0 Then
                p = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                p = Parity.Even
            Else
                p = Parity.Odd
            End If
            ' apro la porta
            mCom.Serial_Open(CStr(cmbModbusCom.Items(cmbModbusCom.SelectedIndex)), CInt(b), p, 8, StopBits.One, 300, Handshake.None)
            ' imposto parametri
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            ' A shorter timeout than sendModbus's 1000 is used for these reads.
            mRtu.Timeout = 300
            ' buffers
            Dim rep() As Integer = {}
            ' ricevo da slave parametri
            ReDim rep(4)
            ' Block 14 holds the same four packed values that sendModbus writes there.
            rep = mRtu.Read_Holding_Registers(14, 4)
            If rep.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' assegno valori letti
            CANAddr.Value = rep(0)
            ' Subtracting 1 undoes the 1-based encoding used by sendModbus. A device value of 0
            ' gives index -1, which clears the selection.
            ComboBoxCANBaud.SelectedIndex = rep(1) - 1
            ' Integer division gives the high byte and And 255 the low byte; for example, 1282
            ' yields address 5 and parity index 2.
            ModbusNewAddr.Value = rep(2) \ 256
            ComboBoxModbusNewParity.SelectedIndex = rep(2) And 255
            ComboBoxModbusNewBaud.SelectedIndex = rep(3) \ 256 - 1
            ModbusNewDelay.Value = rep(3) And 255

            ReDim rep(4)
            rep = mRtu.Read_Holding_Registers(10, 4)
            If rep.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' assegno valori letti
            If rep(0) = 255 Then
                ' Only 255 selects index 0; 0 or any other value selects index 1.
                ComboBoxErrorMode.SelectedIndex = 0
            Else
                ComboBoxErrorMode.SelectedIndex = 1
            End If
            ' Each bit of rep(1) sets one combo to 1 if set and 0 if clear. For example, rep(1) =
            ' 5 turns on ComboBoxError1 and ComboBoxError3. rep(2) and rep(3) cover combos 9 to 16
            ' and 17 to 24 in the same way.
            If rep(1) And 1 Then
                ComboBoxError1.SelectedIndex = 1
            Else
                ComboBoxError1.SelectedIndex = 0
            End If
            If rep(1) And 2 Then
                ComboBoxError2.SelectedIndex = 1
            Else
                ComboBoxError2.SelectedIndex = 0
            End If
            If rep(1) And 4 Then
                ComboBoxError3.SelectedIndex = 1
            Else
                ComboBoxError3.SelectedIndex = 0
            End If
            If rep(1) And 8 Then
                ComboBoxError4.SelectedIndex = 1
            Else
                ComboBoxError4.SelectedIndex = 0
            End If
            If rep(1) And 16 Then
                ComboBoxError5.SelectedIndex = 1
            Else
                ComboBoxError5.SelectedIndex = 0
            End If
            If rep(1) And 32 Then
                ComboBoxError6.SelectedIndex = 1
            Else
                ComboBoxError6.SelectedIndex = 0
            End If
            If rep(1) And 64 Then
                ComboBoxError7.SelectedIndex = 1
            Else
                ComboBoxError7.SelectedIndex = 0
            End If
            If rep(1) And 128 Then
                ComboBoxError8.SelectedIndex = 1
            Else
                ComboBoxError8.SelectedIndex = 0
            End If

            If rep(2) And 1 Then
                ComboBoxError9.SelectedIndex = 1
            Else
                ComboBoxError9.SelectedIndex = 0
            End If
            If rep(2) And 2 Then
                ComboBoxError10.SelectedIndex = 1
            Else
                ComboBoxError10.SelectedIndex = 0
            End If
            If rep(2) And 4 Then
                ComboBoxError11.SelectedIndex = 1
            Else
                ComboBoxError11.SelectedIndex = 0
            End If
            If rep(2) And 8 Then
                ComboBoxError12.SelectedIndex = 1
            Else
                ComboBoxError12.SelectedIndex = 0
            End If
            If rep(2) And 16 Then
                ComboBoxError13.SelectedIndex = 1
            Else
                ComboBoxError13.SelectedIndex = 0
            End If
            If rep(2) And 32 Then
                ComboBoxError14.SelectedIndex = 1
            Else
                ComboBoxError14.SelectedIndex = 0
            End If
            If rep(2) And 64 Then
                ComboBoxError15.SelectedIndex = 1
            Else
                ComboBoxError15.SelectedIndex = 0
            End If
            If rep(2) And 128 Then
                ComboBoxError16.SelectedIndex = 1
            Else
                ComboBoxError16.SelectedIndex = 0
            End If

            If rep(3) And 1 Then
                ComboBoxError17.SelectedIndex = 1
            Else
                ComboBoxError17.SelectedIndex = 0
            End If
            If rep(3) And 2 Then
                ComboBoxError18.SelectedIndex = 1
            Else
                ComboBoxError18.SelectedIndex = 0
            End If
            If rep(3) And 4 Then
                ComboBoxError19.SelectedIndex = 1
            Else
                ComboBoxError19.SelectedIndex = 0
            End If
            If rep(3) And 8 Then
                ComboBoxError20.SelectedIndex = 1
            Else
                ComboBoxError20.SelectedIndex = 0
            End If
            If rep(3) And 16 Then
                ComboBoxError21.SelectedIndex = 1
            Else
                ComboBoxError21.SelectedIndex = 0
            End If
            If rep(3) And 32 Then
                ComboBoxError22.SelectedIndex = 1
            Else
                ComboBoxError22.SelectedIndex = 0
            End If
            If rep(3) And 64 Then
                ComboBoxError23.SelectedIndex = 1
            Else
                ComboBoxError23.SelectedIndex = 0
            End If
            If rep(3) And 128 Then
                ComboBoxError24.SelectedIndex = 1
            Else
                ComboBoxError24.SelectedIndex = 0
            End If

            ReDim rep(2)
            rep = mRtu.Read_Holding_Registers(18, 2)
            If rep.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' assegno valori letti
            ComboBoxModbusFailMode.SelectedIndex = rep(0)
            ' A device value outside the slider's Minimum to Maximum range, or a fail mode beyond
            ' the combo's items, throws. The read then ends through rcvModbusError.
            TrackBarTimeoutFail.Value = rep(1)

            pBar2.Value = 10

            pBar2.Value = 50
            pBar2.Value = 90
            pBar2.Value = 100

            ' The port is closed before the remaining UI updates, so a failure in them leaves no
            ' open link.
            mCom.Serial_Close()

            ' These two settings have no register in the blocks read, so their selection is
            ' cleared instead of keeping stale values.
            ComboBoxProtType.SelectedIndex = -1
            ComboBoxParamFrom.SelectedIndex = -1

            visualizzaMsg(My.Resources.ReadOk)
            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Unlike sendModbusError, this always shows the error message.
    ''' </summary>
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    ''' <summary>
    ''' When offline and ricercaOffline fails, it returns to step 1 instead of sending. AndAlso
    ''' means ricercaOffline runs only when offline is set.
    ''' </summary>
    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        ' se non siamo online e la ricerca del device e` fallita....
        If offline AndAlso Not ricercaOffline() Then
            ' Resets the link settings to their first entries. It runs Timer2_action once
            ' immediately and then starts Timer2, with only Next enabled.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 0
            Timer2_action()
            Timer2.Start()
            Exit Sub
        End If
        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False
        pBar3.Value = 0
        pBar3.Visible = True
        ' Messages are shown because sh keeps its default True; the Boolean result is not used,
        ' and the bar is reset whatever happened.
        sendModbus(pBar3)
        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True
        pBar3.Value = 0
        pBar3.Visible = False
        ' stato is unchanged on this path, so nuovaTab refreshes the current step.
        nuovaTab()
    End Sub

End Class
