<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks start-up: the main window shows and holds each sub-window, and the shared prime table
''' runs from 2 to 1,000,457 with MAXPRIMES as its last index. The assembly attribute turns off
''' parallel test runs, so forms and shared state are used by one test at a time.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowStartsWithEveryWindow()
        Using main As New Form1
            main.Show()
            Application.DoEvents()
            Assert.True(main.Visible)
            For Each window As Form In {main.frmPR, main.frmRT, main.frmBT_Pascal, main.frmEN_PEMDAS, main.frmGL,
                    main.frmNT_Divisibility, main.frmPDF_FractionOperations, main.frmPDF_ConversionTable, main.frmGlossary, main.frmCredits}
                Assert.NotNull(window)
            Next
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PrimeTableHoldsEveryPrimeUpToTheLimit()
        ' Index 0 holds 2 and the last index is MAXPRIMES, so the length is MAXPRIMES + 1.
        Assert.Equal(CInt(MAXPRIMES) + 1, zPrime.primes.Length)
        Assert.Equal(2L, zPrime.primes(0))
        Assert.Equal(1000457L, zPrime.primes(MAXPRIMES))
        Assert.False(zPrime.IsPrime(1))
        Assert.True(zPrime.IsPrime(2))
        ' 49 is 7 squared, so it has no factor 2, 3 or 5.
        Assert.False(zPrime.IsPrime(49))
        Assert.True(zPrime.IsPrime(1000003))
        ' The square of the last prime is composite only if the loop reaches the last index.
        Assert.False(zPrime.IsPrime(1000457L * 1000457L))
    End Sub
End Class
