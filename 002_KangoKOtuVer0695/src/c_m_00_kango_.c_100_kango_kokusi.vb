Partial Module c_m_00_kango_
    ''' <summary>
    ''' The question table of the 100th exam. The sources hold none of its questions, so every
    ''' number is one that the table does not hold, and every com gets "?".
    ''' </summary>
    Public Function c_100_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        c_100_kango_kokusi = "?"
    End Function
End Module
