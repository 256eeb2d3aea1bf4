Namespace Cyraren.Rotinas

    Module ModBase

        ''' <summary>
        ''' The number in the text of a SQL value, written in the current culture. An empty text
        ''' (a NULL) gives 0.
        ''' </summary>
        Public Function ValSQL(ByVal Texto As String) As Decimal
            If Texto = "" Then Return 0
            Return CDec(Texto)
        End Function

        ''' <summary>
        ''' The date in the text of a date column, written in the current culture. An empty text
        ''' (a NULL) gives an empty Date.
        ''' </summary>
        Public Function CVTextoData(ByVal Texto As String) As Date
            If Texto = "" Then Return Nothing
            Return CDate(Texto)
        End Function

    End Module

End Namespace
