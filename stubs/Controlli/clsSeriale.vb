' Stand-in for the Controlli library's serial port class, which can't be had: written from the
' calls the wizard makes, on System.IO.Ports.SerialPort.
Imports System.IO.Ports

Public Class clsSeriale

    Private porta As SerialPort

    Public Function Get_Serial() As String()
        Return SerialPort.GetPortNames()
    End Function

    Public Sub Serial_Open(ByVal com As String, ByVal baud As Integer, ByVal parity As Parity, ByVal dataBits As Integer,
                           ByVal stopBits As StopBits, ByVal readTimeout As Integer, ByVal handshake As Handshake)
        Serial_Close()
        porta = New SerialPort(com, baud, parity, dataBits, stopBits)
        porta.ReadTimeout = readTimeout
        porta.WriteTimeout = readTimeout
        porta.Handshake = handshake
        porta.Open()
    End Sub

    Public Function Serial_isOpen() As Boolean
        Return porta IsNot Nothing AndAlso porta.IsOpen
    End Function

    Public Sub Serial_Close()
        If Serial_isOpen() Then porta.Close()
    End Sub

    ' Sends a request and gathers the reply until lunghezza() says it is whole or ms pass.
    ' A closed port is first reopened with the settings of the last Serial_Open.
    Friend Function Scambia(ByVal richiesta() As Byte, ByVal ms As Integer, ByVal lunghezza As Func(Of List(Of Byte), Integer)) As Byte()
        If porta Is Nothing Then Return New Byte() {}
        If Not porta.IsOpen Then porta.Open()
        porta.DiscardInBuffer()
        porta.Write(richiesta, 0, richiesta.Length)
        Dim ricevuti As New List(Of Byte)
        Dim tempo As Stopwatch = Stopwatch.StartNew()
        Do While tempo.ElapsedMilliseconds < ms AndAlso ricevuti.Count < lunghezza(ricevuti)
            If porta.BytesToRead > 0 Then
                Dim buf(porta.BytesToRead - 1) As Byte
                ricevuti.AddRange(buf.Take(porta.Read(buf, 0, buf.Length)))
            Else
                Threading.Thread.Sleep(2)
            End If
        Loop
        Return ricevuti.ToArray()
    End Function

End Class
