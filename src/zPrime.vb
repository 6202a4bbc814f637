Partial Module zPrime

    'Every prime up to BIGGESTALLOWABLEPRIME (1,000,500): 78,537 primes, the last 1,000,457.
    Public primes() As Long

    Public Function IsPrime(ByVal nTest As Long)
        'This function will reject the tests quite quickly. It essentially rejects numbers that fail 
        'and accepts only those that pass all tests.
        If nTest < 2 Then Return False
        If nTest < 4 Then Return True

        For i As Long = 0 To MAXPRIMES 'the upper index of the prime table
            ' Trial division stops once the prime squared exceeds nTest, since any composite has a
            ' factor no larger than its square root. For 49, 7^2 = 49 is not greater, so 7 is
            ' still tried.
            If primes(i) ^ 2 > nTest Then Exit For
            If nTest Mod primes(i) = 0 Then Return False
        Next i

        Return True
    End Function

    ''' <summary>
    ''' Finds the prime factors of the number held in nFactors(0).
    ''' </summary>
    ''' <param name="nFactors"></param>
    ''' <remarks></remarks>
    Public Sub PrimeFactors(ByRef nFactors() As Long, ByRef numberOfFactors As Short)

        '1. Description:
        'Find all the prime factors of a positive whole number (up to 12 digit decimal).

        '2. Code:

        'The Subroutine "PrimeFactors" finds all the prime factors of given number.
        'Result is stored in the array provided.

        'Array to store the prime factors
        Dim i As Long

        ' Slot 0 holds the input and is kept.
        For i = 1 To 1000
            nFactors(i) = 0
        Next i

        Dim t As Long = nFactors(0)
        Dim pc As Long = 1
        Dim flag As Boolean

        'Divide out each prime in turn
        For i = 0 To primes.Length - 1
            'Check if primes(i) is a factor
            flag = t Mod primes(i) = 0
            'If yes then add to array untill its no longer an multiple
            Do While flag
                t = t / primes(i)
                nFactors(pc) = primes(i)
                pc += 1
                ' Once t is below the current prime, no later prime can divide it. For 12: t goes
                ' 6, 3, then 1 after dividing by 3, giving 2, 2, 3.
                flag = t < primes(i)
                If flag Then Exit For
                flag = t Mod primes(i) = 0
            Loop
        Next
        'If the remaining values in t is greater than the largest prime
        'then add the remaining values also to the array
        'Else increament the value of prime conter
        If t > primes(primes.Length - 1) Then
            nFactors(pc) = t
            numberOfFactors = pc
        Else
            ' pc sits one past the last stored factor.
            numberOfFactors = pc - 1 'Exclude zero.
        End If
    End Sub

End Module
