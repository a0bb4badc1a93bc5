''' <summary>
''' Helpers for checking hex text, converting between character strings and two-digit hex strings,
''' and padding text to 20 characters. StrByte2StrHex turns each character into two digits through
''' Hex2, and StrHex2StrByte reverses this, pair by pair, through StrHex2Byte.
''' </summary>
Module KimLib01

    Function ChkValHex(strNum As String, lngLen As Integer) As Boolean
        Dim bytI As Integer
        Dim strC As String

        ' Leaving early returns the default False. A wrong length, lowercase letters or any other
        ' character fail.
        If Len(strNum) <> lngLen Then Exit Function
        For bytI = 1 To lngLen
            strC = Mid(strNum, bytI, 1)
            If strC >= "0" And strC <= "9" Then
                GoTo LOOP1
            End If
            If strC >= "A" And strC <= "F" Then
                GoTo LOOP1
            End If
            Exit Function
LOOP1:
        Next
        ChkValHex = True
    End Function

    Function Hex2(ByRef bytB As Byte) As String
        Dim strA As String

        strA = Hex(bytB)
        ' Pads single-digit results, so 10 gives "A" and then "0A".
        Do While Len(strA) < 2
            strA = "0" + strA
        Loop
        Hex2 = strA
    End Function

    Function StrByte2StrHex(ByRef sStrByte As String) As String
        Dim nInd As Short
        Dim sStrHex As String

        sStrHex = ""
        For nInd = 1 To Len(sStrByte)
            ' Each character adds two digits, so "AB" becomes "4142".
            sStrHex = sStrHex + Hex2(Asc(Mid(sStrByte, nInd, 1)))
        Next
        StrByte2StrHex = sStrHex
    End Function

    Function StrHex2Byte(ByRef sStrHex As String) As Byte
        ' Only the first two characters are read, so "41" gives &H41, which is 65.
        StrHex2Byte = Val("&H" + Mid(sStrHex, 1, 2))
    End Function

    Function StrHex2StrByte(ByRef sStrHex As String) As String
        Dim nInd As Short
        Dim sStrByte As String

        sStrByte = ""
        For nInd = 1 To Len(sStrHex) Step 2
            sStrByte = sStrByte + Chr(StrHex2Byte(Mid(sStrHex, nInd, 2)))
        Next
        StrHex2StrByte = sStrByte
    End Function

    Public Function StringLen20(ByRef StrString As String) As String
        ' Because StrString is ByRef, the caller's variable is padded as well, so "abc" gains 17
        ' spaces. Text longer than 20 is cut by Left without changing the variable.
        Do Until Len(StrString) >= 20
            StrString = StrString + " "
        Loop
        StringLen20 = Left(StrString, 20)
    End Function

End Module
