''' <summary>
''' Module-wide limits, tolerances and one shared display colour, read by name from anywhere in the
''' program.
''' </summary>
Module zGlobalConstants
    ''' <summary>
    ''' Same value, 1000000, as BIGGESTPRIMEINTABLE and DENOM_LIMIT.
    ''' </summary>
    Public Const MAXINDEX As Long = 1000000
    Public Const MAXFACTORS As Short = 1000
    ''' <summary>
    ''' Ten times MAXFACTORS, so 10000.
    ''' </summary>
    Public Const MAXTOTALFACTORS As Long = 10 * MAXFACTORS
    ''' <summary>
    ''' Half of MAXFACTORS.
    ''' </summary>
    Public Const MAXPOSSIBLEFACTORS As Short = 500
    Public Const MAXVALUES As Short = 20
    Public Const MAXDEGREE As Short = 12
    ''' <summary>
    ''' Equals BIGGESTALLOWABLEPRIME squared: 1000500 * 1000500 = 1001000250000.
    ''' </summary>
    Public Const LARGEST_N As Long = 1001000250000
    ''' <summary>
    ''' At 0.00000001 this is 5000 times smaller than TOLERANCE.
    ''' </summary>
    Public Const ALMOSTZERO As Double = 0.00000001
    '  https://primes.utm.edu/howmany.html#table
    Public Const MAXPRIMES As Long = 78536
    Public Const MAXTWINPRIMES As Long = 8172
    ''' <summary>
    ''' This is 500 above BIGGESTPRIMEINTABLE.
    ''' </summary>
    Public Const BIGGESTALLOWABLEPRIME As Long = 1000500
    Public Const BIGGESTPRIMEINTABLE As Long = 1000000
    Public Const SQUAREROOT_TESTMAX_DENOMINATOR As Short = 1000
    Public Const TOLERANCE As Double = 0.00005
    ''' <summary>
    ''' Works out to 0.0000005, a hundred times smaller than TOLERANCE.
    ''' </summary>
    Public Const SMALLTOLERANCE As Double = 0.0005 / 1000
    Public Const FIND_Y_MAXDIGITS As Short = 12
    Public Const DENOM_LIMIT As Long = 1000000
    ''' <summary>
    ''' Declared as a field rather than a Const, so code can reassign it at run time, and every
    ''' later read anywhere sees the new colour.
    ''' </summary>
    Public buttonHighlightForeColor As System.Drawing.Color = System.Drawing.Color.Magenta


End Module
