''' <summary>
''' The boot picture that Common_750.WritePicture sends to the controller, row by row. The art is
''' not here: a blank placeholder of 2048 + 2048 bytes (the two flash pages it fills).
''' </summary>
Module PicDefine
    Public PicData(63, 63) As Byte
End Module
