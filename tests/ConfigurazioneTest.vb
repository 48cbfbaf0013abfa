Public Class ConfigurazioneTest

    Private Shared Function Colore(ByVal p As PictureBox) As Color
        ' Pictures are told apart by their top-left pixel, which the tests take to differ between
        ' the on and off DIP images.
        Return DirectCast(p.BackgroundImage, Bitmap).GetPixel(0, 0)
    End Function

    ' From the menu (step 8) through steps 6, 13 and 14 to the summary, step 7.
    Private Shared Sub Nuova(ByVal b As Banco)
        b.F.btnNuovaCfg.PerformClick()
        b.F.ModbusNewAddr.Value = 5
        b.F.ComboBoxModbusNewParity.SelectedIndex = 2
        b.F.ComboBoxModbusNewBaud.SelectedIndex = 3
        b.F.ModbusNewDelay.Value = 10
        b.F.CANAddr.Value = 9
        b.F.ComboBoxCANBaud.SelectedIndex = 4
        b.F.btnAvanti.PerformClick()
        b.F.ComboBoxError1.SelectedIndex = 1
        b.F.ComboBoxError3.SelectedIndex = 1
        b.F.ComboBoxError9.SelectedIndex = 1
        b.F.ComboBoxError24.SelectedIndex = 1
        b.F.btnAvanti.PerformClick()
        b.F.ComboBoxModbusFailMode.SelectedIndex = 1
        ' 25 comes back as MODBUS OUT FAIL TIMEOUT=25 in the saved file and as register 19 in the
        ' module.
        b.F.TrackBarTimeoutFail.Value = 25
        b.F.btnAvanti.PerformClick()
    End Sub

    Private Shared Function Offline() As Banco
        Dim b As New Banco()
        b.F.btnAvanti.PerformClick()
        b.F.btnOffline.PerformClick()
        Return b
    End Function

    <Fact>
    Public Sub NuovaConfigurazioneParteDaiPredefinitiEPassaPer13E14()
        Using b As Banco = Offline()
            b.F.btnNuovaCfg.PerformClick()
            Assert.Equal(6, b.Passo())
            Assert.Equal(2, b.F.ComboBoxModbusNewBaud.SelectedIndex)
            Assert.Equal(3, b.F.ComboBoxCANBaud.SelectedIndex)
            Assert.True(b.F.DratefenGroupBoxModbusProt.Enabled)
            Assert.False(b.F.DratefenGroupBoxCANProt.Enabled)
            b.F.btnAvanti.PerformClick()
            Assert.Equal(13, b.Passo())
            Assert.True(b.F.DratefenGroupBoxValoriSicurezza.Enabled)
            b.F.ComboBoxErrorMode.SelectedIndex = 1
            Assert.False(b.F.DratefenGroupBoxValoriSicurezza.Enabled)
            b.F.btnAvanti.PerformClick()
            Assert.Equal(14, b.Passo())
            Assert.False(b.F.DratefenGroupBoxTimeout.Enabled)
            Assert.Equal("1", b.F.TextBoxTimeout.Text)
            b.F.btnAvanti.PerformClick()
            Assert.Equal(7, b.Passo())
            Assert.Equal(Testi.dip1_off_new.GetPixel(0, 0), Colore(b.F.Picture1_SW2))
            Assert.True(b.F.Picture1_SW1.Visible)
            Assert.False(b.F.Label_addr_sw1.Visible)
            ' Back from the summary returns to step 14, and two more steps back pass step 13 to
            ' reach step 6.
            b.F.btnIndietro.PerformClick()
            Assert.Equal(14, b.Passo())
            b.F.btnIndietro.PerformClick()
            b.F.btnIndietro.PerformClick()
            Assert.Equal(6, b.Passo())
            b.F.ComboBoxProtType.SelectedIndex = 1
            Assert.True(b.F.DratefenGroupBoxCANProt.Enabled)
            b.F.ComboBoxParamFrom.SelectedIndex = 0
            ' ParamFrom index 0 disables both protocol groups, even with the CAN protocol chosen
            ' just before.
            Assert.False(b.F.DratefenGroupBoxCANProt.Enabled Or b.F.DratefenGroupBoxModbusProt.Enabled)
            ' Two Avanti now reach the summary from step 6, one fewer than in the first pass.
            b.F.btnAvanti.PerformClick()
            b.F.btnAvanti.PerformClick()
            Assert.Equal(7, b.Passo())
            ' The summary now shows the on DIP image for SW2, and the address label in place of
            ' the SW1 picture.
            Assert.Equal(Testi.dip1_on_new.GetPixel(0, 0), Colore(b.F.Picture1_SW2))
            Assert.True(b.F.Label_addr_sw1.Visible)
            Assert.False(b.F.Picture1_SW1.Visible)
        End Using
    End Sub

    ' A new configuration saved from step 7 with the program's own button.
    Private Shared Function Salvata() As String
        ' A fresh name per call keeps tests from sharing a file.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".zc24do")
        Using b As Banco = Offline()
            Nuova(b)
            b.FileDaUsare = file
            b.F.btnSaveCfgFile.PerformClick()
        End Using
        Return file
    End Function

    <Fact>
    Public Sub SalvaScriveOgniChiave()
        Dim file As String = Salvata()
        Dim righe() As String = IO.File.ReadAllLines(file)
        Assert.Equal(36, righe.Length)
        Assert.Contains("MODBUS BAUD=" & "19200 baud,3", righe)
        Assert.Contains("MODBUS OUT FAIL TIMEOUT=25", righe)
        ' ComboBoxError24 index 1 from Nuova is written as ON,1.
        Assert.Contains("SAFE VALUE24 OUT=ON,1", righe)
    End Sub

    <Fact>
    Public Sub CaricaDaFileRiportaIValoriSalvati()
        Dim file As String = Salvata()
        Using b As Banco = Offline()
            b.F.btnModCfg.PerformClick()
            b.FileDaUsare = file
            b.F.btnLoadFile.PerformClick()
            Assert.Equal(10, b.Passo())
            Assert.Equal({5D, 10D, 9D}, {b.F.ModbusNewAddr.Value, b.F.ModbusNewDelay.Value, b.F.CANAddr.Value})
            ' Every value Nuova set comes back; ErrorMode and Error4, which Nuova leaves alone,
            ' read 0.
            Assert.Equal({2, 3, 4, 1, 0, 1, 1, 0, 1},
                         {b.F.ComboBoxModbusNewParity, b.F.ComboBoxModbusNewBaud, b.F.ComboBoxCANBaud, b.F.ComboBoxModbusFailMode,
                          b.F.ComboBoxErrorMode, b.F.ComboBoxError1, b.F.ComboBoxError3, b.F.ComboBoxError4, b.F.ComboBoxError24}.Select(Function(c) c.SelectedIndex))
            Assert.Equal(25, b.F.TrackBarTimeoutFail.Value)
        End Using
        ' Rewriting this one key in place makes the file unloadable: the test expects ErrLoadFile
        ' and step 9 instead of step 10.
        clsINI.INI_SCRIVI(file, "CONFIGURATION", "MODBUS PARITY", "Even,3")
        Using b As Banco = Offline()
            b.F.btnModCfg.PerformClick()
            b.FileDaUsare = file
            b.F.btnLoadFile.PerformClick()
            Assert.Contains(Testi.ErrLoadFile, b.Messaggi)
            Assert.Equal(9, b.Passo())
        End Using
    End Sub

    <Fact>
    Public Sub InviaScriveIRegistriDa8A19EIDueComandi()
        Using b As New Banco(3)
            b.Connetti(3)
            Nuova(b)
            b.F.Btn_InviaCfg.PerformClick()
            Assert.Equal(Testi.SendOk, b.UltimoMessaggio())
            ' Registers 11 to 13 hold one bit per output, so outputs 1 and 3 give 5, output 9
            ' gives 1 and output 24 gives 128; register 16 pairs the new address 5 with parity
            ' index 2.
            Assert.Equal({255, 255, 255, 5, 1, 128, 9, 5, 5 * 256 + 2, 4 * 256 + 10, 1, 25}, b.Modulo.Registri.Skip(8).Take(12))
            ' Exactly two writes to register 200, in this order, are the two commands.
            Assert.Equal({"06 write 200: 47792", "06 write 200: 49568"}, b.Log.Where(Function(r) r.StartsWith("06 write 200")))
            ' Silenzioso makes the module ignore every frame, so the second send gets no reply and
            ' must report SendErr.
            b.Modulo.Silenzioso = True
            b.F.Btn_InviaCfg.PerformClick()
            Assert.Equal(Testi.SendErr, b.UltimoMessaggio())
        End Using
    End Sub

    <Fact>
    Public Sub InviareOfflineSenzaModuloTornaAlPasso1()
        Using b As Banco = Offline()
            Nuova(b)
            b.F.Btn_InviaCfg.PerformClick()
            ' Without a port open, sending is expected to end on step 1.
            Assert.Equal(1, b.Passo())
        End Using
    End Sub

    <Fact>
    Public Sub CaricaDalModuloSpacchettaIRegistri()
        Using b As New Banco(3)
            ' Copied into registers 10 to 19 before connecting; register 11 = 6 sets bits 1 and 2,
            ' so Error2 and Error3 expect 1 and Error1 expects 0.
            Dim r() As Integer = {0, 6, 128 + 2, 1, 17, 3, 7 * 256 + 1, 5 * 256 + 20, 1, 200}
            Array.Copy(r, 0, b.Modulo.Registri, 10, 10)
            b.Connetti(3)
            b.F.cmbModbusParity.SelectedIndex = 2
            b.F.btnModCfg.PerformClick()
            b.F.btnLoadStrum.PerformClick()
            Assert.Equal(Testi.ReadOk, b.UltimoMessaggio())
            Assert.Equal(10, b.Passo())
            Assert.Equal({17D, 7D, 20D}, {b.F.CANAddr.Value, b.F.ModbusNewAddr.Value, b.F.ModbusNewDelay.Value})
            Assert.Equal({2, 1, 4, 1, 1, 0, 1, 1, 1, 1, 1, 0, 0, 0, 0},
                         {b.F.ComboBoxCANBaud, b.F.ComboBoxModbusNewParity, b.F.ComboBoxModbusNewBaud, b.F.ComboBoxModbusFailMode,
                          b.F.ComboBoxErrorMode, b.F.ComboBoxError1, b.F.ComboBoxError2, b.F.ComboBoxError3, b.F.ComboBoxError10,
                          b.F.ComboBoxError16, b.F.ComboBoxError17, b.F.ComboBoxError18, b.F.ComboBoxError24,
                          b.F.ComboBoxError8, b.F.ComboBoxError9}.Select(Function(c) c.SelectedIndex))
            Assert.Equal(200, b.F.TrackBarTimeoutFail.Value)
            ' The parity picked in step 1 is expected on the port the program opened.
            Assert.Equal(IO.Ports.Parity.Even, Porta(b).Parity)
            b.Modulo.Silenzioso = True
            b.F.btnLoadStrum.PerformClick()
            Assert.Equal(Testi.ReadErr, b.UltimoMessaggio())
            Assert.Equal(1, b.Passo())
        End Using
    End Sub

    ' The serial port the program opened last.
    Private Shared Function Porta(ByVal b As Banco) As IO.Ports.SerialPort
        Dim com As Controlli.clsSeriale = b.Seriale()
        Return DirectCast(com.GetType().GetField("porta", Banco.Nascosti).GetValue(com), IO.Ports.SerialPort)
    End Function

    <Fact>
    Public Sub InviaAPiuModuliConIlNuovoIndirizzo()
        Using b As New Banco(3)
            b.Connetti(3)
            Nuova(b)
            b.F.Btn_InviaCfg.PerformClick()
            b.F.ButtonTornaMenuCfg.PerformClick()
            b.F.btnModCfg.PerformClick()
            b.F.btnLoadStrum.PerformClick()
            b.F.btnSendMultipleStrum.PerformClick()
            Assert.Equal(11, b.Passo())
            b.F.numAddrSendMult.Value = 7
            b.F.btn_sendClone.PerformClick()
            Assert.Equal(Testi.SendOk, b.UltimoMessaggio())
            ' Cloning to 7 rewrites the high byte of register 16 and also updates ModbusNewAddr.
            Assert.Equal(7, b.Modulo.Registri(16) \ 256)
            Assert.Equal(7D, b.F.ModbusNewAddr.Value)
        End Using
    End Sub

End Class
