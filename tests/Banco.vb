<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: a form as the application makes it, an answerer for the dialogs the
' program opens, and the module stand-in on a pty linked as /dev/ttyUSB0.
Public Class Banco
    Implements IDisposable

    Public Const Porta As String = "/dev/ttyUSB0"
    Public Const Dispositivo As String = "/tmp/ttyDEVtest"
    Public Messaggi As New List(Of String)
    ''' <summary>
    ''' Sets how the timer answers confirmation dialogs: True presses OK and False presses Cancel,
    ''' while a dialog with Annulla hidden always gets OK.
    ''' </summary>
    Public Conferma As Boolean = True
    ''' <summary>
    ''' When set, each file dialog the timer finds gets this name typed and is confirmed; Cartella
    ''' does the same for folder dialogs.
    ''' </summary>
    Public FileDaUsare As String
    Public Cartella As String
    ''' <summary>
    ''' Language index to pick in the language dialog; below 0, that dialog is left alone.
    ''' </summary>
    Public Lingua As Integer = -1
    Public Modulo As Dispositivo.Modulo
    Public Log As New List(Of String)
    Public F As Procedura_guidata
    Private socat As Process
    ''' <summary>
    ''' Ticks on the UI thread, so it still runs while a modal dialog opened by PerformClick pumps
    ''' messages.
    ''' </summary>
    Private WithEvents risponditore As New Timer With {.Interval = 50}

    ''' <summary>
    ''' An address sets up the pty pair and a module answering there; pty alone gives the pair with
    ''' nobody answering; with neither, no serial link is made.
    ''' </summary>
    Public Sub New(Optional ByVal indirizzo As Integer = 0, Optional ByVal pty As Boolean = False)
        Procedura_guidata.default_ini = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.zc24do")
        If indirizzo > 0 OrElse pty Then
            Pulisci()
            Dim avvio As New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Porta & " pty,raw,echo=0,link=" & Dispositivo)
            avvio.UseShellExecute = False
            avvio.RedirectStandardOutput = True
            avvio.RedirectStandardError = True
            socat = Process.Start(avvio)
            Attendi(Function() IO.File.Exists(Porta) AndAlso IO.File.Exists(Dispositivo), 5)
        End If
        Try
            If indirizzo > 0 Then
                Modulo = New Dispositivo.Modulo(indirizzo)
                AddHandler Modulo.Richiesta, AddressOf Registra
                Modulo.Avvia(Dispositivo)
            End If
            ' Started before the form is built and shown, so dialogs raised while the form loads
            ' are answered too.
            risponditore.Start()
            F = New Procedura_guidata()
            F.Show()
            Application.DoEvents()
        Catch
            ' Using never receives the object when the constructor throws, so cleanup happens here
            ' before rethrowing.
            Dispose()
            Throw
        End Try
    End Sub

    Private Shared Sub Pulisci()
        IO.File.Delete(Porta)
        IO.File.Delete(Dispositivo)
    End Sub

    Private Sub Registra(ByVal riga As String)
        ' The module raises Richiesta on its reader thread while tests read Log on the UI thread.
        SyncLock Log
            Log.Add(riga)
        End SyncLock
    End Sub

    Public Shared Function Attendi(ByVal condizione As Func(Of Boolean), ByVal secondi As Double) As Boolean
        Dim t As Stopwatch = Stopwatch.StartNew()
        Do Until condizione()
            If t.Elapsed.TotalSeconds > secondi Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    Public Function Passo() As Integer
        ' The step is the index in F.tabs of TabControl1's first page, or -1 when that page is not
        ' in tabs.
        Return Array.IndexOf(F.tabs, F.TabControl1.TabPages(0))
    End Function

    Public Const Nascosti As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ' The serial port object the program talks through.
    Public Function Seriale() As Controlli.clsSeriale
        Return DirectCast(GetType(Procedura_guidata).GetField("mCom", Nascosti).GetValue(F), Controlli.clsSeriale)
    End Function

    Public Function UltimoMessaggio() As String
        Return If(Messaggi.Count > 0, Messaggi(Messaggi.Count - 1), "")
    End Function

    ' Manual connection from step 1, as a user does it.
    Public Sub Connetti(ByVal indirizzo As Integer)
        ' Home comes first; from step 0 it leads to step 1, as AvvioTest checks.
        F.ButtonHome.PerformClick()
        F.btnRicercaMan.PerformClick()
        F.cmbModbusCom.SelectedItem = Porta
        F.numModbusAddr.Value = indirizzo
        F.btnAvanti.PerformClick()
    End Sub

    Private Shared Function Cerca(Of T As Control)(ByVal c As Control) As IEnumerable(Of T)
        Return c.Controls.OfType(Of T)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) Cerca(Of T)(x)))
    End Function

    Private Sub risponditore_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles risponditore.Tick
        For Each finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not finestra.Visible Then Continue For
            If TypeOf finestra Is frmVisualizzaMessaggio Then
                Dim m As frmVisualizzaMessaggio = DirectCast(finestra, frmVisualizzaMessaggio)
                Messaggi.Add(m.txtMessaggio.Text)
                m.DialogResult = If(Conferma OrElse Not m.btnAnnulla.Visible, DialogResult.OK, DialogResult.Cancel)
            ElseIf TypeOf finestra Is frmSelezioneLinguaggio AndAlso Lingua >= 0 Then
                DirectCast(finestra, frmSelezioneLinguaggio).cmbLingua.SelectedIndex = Lingua
                DirectCast(finestra, frmSelezioneLinguaggio).btnOK.PerformClick()
            ElseIf Cartella IsNot Nothing AndAlso Cerca(Of TreeView)(finestra).Any() Then
                ' the folder dialog: select the folder and press OK
                Dim albero As TreeView = Cerca(Of TreeView)(finestra).First()
                ' SelectedPath is set by reflection, whether public or not, and the button
                ' captioned exactly OK confirms.
                albero.GetType().GetProperty("SelectedPath", Nascosti Or Reflection.BindingFlags.Public).SetValue(albero, Cartella)
                Cerca(Of Button)(finestra).First(Function(x) x.Text = "OK").PerformClick()
            ElseIf FileDaUsare IsNot Nothing AndAlso finestra IsNot F Then
                ' the file dialog: type the name and press Open or Save
                Dim nome As ComboBox = Cerca(Of ComboBox)(finestra).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                ' Captions are matched in English; until both the editable name box and the button
                ' exist nothing is done, and a later tick tries again.
                Dim ok As Button = Cerca(Of Button)(finestra).FirstOrDefault(Function(b) b.Text.Contains("Open") OrElse b.Text.Contains("Save"))
                If nome IsNot Nothing AndAlso ok IsNot Nothing Then
                    nome.Text = FileDaUsare
                    ok.PerformClick()
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Accepts any confirmation raised while the form closes.
        Conferma = True
        If F IsNot Nothing AndAlso Not F.IsDisposed Then F.Close()
        Application.DoEvents()
        risponditore.Stop()
        If Modulo IsNot Nothing Then Modulo.Ferma()
        If socat IsNot Nothing Then
            socat.Kill()
            socat.WaitForExit()
            Pulisci()
        End If
    End Sub

End Class
