''' <summary>
''' Checks the output page, step 12, against the module's registers 2 to 4, which hold outputs 1–8,
''' 9–16 and 17–24 as bits, lowest bit first. A LED counts as lit when the top-left pixel of its
''' image matches led_acceso. If the module stops answering, the wizard returns to step 1 with
''' Timer4 stopped.
''' </summary>
Public Class UsciteTest

    Private Shared Function Acceso(ByVal p As PictureBox) As Boolean
        Return DirectCast(p.BackgroundImage, Bitmap).GetPixel(0, 0) = Testi.led_acceso.GetPixel(0, 0)
    End Function

    <Fact>
    Public Sub ILedSeguonoIlModuloEIPulsantiCommutanoSoloLaLoroUscita()
        Using b As New Banco(3)
            ' 5 lights OUT1 and OUT3, &H80 lights OUT16, and 1 lights OUT17.
            b.Modulo.Registri(2) = 5
            b.Modulo.Registri(3) = &H80
            b.Modulo.Registri(4) = 1
            b.Connetti(3)
            b.F.btnTestCfg.PerformClick()
            Assert.Equal(12, b.Passo())
            Assert.True(Banco.Attendi(Function() b.Log.Any(Function(r) r.StartsWith("03 read 2..4")), 5))
            Application.DoEvents()
            Assert.Equal({True, False, True, False, True, True, False},
                         {b.F.PictureOUT1, b.F.PictureOUT2, b.F.PictureOUT3, b.F.PictureOUT9, b.F.PictureOUT16, b.F.PictureOUT17, b.F.PictureOUT24}.Select(AddressOf Acceso))
            ' OUT12 is bit 3 of register 3, so &H80 becomes &H88. OUT1 then clears bit 0 of 5,
            ' giving 4, and OUT24 sets bit 7 of 1, giving &H81.
            b.F.ButtonOut12.PerformClick()
            Assert.Equal(&H88, b.Modulo.Registri(3))
            Assert.True(Acceso(b.F.PictureOUT12))
            b.F.ButtonOut1.PerformClick()
            b.F.ButtonOut24.PerformClick()
            Assert.Equal({4, &H88, &H81}, b.Modulo.Registri.Skip(2).Take(3))
            Assert.False(Acceso(b.F.PictureOUT1))
            Assert.True(Acceso(b.F.PictureOUT24))
            b.F.btnIndietro.PerformClick()
            Assert.Equal(8, b.Passo())
            Assert.False(b.F.Timer4.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SeIlModuloNonRispondePiuTornaAlPasso1()
        Using b As New Banco(3)
            b.Connetti(3)
            b.F.btnTestCfg.PerformClick()
            b.Modulo.Silenzioso = True
            b.F.ButtonOut1.PerformClick()
            b.F.ButtonOut24.PerformClick()
            Assert.True(b.F.Timer4.Enabled)
            Assert.True(Banco.Attendi(Function() b.Passo() = 1, 10))
            Assert.Equal(Testi.CambioParModbus, b.UltimoMessaggio())
            Assert.False(b.F.Timer4.Enabled)
            Assert.Equal(Testi.StNonConnesso, b.F.txtStato.Text)
        End Using
    End Sub

End Class
