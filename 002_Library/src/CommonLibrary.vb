Imports System.Text

''' <summary>
''' Shared helpers for the forms: number and date formatting, input checks, byte lengths in
''' Shift_JIS and the data file names. Callers reach the members unqualified through
''' Imports Library.
''' </summary>
Public Module CommonLibrary

    ''' <summary>Removes every comma.</summary>
    Public Function KillComma(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace(",", "")
    End Function

End Module
