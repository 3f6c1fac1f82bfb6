''' <summary>
''' Holds two shared strings that any code in the assembly can read or write.
''' </summary>
Module Module1
    '加密信息
    Public strEncrypt As String

    ''' <summary>
    ''' Stays Nothing until some code assigns it, so readers must allow for that.
    ''' </summary>
    Public strDialog As String

End Module
