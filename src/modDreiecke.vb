''' <summary>
''' Values that frmDreiecke and frmColor share.
''' </summary>
Module modDreiecke

    ''' <summary>
    ''' Code 1 to 17 of the element whose colour frmColor sets on OK; 0 when none is chosen.
    ''' </summary>
    Public iColor As Integer

    ''' <summary>
    ''' Line break inside the message texts.
    ''' </summary>
    Public Const eol As String = vbCrLf

End Module
