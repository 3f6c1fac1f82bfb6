''' <summary>
''' Globals and helpers that the forms of 幼儿园管理系统 call unqualified.
''' </summary>
Public Module PublicModule

    ' == issue 3: data layer ==
    ' == issue 4: reports ==
    ' == issue 7: forms A-G ==
    ' == issue 8: forms J-R ==
    ' == issue 9: forms S-Z ==
    ' == issue 10: device ==

End Module
