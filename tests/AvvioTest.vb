''' <summary>
''' Checks that the wizard opens on step 0 showing the version and the not-connected status, and
''' that Avanti and Indietro move between steps 0 and 1. It also checks that Home from step 0 lands
''' on step 1, where the three connection choices show.
''' </summary>
Public Class AvvioTest

    <Fact>
    Public Sub ParteDalBenvenutoEAvantiIndietroHomeCambianoPasso()
        Using b As New Banco()
            Assert.Equal(0, b.Passo())
            Assert.Matches("^VER \d+\.\d+$", b.F.Label_versione.Text)
            Assert.Equal(Testi.StNonConnesso, b.F.txtStato.Text)
            b.F.btnAvanti.PerformClick()
            Assert.Equal(1, b.Passo())
            Assert.True(b.F.btnRicercaAut.Visible And b.F.btnRicercaMan.Visible And b.F.btnOffline.Visible)
            b.F.btnIndietro.PerformClick()
            Assert.Equal(0, b.Passo())
            b.F.ButtonHome.PerformClick()
            Assert.Equal(1, b.Passo())
        End Using
    End Sub

End Class
