''' <summary>
''' Declares a private structure pairing a report field with the index of its matching column.
''' </summary>
Public Class Utility

    Private Structure FieldMatch
        Public grField As gregn6Lib.IGRField
        Public MatchColumnIndex As Integer
    End Structure

End Class
