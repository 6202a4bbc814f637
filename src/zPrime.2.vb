Partial Module zPrime

    ''' <summary>
    ''' Fills primes when the module is first touched, before any form copies it: a sieve of
    ''' Eratosthenes keeps every prime up to BIGGESTALLOWABLEPRIME, indices 0 to MAXPRIMES.
    ''' </summary>
    Sub New()
        Dim composite(BIGGESTALLOWABLEPRIME) As Boolean
        Dim count As Long = 0
        ReDim primes(MAXPRIMES)
        For i As Long = 2 To BIGGESTALLOWABLEPRIME
            If Not composite(i) Then
                primes(count) = i
                count += 1
                For j As Long = i * i To BIGGESTALLOWABLEPRIME Step i
                    composite(j) = True
                Next j
            End If
        Next i
    End Sub

End Module
