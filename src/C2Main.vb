Module C2Main
    ''' <summary>
    ''' The energy unit kept in CFG.Display, as radEng1, radEng2 and radEng3 store it.
    ''' </summary>
    Public Enum DisplayType
        J_Per_g = 1
        Cal_Per_g = 2
        BTU_Per_pound = 3
    End Enum
End Module
