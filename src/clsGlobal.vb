''' <summary>
''' Register of the open windows by name, shared by the whole program, so that each window is
''' shown only once.
''' </summary>
Public Class clsGlobal

    Private Shared OffeneFormulare As New List(Of String)

    'Prüfen ob ein Formular dieses Namens geöffnet ist
    Public Shared Function FormularOffen(ByVal FormName As String) As Boolean
        Return OffeneFormulare.Contains(FormName)
    End Function

    'Formular als geöffnet eintragen
    Public Shared Sub FormularOeffnen(ByVal FormName As String)
        OffeneFormulare.Add(FormName)
    End Sub

    'Formular als geschlossen austragen
    Public Shared Sub FormSchliessen(ByVal FormName As String)
        OffeneFormulare.Remove(FormName)
    End Sub

End Class
