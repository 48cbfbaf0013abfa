''' <summary>
''' Reads and writes single key=value entries in INI-style text files, rereading the file on each
''' call and rewriting it whole on each write. trovaChiave either finds the key inside a section
''' that trovaSezione located, or returns where that section ends as a negative number, which
''' INI_SCRIVI uses to insert the new line there. A missing file, section or key makes INI_LEGGI
''' give the caller's default, while INI_SCRIVI creates whatever is missing.
''' </summary>
Public Class clsINI

    Private Shared Function trovaSezione(ByVal righe As List(Of String), ByVal sezione As String) As Integer
        For i As Integer = 0 To righe.Count - 1
            If String.Equals(righe(i).Trim(), "[" & sezione & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ' Restituisce l'indice della riga della chiave nella sezione che inizia a inizio, oppure -(fine sezione) - 1
    Private Shared Function trovaChiave(ByVal righe As List(Of String), ByVal inizio As Integer, ByVal chiave As String) As Integer
        Dim i As Integer = inizio + 1
        Do While i < righe.Count AndAlso Not righe(i).Trim().StartsWith("[")
            Dim p As Integer = righe(i).IndexOf("=")
            ' A key line needs an "=" after at least one character; names are trimmed and compared
            ' ignoring case.
            If p > 0 AndAlso String.Equals(righe(i).Substring(0, p).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then Return i
            i += 1
        Loop
        Return -i - 1
    End Function

    Public Shared Function INI_LEGGI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal predefinito As String) As String
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Return predefinito
        Dim righe As New List(Of String)(IO.File.ReadAllLines(file))
        Dim s As Integer = trovaSezione(righe, sezione)
        If s < 0 Then Return predefinito
        Dim k As Integer = trovaChiave(righe, s, chiave)
        If k < 0 Then Return predefinito
        Return righe(k).Substring(righe(k).IndexOf("=") + 1).Trim()
    End Function

    Public Shared Sub INI_SCRIVI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal valore As Object)
        Dim riga As String = chiave & "=" & Convert.ToString(valore, Globalization.CultureInfo.InvariantCulture)
        Dim cartella As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(file))
        IO.Directory.CreateDirectory(cartella)
        Dim righe As New List(Of String)
        If IO.File.Exists(file) Then righe.AddRange(IO.File.ReadAllLines(file))
        Dim s As Integer = trovaSezione(righe, sezione)
        If s < 0 Then
            righe.Add("[" & sezione & "]")
            righe.Add(riga)
        Else
            Dim k As Integer = trovaChiave(righe, s, chiave)
            If k >= 0 Then
                righe(k) = riga
            Else
                Dim fine As Integer = -k - 1
                ' Steps back over trailing blank lines, never above the line after the header, so
                ' the key lands after the last entry and blank separators stay in place.
                Do While fine > s + 1 AndAlso righe(fine - 1).Trim() = ""
                    fine -= 1
                Loop
                righe.Insert(fine, riga)
            End If
        End If
        IO.File.WriteAllLines(file, righe)
    End Sub

End Class
