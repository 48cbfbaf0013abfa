' Stand-in for the 24-output module, which is hardware: a Modbus RTU slave that holds registers
' 0 to 255 in memory and serves functions 03, 06 and 16 on a serial port.
Imports System.IO.Ports

Public Class Modulo

    Public Registri(255) As Integer
    Public Indirizzo As Integer
    Public Silenzioso As Boolean
    Public Event Richiesta(ByVal riga As String)
    Private porta As SerialPort
    Private lettore As Threading.Thread

    Public Sub New(ByVal indirizzo As Integer)
        Me.Indirizzo = indirizzo
        Registri(0) = 33 * 256
        Registri(1) = 105
    End Sub

    Public Sub Avvia(ByVal percorso As String)
        porta = New SerialPort(percorso, 9600, Parity.None, 8, StopBits.One)
        porta.Open()
        lettore = New Threading.Thread(AddressOf Servi)
        lettore.IsBackground = True
        lettore.Start()
    End Sub

    Public Sub Ferma()
        Dim p As SerialPort = porta
        porta = Nothing
        If lettore IsNot Nothing Then lettore.Join(1000)
        If p IsNot Nothing Then p.Close()
    End Sub

    ' A frame ends when the line stays quiet for a few milliseconds.
    Private Sub Servi()
        Dim trama As New List(Of Byte)
        Dim p As SerialPort = porta
        Do While porta IsNot Nothing
            Dim n As Integer = 0
            Try
                n = p.BytesToRead
            Catch ex As Exception
                Exit Do
            End Try
            If n > 0 Then
                Dim buf(n - 1) As Byte
                n = p.Read(buf, 0, n)
                trama.AddRange(buf.Take(n))
                Threading.Thread.Sleep(5)
            ElseIf trama.Count > 0 Then
                Dim risposta() As Byte = Rispondi(trama.ToArray())
                trama.Clear()
                If risposta IsNot Nothing Then p.Write(risposta, 0, risposta.Length)
            Else
                Threading.Thread.Sleep(2)
            End If
        Loop
    End Sub

    ' Gives the reply to one request frame, or Nothing where the module keeps silent.
    Public Function Rispondi(ByVal r() As Byte) As Byte()
        If Silenzioso OrElse r.Length < 4 OrElse r(0) <> Indirizzo Then Return Nothing
        If Controlli.clsModbus.CRC16(r, r.Length - 2) <> r(r.Length - 2) + r(r.Length - 1) * 256 Then Return Nothing
        Dim f As Integer = r(1)
        Dim out As New List(Of Byte) From {r(0), r(1)}
        Dim inizio As Integer = r(2) * 256 + r(3)
        Dim quanti As Integer = If(r.Length >= 6, r(4) * 256 + r(5), 0)
        Dim riga As String
        If f = 3 AndAlso r.Length = 8 Then
            If quanti < 1 OrElse quanti > 125 OrElse inizio + quanti > 256 Then Return Eccezione(r, 2)
            out.Add(CByte(2 * quanti))
            For i As Integer = inizio To inizio + quanti - 1
                out.Add(CByte(Registri(i) >> 8))
                out.Add(CByte(Registri(i) And 255))
            Next
            riga = String.Format("03 read {0}..{1}: {2}", inizio, inizio + quanti - 1, String.Join(" ", Registri.Skip(inizio).Take(quanti)))
        ElseIf f = 6 AndAlso r.Length = 8 Then
            If inizio > 255 Then Return Eccezione(r, 2)
            Registri(inizio) = quanti
            out.AddRange(r.Skip(2).Take(4))
            riga = String.Format("06 write {0}: {1}", inizio, quanti)
        ElseIf f = 16 AndAlso r.Length >= 9 AndAlso r.Length = 9 + r(6) Then
            If quanti < 1 OrElse r(6) <> 2 * quanti OrElse inizio + quanti > 256 Then Return Eccezione(r, 2)
            For i As Integer = 0 To quanti - 1
                Registri(inizio + i) = r(7 + 2 * i) * 256 + r(8 + 2 * i)
            Next
            out.AddRange(r.Skip(2).Take(4))
            riga = String.Format("16 write {0}..{1}: {2}", inizio, inizio + quanti - 1, String.Join(" ", Registri.Skip(inizio).Take(quanti)))
        Else
            Return Eccezione(r, 1)
        End If
        RaiseEvent Richiesta(riga)
        Return ConCRC(out)
    End Function

    Private Function Eccezione(ByVal r() As Byte, ByVal codice As Byte) As Byte()
        RaiseEvent Richiesta(String.Format("{0:00} exception {1:00}", r(1), codice))
        Return ConCRC(New List(Of Byte) From {r(0), CByte(r(1) Or &H80), codice})
    End Function

    Private Function ConCRC(ByVal out As List(Of Byte)) As Byte()
        Dim crc As Integer = Controlli.clsModbus.CRC16(out, out.Count)
        out.Add(CByte(crc And 255))
        out.Add(CByte(crc >> 8))
        Return out.ToArray()
    End Function

End Class
