''' <summary>
''' How often the title has been flashed; the form controls start it again (0) when they load.
''' </summary>
Module modTitleFlash
    Public mintCount As Integer
End Module
