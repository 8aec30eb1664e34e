''' <summary>
''' Helpers shared by the receive paths that touch no control.
''' </summary>
Module Common_Function

    ''' <summary>
    ''' True when a received frame's last byte equals the sum of its bytes from index 5 up to it,
    ''' mod 256, the rule every frame of the protocol follows.
    ''' </summary>
    Public Function Check_Sum_Cal(ByVal data() As Byte) As Boolean
        If data Is Nothing OrElse data.Length < 6 Then Return False
        Dim sum As Integer = 0
        For i = 5 To data.Length - 2
            sum += data(i)
        Next
        Return sum Mod 256 = data(data.Length - 1)
    End Function

End Module
