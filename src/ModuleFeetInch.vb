Module ModuleFeetInch
    '' ######################################################################################################################
    '' ######################################################################################################################
    ''                                                                                                           FEET AND INCHES
    '' ######################################################################################################################
    '' ######################################################################################################################
    Public Function fncReadFeetInch(ByVal strEntry As String, ByRef dblInches As Double) As Boolean
        ' Reads feet, inches and a fraction of an inch into inches, each part optional: 5' 6 1/2",
        ' 6 1/2", 3/8" or 12.5, where a plain number is inches. An entry that can't be read, or a
        ' fraction with a zero denominator, returns False and leaves dblInches as it was.
        Dim objParts As System.Text.RegularExpressions.Match
        objParts = System.Text.RegularExpressions.Regex.Match(strEntry, _
            "^\s*(?:(\d*\.?\d+)\s*')?\s*(\d*\.?\d+(?=\s|""|$))?\s*(?:(\d+)\s*/\s*(\d+))?\s*""?\s*$")
        If Not objParts.Success Then Return False
        If objParts.Groups(1).Value = "" And objParts.Groups(2).Value = "" And objParts.Groups(3).Value = "" Then Return False
        If objParts.Groups(3).Value <> "" And Val(objParts.Groups(4).Value) = 0 Then Return False

        dblInches = Val(objParts.Groups(1).Value) * 12 + Val(objParts.Groups(2).Value)
        If objParts.Groups(3).Value <> "" Then dblInches += Val(objParts.Groups(3).Value) / Val(objParts.Groups(4).Value)
        Return True
    End Function

    Public Function fncFormatFeetInch(ByVal dblInches As Double, ByVal intRound As Integer) As String
        ' Shows inches as feet, inches and a reduced fraction, rounded to the nearest 1/intRound
        ' inch: 109.875 gives 9' 1 7/8", 40 gives 3' 4" and 1/3 gives 5/16" when intRound is 16.
        Dim lngSteps As Long = Math.Round(Math.Abs(dblInches) * intRound)
        Dim lngFeet As Long = lngSteps \ (12 * intRound)
        Dim lngInches As Long = (lngSteps Mod (12 * intRound)) \ intRound
        Dim lngNumerator As Long = lngSteps Mod intRound
        Dim lngDivisor As Long = intRound
        Dim lngRest As Long = lngNumerator
        Dim strResult As String = ""

        ' Euclid's algorithm leaves the greatest common divisor of intRound and lngNumerator in
        ' lngDivisor.
        Do While lngRest <> 0
            Dim lngNextRest As Long = lngDivisor Mod lngRest
            lngDivisor = lngRest
            lngRest = lngNextRest
        Loop

        If dblInches < 0 And lngSteps <> 0 Then strResult = "-"
        If lngFeet <> 0 Then strResult &= lngFeet & "' "
        If lngInches <> 0 Or lngNumerator = 0 Then strResult &= lngInches & " "
        If lngNumerator <> 0 Then strResult &= (lngNumerator \ lngDivisor) & "/" & (intRound \ lngDivisor)
        Return strResult.TrimEnd() & """"
    End Function

End Module
