''' <summary>
''' Drives the menu items through the Banco fixture and checks what they leave in the ini file, the
''' shown messages and the form. Each test builds its own Banco in a Using block. Settings written
''' to the ini carry over into the next Banco; the language test relies on this and then undoes it.
''' </summary>
Public Class MenuTest

    <Fact>
    Public Sub LaLinguaSceltaVaNellIniEAlProssimoAvvioLaFinestraEInItaliano()
        Dim ini As String
        Using b As New Banco()
            ini = b.F.inifile
            b.Lingua = 1
            b.F.LinguaToolStripMenuItem1.PerformClick()
            Assert.Equal("it", clsINI.INI_LEGGI(ini, "GENERAL", "LANGUAGE", ""))
            Assert.Equal(Testi.avvertimentoRestart, b.UltimoMessaggio())
        End Using
        Try
            ' This fresh Banco reads LANGUAGE=it from the ini, so its texts must come up in
            ' Italian.
            Using b As New Banco()
                Assert.Equal("Non connesso", b.F.txtStato.Text)
                Assert.Equal("Avanti >", b.F.btnAvanti.Text)
                Assert.Equal("Nessuna", b.F.cmbModbusParity.Items(0))
            End Using
        Finally
            ' Restores English in the ini and on the thread's cultures, so later tests start in
            ' the same language whether or not the asserts passed.
            clsINI.INI_SCRIVI(ini, "GENERAL", "LANGUAGE", "en")
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture("en")
            Threading.Thread.CurrentThread.CurrentCulture = Threading.Thread.CurrentThread.CurrentUICulture
        End Try
    End Sub

    <Fact>
    Public Sub IlControlloAggiornamentiConfrontaLaVersioneDelFileXml()
        Using b As New Banco()
            Dim xml As String = IO.Path.GetTempFileName()
            Dim v As Version = GetType(Procedura_guidata).Assembly.GetName().Version
            clsINI.INI_SCRIVI(b.F.inifile, "GENERAL", "UPDATE", xml)
            clsINI.INI_SCRIVI(b.F.inifile, "GENERAL", "UPDATE-NAME", "zc24do")
            For Each caso In {Tuple.Create(v.Major + 1, Testi.nuovaVersione), Tuple.Create(v.Major, Testi.versioneAggiornata)}
                ' The version is V followed by major, minor and build run together. For 2.1.3, the
                ' raised major gives V313 and the new-version message, while V213 gives the
                ' up-to-date message.
                IO.File.WriteAllText(xml, String.Format("<zc24do><version>V{0}{1}{2}</version><url>file:///nessuno</url></zc24do>", caso.Item1, v.Minor, v.Build))
                ' Reset before each check so that any prompt is answered no.
                b.Conferma = False
                b.F.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
                Assert.Equal(caso.Item2, b.UltimoMessaggio())
            Next
            ' Without the XML file the check ends on another message, and the Aggiornamento text
            ' is expected second to last.
            IO.File.Delete(xml)
            b.F.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
            Assert.Equal(Testi.Aggiornamento, b.Messaggi(b.Messaggi.Count - 2))
        End Using
    End Sub

    <Fact>
    Public Sub EsciChiedeConfermaEChiudeLaPorta()
        Using b As New Banco(3)
            b.Connetti(3)
            b.Conferma = False
            ' With Conferma False the exit prompt is declined, so the form stays visible and the
            ' port stays open. With True, both close.
            b.F.ExitToolStripMenuItem.PerformClick()
            Assert.Equal(Testi.FinePrg, b.UltimoMessaggio())
            Assert.True(b.F.Visible)
            Dim com As Controlli.clsSeriale = b.Seriale()
            Assert.True(com.Serial_isOpen())
            b.Conferma = True
            b.F.ExitToolStripMenuItem.PerformClick()
            Assert.False(b.F.Visible)
            Assert.False(com.Serial_isOpen())
        End Using
    End Sub

    <Fact>
    Public Sub LaCartellaDiLavoroSceltaRestaNellIni()
        Using b As New Banco()
            b.Cartella = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "lavoro")
            IO.Directory.CreateDirectory(b.Cartella)
            b.F.ToolStripMenuItem1.PerformClick()
            Assert.Equal(b.Cartella, clsINI.INI_LEGGI(b.F.inifile, "GENERAL", "WORKING DIR", ""))
        End Using
    End Sub

    <Fact>
    Public Sub EasySetupInitLasciaSoloIlMenuFile()
        Using b As New Banco()
            b.F.EasySetupInit()
            Assert.Equal({b.F.FileToolStripMenuItem1}, b.F.MenuStrip1.Items.Cast(Of ToolStripItem))
        End Using
    End Sub

End Class
