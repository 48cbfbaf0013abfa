Imports System.IO.Ports

Public Class ConnessioneTest

    <Fact>
    Public Sub LaRicercaAutomaticaTrovaIlModuloAllIndirizzo3()
        ' With the module on the bench answering at address 3, the automatic search must end on
        ' step 8, with 30 as the limit passed to Attendi.
        Using b As New Banco(3)
            b.F.btnAvanti.PerformClick()
            b.F.btnRicercaAut.PerformClick()
            Assert.True(Banco.Attendi(Function() b.Passo() = 8, 30))
            ' The last message must name the bench port, address 3, 2400 baud and the first entry
            ' of the parity list, which are the settings at which the module was found.
            Assert.Contains(Banco.Porta & " Addr : 3 Baud : 2400 Parity : " & b.F.cmbModbusParity.Items(0), b.UltimoMessaggio())
            Assert.Equal(Testi.StConnesso & "105", b.F.txtStato.Text)
            Assert.True(b.F.pBarRicercaAut.Value > 0)
        End Using
    End Sub

    <Fact>
    Public Sub StopFermaLaRicercaSulPasso1()
        ' With the module at address 200, the search is still on step 2 right after it starts, so
        ' Stop has a running search to interrupt.
        Using b As New Banco(200)
            b.F.btnAvanti.PerformClick()
            b.F.btnRicercaAut.PerformClick()
            Assert.Equal(2, b.Passo())
            ' Waiting for log traffic makes sure Stop interrupts a search that is already polling
            ' the port.
            Banco.Attendi(Function() b.Log.Count > 0, 5)
            b.F.btnStopRicAut.PerformClick()
            Assert.Equal(1, b.Passo())
            ' Attendi with a condition that never holds just waits out its limit, so an unchanged
            ' log count afterwards shows that the stopped search sends nothing more.
            Dim probe As Integer = b.Log.Count
            Banco.Attendi(Function() False, 1)
            Assert.Equal(probe, b.Log.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SenzaModuloLaRicercaFinisceSulPasso1()
        ' Banco(0, True) leaves nothing answering, so the search must give up and fall back to
        ' step 1, with the long limit of 120.
        Using b As New Banco(0, True)
            b.F.btnAvanti.PerformClick()
            b.F.btnRicercaAut.PerformClick()
            Assert.True(Banco.Attendi(Function() b.Passo() = 1, 120))
            Assert.Equal(Testi.NonTrovatoZC24DO, b.UltimoMessaggio())
            Assert.Equal(Testi.StNonConnesso, b.F.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaConnessioneManualeRiesceSoloAllIndirizzoGiusto()
        Using b As New Banco(3)
            b.F.btnAvanti.PerformClick()
            b.F.btnRicercaMan.PerformClick()
            Assert.Equal(4, b.Passo())
            Assert.Contains(Banco.Porta, b.F.cmbModbusCom.Items.Cast(Of String))
            ' A wrong address leaves the wizard on step 4 with the status still not connected, so
            ' the user can try again. The right address moves on to step 8.
            b.Connetti(4)
            Assert.Equal(Testi.NonConnessoaZC24DO, b.UltimoMessaggio())
            Assert.Equal(4, b.Passo())
            Assert.Equal(Testi.StNonConnesso, b.F.txtStato.Text)
            b.Connetti(3)
            Assert.Equal(Testi.TrovatoZC_24DO, b.UltimoMessaggio())
            Assert.Equal(8, b.Passo())
            Assert.Equal(Testi.StConnesso & "105", b.F.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OfflinePortaAlMenuSenzaProvaNeLettura()
        Using b As New Banco()
            b.F.btnAvanti.PerformClick()
            b.F.btnOffline.PerformClick()
            Assert.Equal(8, b.Passo())
            Assert.False(b.F.btnTestCfg.Enabled)
            Assert.False(b.F.btnLoadStrum.Enabled)
            Assert.True(b.F.btnNuovaCfg.Enabled)
        End Using
    End Sub

    Private Shared Function Master(ByVal indirizzo As Integer) As Controlli.clsModbus
        Dim s As New Controlli.clsSeriale
        ' Builds a master on the bench port at 9600 baud, no parity, 8 data bits, one stop bit, no
        ' handshake. Each test passes the address it polls.
        s.Serial_Open(Banco.Porta, 9600, Parity.None, 8, StopBits.One, 100, Handshake.None)
        Dim m As New Controlli.clsModbus
        m.Modbus_setSerial(s)
        m.nRetry = 2
        m.Timeout = 200
        m.Address = indirizzo
        Return m
    End Function

    <Fact>
    Public Sub UnaRispostaDiEccezioneDaUnArrayVuoto()
        Using b As New Banco(3)
            Dim m As Controlli.clsModbus = Master(3)
            ' Asking for 10 registers from 250 draws an exception reply. The read yields an empty
            ' array, and the log records exception code 02 twice for this one call.
            Assert.Empty(m.Read_Holding_Registers(250, 10))
            Assert.Equal(2, b.Log.Where(Function(r) r = "03 exception 02").Count)
            ' After the exception the master still works: the write returns start 8 and count 1,
            ' and reading register 8 back gives 7, so the concatenation is {8, 1, 7}.
            Assert.Equal({8, 1, 7}, m.Write_Multiple_Register(8, 1, {7}).Concat(m.Read_Holding_Registers(8, 1)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaRispostaConCRCErratoDaUnArrayVuoto()
        Using b As New Banco(0, True)
            ' A reply from address 1, function 3, 2 data bytes holding 0x0009. Bytes 5 and 6 get
            ' the CRC of the first five bytes, low byte first.
            Dim risposta() As Byte = {1, 3, 2, 0, 9, 0, 0}
            Dim crc As Integer = Controlli.clsModbus.CRC16(risposta, 5)
            Dim dev As New SerialPort(Banco.Dispositivo, 9600)
            dev.Open()
            ' Answers each read on the device end with whatever risposta holds at that moment, so
            ' the test can change the CRC between requests. Closing dev makes Read throw, which
            ' ends the loop.
            Dim rispondi As New Threading.Thread(
                Sub()
                    Do
                        Try
                            Dim buf(7) As Byte
                            If dev.Read(buf, 0, 8) > 0 Then dev.Write(risposta, 0, 7)
                        Catch ex As Exception
                            Exit Do
                        End Try
                    Loop
                End Sub)
            rispondi.IsBackground = True
            rispondi.Start()
            Dim m As Controlli.clsModbus = Master(1)
            ' Flipping the lowest bit of the CRC's low byte makes the frame fail its check, so the
            ' read must return an empty array.
            risposta(5) = CByte((crc And 255) Xor 1)
            risposta(6) = CByte(crc >> 8)
            Assert.Empty(m.Read_Holding_Registers(0, 1))
            ' Once the correct low byte is restored, the same reply decodes to the single register
            ' value 9.
            risposta(5) = CByte(crc And 255)
            Assert.Equal({9}, m.Read_Holding_Registers(0, 1))
            dev.Close()
        End Using
    End Sub

End Class
