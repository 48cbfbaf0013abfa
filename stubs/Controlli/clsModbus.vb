' Stand-in for the Controlli library's Modbus RTU master, which can't be had: functions 03, 06
' and 16 with CRC-16, written from the calls the wizard makes. A failed call returns an empty array.
Public Class clsModbus

    Private seriale As clsSeriale
    Public nRetry As Integer = 1
    Public Timeout As Integer = 1000
    Public Address As Integer = 1

    Public Sub Modbus_setSerial(ByVal s As clsSeriale)
        seriale = s
    End Sub

    Public Shared Function CRC16(ByVal dati As IList(Of Byte), ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor dati(i)
            For b As Integer = 1 To 8
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc >>= 1
                End If
            Next
        Next
        Return crc
    End Function

    Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
        Dim r() As Byte = Richiesta(3, New Integer() {start, count}, Nothing)
        If r.Length <> 5 + 2 * count OrElse r(2) <> 2 * count Then Return New Integer() {}
        Dim valori(count - 1) As Integer
        For i As Integer = 0 To count - 1
            valori(i) = r(3 + 2 * i) * 256 + r(4 + 2 * i)
        Next
        Return valori
    End Function

    Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Integer()
        Return Eco(Richiesta(6, New Integer() {register, value}, Nothing))
    End Function

    Public Function Write_Multiple_Register(ByVal start As Integer, ByVal count As Integer, ByVal values() As Integer) As Integer()
        Dim dati As New List(Of Byte) From {CByte(2 * count)}
        For i As Integer = 0 To count - 1
            dati.Add(CByte((values(i) >> 8) And 255))
            dati.Add(CByte(values(i) And 255))
        Next
        Return Eco(Richiesta(16, New Integer() {start, count}, dati))
    End Function

    Private Function Eco(ByVal r() As Byte) As Integer()
        If r.Length <> 8 Then Return New Integer() {}
        Return New Integer() {r(2) * 256 + r(3), r(4) * 256 + r(5)}
    End Function

    ' Frames the request, tries it up to nRetry times and gives the reply that passes the
    ' address, function and CRC checks, or an empty array.
    Private Function Richiesta(ByVal funzione As Integer, ByVal parole() As Integer, ByVal dati As List(Of Byte)) As Byte()
        Dim req As New List(Of Byte) From {CByte(Address And 255), CByte(funzione)}
        For Each p As Integer In parole
            req.Add(CByte((p >> 8) And 255))
            req.Add(CByte(p And 255))
        Next
        If dati IsNot Nothing Then req.AddRange(dati)
        Dim crc As Integer = CRC16(req, req.Count)
        req.Add(CByte(crc And 255))
        req.Add(CByte(crc >> 8))
        Dim lunghezza As Func(Of List(Of Byte), Integer) =
            Function(r)
                If r.Count >= 2 AndAlso (r(1) And &H80) <> 0 Then Return 5
                If funzione = 3 Then Return If(r.Count >= 3, 5 + r(2), 3)
                Return 8
            End Function
        For t As Integer = 1 To Math.Max(1, nRetry)
            Try
                Dim r() As Byte = seriale.Scambia(req.ToArray(), Timeout, lunghezza)
                If r.Length >= 5 AndAlso r(0) = req(0) AndAlso r(1) = funzione AndAlso
                   CRC16(r, r.Length - 2) = r(r.Length - 2) + r(r.Length - 1) * 256 Then Return r
            Catch ex As Exception
            End Try
        Next
        Return New Byte() {}
    End Function

End Class
