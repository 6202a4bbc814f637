<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblParametricEquations As System.Windows.Forms.Label
    Friend WithEvents lblSlope As System.Windows.Forms.Label
    Friend WithEvents lblMonomial As System.Windows.Forms.Label
    Friend WithEvents lblTrinomial As System.Windows.Forms.Label
    Friend WithEvents lblPolynomial As System.Windows.Forms.Label
    Friend WithEvents lblPresentValue As System.Windows.Forms.Label
    Friend WithEvents lblTransverseAxis As System.Windows.Forms.Label
    Friend WithEvents lblSkewness As System.Windows.Forms.Label
    Friend WithEvents lblPercentile As System.Windows.Forms.Label
    Friend WithEvents lblOddFunction As System.Windows.Forms.Label
    Friend WithEvents lblQuartile As System.Windows.Forms.Label
    Friend WithEvents lblRangeFunction As System.Windows.Forms.Label
    Friend WithEvents lblRangeStatistical As System.Windows.Forms.Label
    Friend WithEvents lblNaturalLog As System.Windows.Forms.Label
    Friend WithEvents lblTangentToACurve As System.Windows.Forms.Label
    Friend WithEvents lblMonteCarlo As System.Windows.Forms.Label
    Friend WithEvents lblQuadraticEquation As System.Windows.Forms.Label
    Friend WithEvents lblVector As System.Windows.Forms.Label
    Friend WithEvents lblPythagoreanMeans As System.Windows.Forms.Label
    Friend WithEvents lblScientificNotation As System.Windows.Forms.Label
    Friend WithEvents lblSystemOfEquations As System.Windows.Forms.Label
    Friend WithEvents lblOneToOneFunction As System.Windows.Forms.Label
    Friend WithEvents lblPolarCoordinates As System.Windows.Forms.Label
    Friend WithEvents lblRectangularCoordinates As System.Windows.Forms.Label
    Friend WithEvents lblRationalFunction As System.Windows.Forms.Label
    Friend WithEvents lblSequence As System.Windows.Forms.Label
    Friend WithEvents lblSeries As System.Windows.Forms.Label
    Friend WithEvents lblPrimeFactorization As System.Windows.Forms.Label
    Friend WithEvents lblPseudoRandom As System.Windows.Forms.Label
    Friend WithEvents lblPrimeNumber As System.Windows.Forms.Label
    Friend WithEvents lblTheoreticalProbability As System.Windows.Forms.Label
    Friend WithEvents lblProbabilityDistribution As System.Windows.Forms.Label
    Friend WithEvents lblSyntheticDivision As System.Windows.Forms.Label
    Friend WithEvents lblModuloArithmetic As System.Windows.Forms.Label
    Friend WithEvents lblMatrix As System.Windows.Forms.Label
    Friend WithEvents lblSubstitution As System.Windows.Forms.Label
    Friend WithEvents lblParallel As System.Windows.Forms.Label
    Friend WithEvents lblPerpendicular As System.Windows.Forms.Label
    Friend WithEvents lblPEMDAS As System.Windows.Forms.Label
    Friend WithEvents lblParabola As System.Windows.Forms.Label
    Friend WithEvents lblRegion As System.Windows.Forms.Label
    Friend WithEvents lblScalar As System.Windows.Forms.Label
    Friend WithEvents lblPermutation As System.Windows.Forms.Label
    Friend WithEvents lblMinorAxis As System.Windows.Forms.Label
    Friend WithEvents lblProbability As System.Windows.Forms.Label
    Friend WithEvents lblMajorAxis As System.Windows.Forms.Label
    Friend WithEvents lblRadius As System.Windows.Forms.Label
    Friend WithEvents lblSymmetry As System.Windows.Forms.Label
    Friend WithEvents lblSkewLines As System.Windows.Forms.Label
    Friend WithEvents lblMean As System.Windows.Forms.Label
    Friend WithEvents lblMedian As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents lblPoint As System.Windows.Forms.Label
    Friend WithEvents lblMeasures As System.Windows.Forms.Label
    Friend WithEvents lblRatio As System.Windows.Forms.Label
    Friend WithEvents lblTranslation As System.Windows.Forms.Label
    Friend WithEvents lblTransformation As System.Windows.Forms.Label
    Friend WithEvents lblRotation As System.Windows.Forms.Label
    Friend WithEvents lblReflection As System.Windows.Forms.Label
    Friend WithEvents lblParameter As System.Windows.Forms.Label
    Friend WithEvents lblPrincipalRoot As System.Windows.Forms.Label
    Friend WithEvents lblMagnitude As System.Windows.Forms.Label
    Friend WithEvents lblVertex As System.Windows.Forms.Label
    Friend WithEvents lblSquareRoot As System.Windows.Forms.Label
    Friend WithEvents lblRootFunction As System.Windows.Forms.Label
    Friend WithEvents lblTrancendentalNumber As System.Windows.Forms.Label
    Friend WithEvents lblRationalNumber As System.Windows.Forms.Label
    Friend WithEvents lblRealNumber As System.Windows.Forms.Label
    Friend WithEvents lblWholeNumber As System.Windows.Forms.Label
    Friend WithEvents lblNaturalNumber As System.Windows.Forms.Label
    Friend WithEvents lblPhi As System.Windows.Forms.Label
    Friend WithEvents lblPi As System.Windows.Forms.Label
    Friend WithEvents lblStandardForm As System.Windows.Forms.Label
    Friend WithEvents lblSlopeIntecept As System.Windows.Forms.Label
    Friend WithEvents lblPointSlope As System.Windows.Forms.Label
    Friend WithEvents lblSine As System.Windows.Forms.Label
    Friend WithEvents lblTangent As System.Windows.Forms.Label
    Friend WithEvents lblTrigonometry As System.Windows.Forms.Label
    Friend WithEvents lblTheorem As System.Windows.Forms.Label
    Friend WithEvents lblQuadraticFunction As System.Windows.Forms.Label
    Friend WithEvents rtbDefinition As System.Windows.Forms.RichTextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSphericalCoordinates As System.Windows.Forms.Label
    Friend WithEvents lblSpiral As System.Windows.Forms.Label
    Friend WithEvents lblRose As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblQuintile As System.Windows.Forms.Label
    Friend WithEvents lblTrochoid As System.Windows.Forms.Label
    Friend WithEvents lblSinusoidalSpiral As System.Windows.Forms.Label
    Friend WithEvents lblOvalsOfCassini As System.Windows.Forms.Label
    Friend WithEvents lblWitchOfAgnesi As System.Windows.Forms.Label
    Friend WithEvents lblTractrix As System.Windows.Forms.Label
    Friend WithEvents lblQuadrant As System.Windows.Forms.Label
    Friend WithEvents lblPedalCurve As System.Windows.Forms.Label
    Friend WithEvents lblOctant As System.Windows.Forms.Label
    Friend WithEvents lblNormalDistribution As System.Windows.Forms.Label
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents lblOrthogonal As System.Windows.Forms.Label
    Friend WithEvents lblOdds As System.Windows.Forms.Label
    Friend WithEvents lblNephroid As System.Windows.Forms.Label
    Friend WithEvents lblRightAngle As System.Windows.Forms.Label
    Friend WithEvents lblOrdinate As System.Windows.Forms.Label
    Friend WithEvents lblUndefinedSlope As System.Windows.Forms.Label
    Friend WithEvents lblNumerator As System.Windows.Forms.Label
    Friend WithEvents lblSubtrahend As System.Windows.Forms.Label
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents lblQuotient As System.Windows.Forms.Label
    Friend WithEvents lblRadical As System.Windows.Forms.Label
    Friend WithEvents lblProperFraction As System.Windows.Forms.Label
    Friend WithEvents lblMinuend As System.Windows.Forms.Label
    Friend WithEvents lblMixedNumber As System.Windows.Forms.Label
    Friend WithEvents lblMultiplicand As System.Windows.Forms.Label
    Friend WithEvents lblMultiplier As System.Windows.Forms.Label
    Friend WithEvents lblNegativeNumber As System.Windows.Forms.Label
    Friend WithEvents lblPositiveNumber As System.Windows.Forms.Label
    Friend WithEvents lblProportion As System.Windows.Forms.Label
    Friend WithEvents lblReciprocal As System.Windows.Forms.Label
    Friend WithEvents lblRounding As System.Windows.Forms.Label
    Friend WithEvents lblSimilarTerms As System.Windows.Forms.Label
    Friend WithEvents lblSimultaneousEquations As System.Windows.Forms.Label
    Friend WithEvents lblSurd As System.Windows.Forms.Label
    Friend WithEvents lblTerm As System.Windows.Forms.Label
    Friend WithEvents lblUnlikeTerms As System.Windows.Forms.Label
    Friend WithEvents lblVariable As System.Windows.Forms.Label
    Friend WithEvents lblYaxis As System.Windows.Forms.Label
    Friend WithEvents lblXaxis As System.Windows.Forms.Label
    Friend WithEvents lblZaxis As System.Windows.Forms.Label
    Friend WithEvents lblMidpoint As System.Windows.Forms.Label
    Friend WithEvents lblOrderOfOperations As System.Windows.Forms.Label
    Friend WithEvents lblPartialFractions As System.Windows.Forms.Label
    Friend WithEvents lblPythagoreanTheorem As System.Windows.Forms.Label
    Friend WithEvents lblRemainderTheorem As System.Windows.Forms.Label
    Friend WithEvents lblStretch As System.Windows.Forms.Label
    Friend WithEvents lblSummationNotation As System.Windows.Forms.Label
    Friend WithEvents lblProductNotation As System.Windows.Forms.Label
    Friend WithEvents lblVerticalLineTest As System.Windows.Forms.Label
    Friend WithEvents lblPrecision As System.Windows.Forms.Label
    Friend WithEvents lblSimpleInterest As System.Windows.Forms.Label
    Friend WithEvents lblPreImage As System.Windows.Forms.Label
    Friend WithEvents lblPoissonDistribution As System.Windows.Forms.Label
    Friend WithEvents lblUniformDistribution As System.Windows.Forms.Label
    Friend WithEvents lblOrthonormal As System.Windows.Forms.Label
    Friend WithEvents lblPrincipal As System.Windows.Forms.Label
    Friend WithEvents lblRoulette As System.Windows.Forms.Label
    Friend WithEvents lblTrisectrix As System.Windows.Forms.Label
    Friend WithEvents lblRiemannZetaFunction As System.Windows.Forms.Label
    Friend WithEvents lblZero As System.Windows.Forms.Label
    Friend WithEvents lblMultiplicity As System.Windows.Forms.Label
    Friend WithEvents lblRecursiveFormula As System.Windows.Forms.Label
    Friend WithEvents lblSeed As System.Windows.Forms.Label
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents lblPeriodicFunction As System.Windows.Forms.Label
End Class
