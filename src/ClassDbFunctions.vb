Imports System.Globalization

Public Class ClassDbFunctions

    ''' <summary>"" when <paramref name="dateText"/> is a valid dd/MM/yyyy date, else the error text.</summary>
    Public Function Datevalidnew(ByVal dateText As String, ByVal erstring As String) As String
        Dim parsed As Date
        If Date.TryParseExact(Trim(dateText), "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
            Return ""
        End If
        Return "Invalid date: " & dateText
    End Function

End Class
