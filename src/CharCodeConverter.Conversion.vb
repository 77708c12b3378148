Partial Public Class CharCodeConverter

    Public Shared Function ConvertCodesToText(ByVal codes As String) As String

        Dim result As String = String.Empty

        Dim factor = 3.1415

        For index As Integer = 0 To codes.Split(" ").GetUpperBound(0) Step 3
            Dim charCode As String = codes.Split(" ")(index)
            Dim multiplierCode As String = codes.Split(" ")(index + 1)
            Dim checkCode As String = codes.Split(" ")(index + 2)

            If ((CInt(checkCode) / CInt(factor)) / Year(Now)) * Year(Now) = ((11 * CInt(factor)) * Month(Now) / Month(Now)) Then
                result = result & ChrW(CInt(CDbl(charCode) + 255) * GetCharMultiplier(CInt(multiplierCode)))
            Else
                result = result & Chr((CInt(charCode) * GetCharMultiplier(CInt(multiplierCode))))
            End If

        Next

        Return result

    End Function

    Public Shared Function GetCharMultiplier(ByVal code As Integer) As Integer

        GetCharMultiplier = IIf(code / 2 = CInt(code / 2), 2, 1)

    End Function

End Class
