''' <summary>
''' Replaces the first $ with a space and removes all commas: "$1,200" becomes " 1200".
''' </summary>
Module Formatting

    Public Function Strip_Char(ByVal hld_str As String) As String

        Dim dol As Long

        dol = InStr(hld_str, "$")
        If dol > 0 Then Mid$(hld_str, dol) = " "

        hld_str = Replace(hld_str, ",", "")

        Strip_Char = hld_str

    End Function

End Module
