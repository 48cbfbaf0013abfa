''' <summary>
''' Message box: tipo 2 shows OK and Annulla, while any other tipo hides Annulla, moves OK into its
''' place and maps Esc to OK; the form is centred on the given area.
''' </summary>
Public Class frmVisualizzaMessaggio

    ' tipo 1: messaggio con OK; tipo 2: conferma con OK e Annulla
    Public Sub New(ByVal tipo As Integer, ByVal testo As String, ByVal posizione As Point, ByVal dimensione As Size)
        InitializeComponent()
        txtMessaggio.Text = testo
        If tipo <> 2 Then
            btnAnnulla.Visible = False
            btnOK.Left = btnAnnulla.Left
            Me.CancelButton = btnOK
        End If
        Me.Location = New Point(posizione.X + (dimensione.Width - Me.Width) \ 2, posizione.Y + (dimensione.Height - Me.Height) \ 2)
    End Sub

End Class
