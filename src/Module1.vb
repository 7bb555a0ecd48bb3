''' <summary>
''' Program-wide flags shared with the yes/no box WBMsgBx: LUP_VAR is True while the box waits for
''' an answer, YN_APP holds that answer (True for Yes).
''' </summary>
Module Module1
    Public LUP_VAR As Boolean
    Public YN_APP As Boolean
End Module
