' Enumerates three image formats, Gif, Jpeg and Bmp, numbered 0 to 2.
Namespace PieChart
Public Enum imageFormat
    Gif = 0
    Jpeg = 1
    Bmp = 2
End Enum

End Namespace
