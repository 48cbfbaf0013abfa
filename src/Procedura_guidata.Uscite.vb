' Toggles single output bits on a Modbus device and handles a few other wizard controls. Sixteen
' button handlers each read one holding register through mRtu, flip one bit, show the new state
' with an on or off LED image, and write the whole register back. The other bits in that register
' keep the values just read. Buttons 11 to 16 use bits 2 to 7 of register 3, and buttons 17 to 24
' use bits 0 to 7 of register 4. The remaining handlers pass combo box changes, step changes and
' help requests to other methods of the form, and Dispose releases the designer components.
Imports Controlli.clsModbus
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form.

    Private Sub ButtonOut11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut11.Click
        ' st is declared with two elements, but the assignment from Read_Holding_Registers
        ' replaces the array, and only element 0 (the one register requested) is used.
        Dim st(1) As Integer
        ' Timer4 is stopped for the whole read-modify-write and started again only after the
        ' write or a failed exchange, so it cannot fire between reading register 3 and writing it
        ' back.
        Timer4.Stop()
        ' Any exception from the read or the write is caught and discarded, so execution reaches
        ' Timer4.Start after every attempt and the user sees no error.
        Try
            st = mRtu.Read_Holding_Registers(&H3, 1)
            ' Bit 2 (&H4) is the bit this button toggles. For example, if register 3 reads &H2C,
            ' bit 2 is set, so AND with &HFFFFFFFB gives &H28 and the LED turns off. If it reads
            ' &H28, OR with &H4 gives &H2C and the LED turns on.
            If (st(0) And &H4) <> 0 Then
                st(0) = st(0) And &HFFFFFFFB
                PictureOUT11.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H4
                PictureOUT11.BackgroundImage = My.Resources.led_acceso
            End If
            ' The whole register word is written back, so the bits that were not toggled keep the
            ' values read a moment ago.
            mRtu.Write_Single_Register(&H3, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' This repeats the read-toggle-write sequence of ButtonOut11, on bit 3 (&amp;H8) of register
    ''' 3. &amp;HFFFFFFF7 is the mask with only that bit cleared.
    ''' </summary>
    Private Sub ButtonOut12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut12.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H3, 1)
            If (st(0) And &H8) <> 0 Then
                st(0) = st(0) And &HFFFFFFF7
                PictureOUT12.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H8
                PictureOUT12.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H3, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 4 (&amp;H10) of register 3 is toggled here and cleared with &amp;HFFFFFFEF.
    ''' </summary>
    Private Sub ButtonOut13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut13.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H3, 1)
            If (st(0) And &H10) <> 0 Then
                st(0) = st(0) And &HFFFFFFEF
                PictureOUT13.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H10
                PictureOUT13.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H3, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 5 (&amp;H20) of register 3 is toggled here and cleared with &amp;HFFFFFFDF.
    ''' </summary>
    Private Sub ButtonOut14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut14.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H3, 1)
            If (st(0) And &H20) <> 0 Then
                st(0) = st(0) And &HFFFFFFDF
                PictureOUT14.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H20
                PictureOUT14.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H3, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 6 (&amp;H40) of register 3 is toggled here and cleared with &amp;HFFFFFFBF.
    ''' </summary>
    Private Sub ButtonOut15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut15.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H3, 1)
            If (st(0) And &H40) <> 0 Then
                st(0) = st(0) And &HFFFFFFBF
                PictureOUT15.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H40
                PictureOUT15.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H3, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 7 (&amp;H80) of register 3 is toggled here, the highest bit any handler uses in that
    ''' register.
    ''' </summary>
    Private Sub ButtonOut16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut16.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H3, 1)
            If (st(0) And &H80) <> 0 Then
                st(0) = st(0) And &HFFFFFF7F
                PictureOUT16.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H80
                PictureOUT16.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H3, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' This is the first handler on register 4: bit 0 (&amp;H1), cleared with &amp;HFFFFFFFE. The
    ''' read and the write must both use address &amp;H4, or the toggled word would be written into
    ''' another register.
    ''' </summary>
    Private Sub ButtonOut17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut17.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H1) <> 0 Then
                st(0) = st(0) And &HFFFFFFFE
                PictureOUT17.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H1
                PictureOUT17.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 1 (&amp;H2) of register 4 is toggled here and cleared with &amp;HFFFFFFFD.
    ''' </summary>
    Private Sub ButtonOut18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut18.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H2) <> 0 Then
                st(0) = st(0) And &HFFFFFFFD
                PictureOUT18.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H2
                PictureOUT18.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' The masks are the same as ButtonOut11 but apply to register 4, so the two buttons control
    ''' different bits on the device.
    ''' </summary>
    Private Sub ButtonOut19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut19.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H4) <> 0 Then
                st(0) = st(0) And &HFFFFFFFB
                PictureOUT19.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H4
                PictureOUT19.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 3 (&amp;H8) of register 4 is toggled here and cleared with &amp;HFFFFFFF7.
    ''' </summary>
    Private Sub ButtonOut20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut20.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H8) <> 0 Then
                st(0) = st(0) And &HFFFFFFF7
                PictureOUT20.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H8
                PictureOUT20.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 4 (&amp;H10) of register 4 is toggled here and cleared with &amp;HFFFFFFEF.
    ''' </summary>
    Private Sub ButtonOut21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut21.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H10) <> 0 Then
                st(0) = st(0) And &HFFFFFFEF
                PictureOUT21.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H10
                PictureOUT21.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 5 (&amp;H20) of register 4 is toggled here and cleared with &amp;HFFFFFFDF.
    ''' </summary>
    Private Sub ButtonOut22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut22.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H20) <> 0 Then
                st(0) = st(0) And &HFFFFFFDF
                PictureOUT22.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H20
                PictureOUT22.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 6 (&amp;H40) of register 4 is toggled here and cleared with &amp;HFFFFFFBF.
    ''' </summary>
    Private Sub ButtonOut23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut23.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H40) <> 0 Then
                st(0) = st(0) And &HFFFFFFBF
                PictureOUT23.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H40
                PictureOUT23.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 7 (&amp;H80) of register 4 is toggled here, the last of the sixteen toggled bits.
    ''' </summary>
    Private Sub ButtonOut24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOut24.Click
        Dim st(1) As Integer
        Timer4.Stop()
        Try
            st = mRtu.Read_Holding_Registers(&H4, 1)
            If (st(0) And &H80) <> 0 Then
                st(0) = st(0) And &HFFFFFF7F
                PictureOUT24.BackgroundImage = My.Resources.led_spento
            Else
                st(0) = st(0) Or &H80
                PictureOUT24.BackgroundImage = My.Resources.led_acceso
            End If
            mRtu.Write_Single_Register(&H4, st(0))
        Catch ex As Exception
        End Try
        Timer4.Start()
    End Sub
    ''' <summary>
    ''' Every change of the selected item calls stato13, including a selection set from code,
    ''' because SelectedIndexChanged also fires for programmatic changes.
    ''' </summary>
    Private Sub ComboBoxErrorMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxErrorMode.SelectedIndexChanged
        stato13()
    End Sub
    ''' <summary>
    ''' As with the error mode box, every selection change, whether from the user or from code,
    ''' calls stato14.
    ''' </summary>
    Private Sub ComboBoxModbusFailMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxModbusFailMode.SelectedIndexChanged
        stato14()
    End Sub
    ''' <summary>
    ''' This jumps straight to step 6. The stato field is set to 6 before Stato6 and nuovaTab run,
    ''' and afterwards both navigation buttons are enabled so the user can move back or forward from
    ''' this step.
    ''' </summary>
    Private Sub btnChangeCfg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangeCfg.Click
        stato = 6
        Stato6()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub
    Private Sub MenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked
    End Sub
    ''' <summary>
    ''' The help menu entry only forwards to showHelp.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only when disposing is True, meaning an explicit Dispose call
        ' rather than finalization. The base class Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
