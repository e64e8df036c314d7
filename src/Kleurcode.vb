''' <summary>
''' Turns integer digit values into System.Drawing colors, with one function per ring position. Each
''' function is a standalone Select Case lookup with no shared state, so callers may use them in any
''' order. Rings one and two share one table; ring three uses a shifted one.
''' </summary>
Module Kleurcode

    ''' <summary>
    ''' Maps 0 to 9 onto black, brown, red, orange, yellow, green, blue, violet, gray and white. Any
    ''' other value matches no case, so the default empty Color is returned.
    ''' </summary>
    Public Function kleurcodeRingEen(ByVal Ring1) As Color
        Select Case Ring1
            Case 0
                kleurcodeRingEen = Color.Black
            Case 1
                kleurcodeRingEen = Color.Brown
            Case 2
                kleurcodeRingEen = Color.Red
            Case 3
                kleurcodeRingEen = Color.Orange
            Case 4
                kleurcodeRingEen = Color.Yellow
            Case 5
                kleurcodeRingEen = Color.Green
            Case 6
                kleurcodeRingEen = Color.Blue
            Case 7
                kleurcodeRingEen = Color.Violet
            Case 8
                kleurcodeRingEen = Color.Gray
            Case 9
                kleurcodeRingEen = Color.White
        End Select
    End Function
    ''' <summary>
    ''' Holds a separate copy of the kleurcodeRingEen table, so editing one does not change the
    ''' other.
    ''' </summary>
    Function kleurcodeRingTwee(ByVal Ring2) As Color
        Select Case Ring2
            Case 0
                kleurcodeRingTwee = Color.Black
            Case 1
                kleurcodeRingTwee = Color.Brown
            Case 2
                kleurcodeRingTwee = Color.Red
            Case 3
                kleurcodeRingTwee = Color.Orange
            Case 4
                kleurcodeRingTwee = Color.Yellow
            Case 5
                kleurcodeRingTwee = Color.Green
            Case 6
                kleurcodeRingTwee = Color.Blue
            Case 7
                kleurcodeRingTwee = Color.Violet
            Case 8
                kleurcodeRingTwee = Color.Gray
            Case 9
                kleurcodeRingTwee = Color.White
        End Select

    End Function
    ''' <summary>
    ''' The table is shifted: 3 gives black and 10 gives violet, so 5 yields red, which
    ''' kleurcodeRingEen gives for 2. Values 1 and 2 give gray and white, and 0 or anything above 10
    ''' returns the empty Color.
    ''' </summary>
    Function kleurcodeRingDrie(ByVal Ring3) As Color
        Select Case Ring3
            Case 1
                kleurcodeRingDrie = Color.Gray
            Case 2
                kleurcodeRingDrie = Color.White
            Case 3
                kleurcodeRingDrie = Color.Black
            Case 4
                kleurcodeRingDrie = Color.Brown
            Case 5
                kleurcodeRingDrie = Color.Red
            Case 6
                kleurcodeRingDrie = Color.Orange
            Case 7
                kleurcodeRingDrie = Color.Yellow
            Case 8
                kleurcodeRingDrie = Color.Green
            Case 9
                kleurcodeRingDrie = Color.Blue
            Case 10
                kleurcodeRingDrie = Color.Violet

        End Select
    End Function
End Module
