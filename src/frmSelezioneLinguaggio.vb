''' <summary>
''' Language picker: the constructor preselects cult in cmbLingua, or the first entry when the code
''' is unknown, and OK stores the chosen code back in the public cult.
''' </summary>
Public Class frmSelezioneLinguaggio

    ' codici delle lingue nell'ordine delle voci di cmbLingua
    Private lingue() As String = {"en", "it"}
    Public cult As String

    Public Sub New(ByVal cult As String)
        InitializeComponent()
        Me.cult = cult
        cmbLingua.SelectedIndex = Math.Max(0, Array.IndexOf(lingue, cult))
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        cult = lingue(cmbLingua.SelectedIndex)
    End Sub

End Class
