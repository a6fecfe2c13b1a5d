Partial Module iBTMEXMod

    ''' <summary>
    ''' A hand-entered iButton code (serial and family) completed with its CRC8 in front, as the
    ''' profile editors store it; the converter (tpConvert2.DiaProgress) holds the routine.
    ''' </summary>
    Public Function tpCompleteiButton(ByVal iB As String) As String
        Using dia As New tpConvert2.DiaProgress
            Return dia.tpCompleteiButton(iB)
        End Using
    End Function

End Module
