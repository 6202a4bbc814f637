Partial Class Glossary_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblParametricEquations = New System.Windows.Forms.Label()
        Me.lblSlope = New System.Windows.Forms.Label()
        Me.lblMonomial = New System.Windows.Forms.Label()
        Me.lblTrinomial = New System.Windows.Forms.Label()
        Me.lblPolynomial = New System.Windows.Forms.Label()
        Me.lblPresentValue = New System.Windows.Forms.Label()
        Me.lblTransverseAxis = New System.Windows.Forms.Label()
        Me.lblSkewness = New System.Windows.Forms.Label()
        Me.lblPercentile = New System.Windows.Forms.Label()
        Me.lblOddFunction = New System.Windows.Forms.Label()
        Me.lblQuartile = New System.Windows.Forms.Label()
        Me.lblRangeFunction = New System.Windows.Forms.Label()
        Me.lblRangeStatistical = New System.Windows.Forms.Label()
        Me.lblNaturalLog = New System.Windows.Forms.Label()
        Me.lblTangentToACurve = New System.Windows.Forms.Label()
        Me.lblMonteCarlo = New System.Windows.Forms.Label()
        Me.lblQuadraticEquation = New System.Windows.Forms.Label()
        Me.lblVector = New System.Windows.Forms.Label()
        Me.lblPythagoreanMeans = New System.Windows.Forms.Label()
        Me.lblScientificNotation = New System.Windows.Forms.Label()
        Me.lblSystemOfEquations = New System.Windows.Forms.Label()
        Me.lblOneToOneFunction = New System.Windows.Forms.Label()
        Me.lblPolarCoordinates = New System.Windows.Forms.Label()
        Me.lblRectangularCoordinates = New System.Windows.Forms.Label()
        Me.lblRationalFunction = New System.Windows.Forms.Label()
        Me.lblSequence = New System.Windows.Forms.Label()
        Me.lblSeries = New System.Windows.Forms.Label()
        Me.lblPrimeFactorization = New System.Windows.Forms.Label()
        Me.lblPseudoRandom = New System.Windows.Forms.Label()
        Me.lblPrimeNumber = New System.Windows.Forms.Label()
        Me.lblTheoreticalProbability = New System.Windows.Forms.Label()
        Me.lblProbabilityDistribution = New System.Windows.Forms.Label()
        Me.lblSyntheticDivision = New System.Windows.Forms.Label()
        Me.lblModuloArithmetic = New System.Windows.Forms.Label()
        Me.lblMatrix = New System.Windows.Forms.Label()
        Me.lblSubstitution = New System.Windows.Forms.Label()
        Me.lblParallel = New System.Windows.Forms.Label()
        Me.lblPerpendicular = New System.Windows.Forms.Label()
        Me.lblPEMDAS = New System.Windows.Forms.Label()
        Me.lblParabola = New System.Windows.Forms.Label()
        Me.lblRegion = New System.Windows.Forms.Label()
        Me.lblScalar = New System.Windows.Forms.Label()
        Me.lblPermutation = New System.Windows.Forms.Label()
        Me.lblMinorAxis = New System.Windows.Forms.Label()
        Me.lblProbability = New System.Windows.Forms.Label()
        Me.lblMajorAxis = New System.Windows.Forms.Label()
        Me.lblRadius = New System.Windows.Forms.Label()
        Me.lblSymmetry = New System.Windows.Forms.Label()
        Me.lblSkewLines = New System.Windows.Forms.Label()
        Me.lblMean = New System.Windows.Forms.Label()
        Me.lblMedian = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblPower = New System.Windows.Forms.Label()
        Me.lblPoint = New System.Windows.Forms.Label()
        Me.lblMeasures = New System.Windows.Forms.Label()
        Me.lblRatio = New System.Windows.Forms.Label()
        Me.lblTranslation = New System.Windows.Forms.Label()
        Me.lblTransformation = New System.Windows.Forms.Label()
        Me.lblRotation = New System.Windows.Forms.Label()
        Me.lblReflection = New System.Windows.Forms.Label()
        Me.lblParameter = New System.Windows.Forms.Label()
        Me.lblPrincipalRoot = New System.Windows.Forms.Label()
        Me.lblMagnitude = New System.Windows.Forms.Label()
        Me.lblVertex = New System.Windows.Forms.Label()
        Me.lblSquareRoot = New System.Windows.Forms.Label()
        Me.lblRootFunction = New System.Windows.Forms.Label()
        Me.lblTrancendentalNumber = New System.Windows.Forms.Label()
        Me.lblRationalNumber = New System.Windows.Forms.Label()
        Me.lblRealNumber = New System.Windows.Forms.Label()
        Me.lblWholeNumber = New System.Windows.Forms.Label()
        Me.lblNaturalNumber = New System.Windows.Forms.Label()
        Me.lblPhi = New System.Windows.Forms.Label()
        Me.lblPi = New System.Windows.Forms.Label()
        Me.lblStandardForm = New System.Windows.Forms.Label()
        Me.lblSlopeIntecept = New System.Windows.Forms.Label()
        Me.lblPointSlope = New System.Windows.Forms.Label()
        Me.lblSine = New System.Windows.Forms.Label()
        Me.lblTangent = New System.Windows.Forms.Label()
        Me.lblTrigonometry = New System.Windows.Forms.Label()
        Me.lblTheorem = New System.Windows.Forms.Label()
        Me.lblQuadraticFunction = New System.Windows.Forms.Label()
        Me.rtbDefinition = New SelectSafeRichTextBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSphericalCoordinates = New System.Windows.Forms.Label()
        Me.lblSpiral = New System.Windows.Forms.Label()
        Me.lblRose = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblQuintile = New System.Windows.Forms.Label()
        Me.lblTrochoid = New System.Windows.Forms.Label()
        Me.lblSinusoidalSpiral = New System.Windows.Forms.Label()
        Me.lblOvalsOfCassini = New System.Windows.Forms.Label()
        Me.lblWitchOfAgnesi = New System.Windows.Forms.Label()
        Me.lblTractrix = New System.Windows.Forms.Label()
        Me.lblQuadrant = New System.Windows.Forms.Label()
        Me.lblPedalCurve = New System.Windows.Forms.Label()
        Me.lblOctant = New System.Windows.Forms.Label()
        Me.lblNormalDistribution = New System.Windows.Forms.Label()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblOrthogonal = New System.Windows.Forms.Label()
        Me.lblOdds = New System.Windows.Forms.Label()
        Me.lblNephroid = New System.Windows.Forms.Label()
        Me.lblRightAngle = New System.Windows.Forms.Label()
        Me.lblOrdinate = New System.Windows.Forms.Label()
        Me.lblUndefinedSlope = New System.Windows.Forms.Label()
        Me.lblNumerator = New System.Windows.Forms.Label()
        Me.lblSubtrahend = New System.Windows.Forms.Label()
        Me.lblSum = New System.Windows.Forms.Label()
        Me.lblProduct = New System.Windows.Forms.Label()
        Me.lblQuotient = New System.Windows.Forms.Label()
        Me.lblRadical = New System.Windows.Forms.Label()
        Me.lblProperFraction = New System.Windows.Forms.Label()
        Me.lblMinuend = New System.Windows.Forms.Label()
        Me.lblMixedNumber = New System.Windows.Forms.Label()
        Me.lblMultiplicand = New System.Windows.Forms.Label()
        Me.lblMultiplier = New System.Windows.Forms.Label()
        Me.lblNegativeNumber = New System.Windows.Forms.Label()
        Me.lblPositiveNumber = New System.Windows.Forms.Label()
        Me.lblProportion = New System.Windows.Forms.Label()
        Me.lblReciprocal = New System.Windows.Forms.Label()
        Me.lblRounding = New System.Windows.Forms.Label()
        Me.lblSimilarTerms = New System.Windows.Forms.Label()
        Me.lblSimultaneousEquations = New System.Windows.Forms.Label()
        Me.lblSurd = New System.Windows.Forms.Label()
        Me.lblTerm = New System.Windows.Forms.Label()
        Me.lblUnlikeTerms = New System.Windows.Forms.Label()
        Me.lblVariable = New System.Windows.Forms.Label()
        Me.lblYaxis = New System.Windows.Forms.Label()
        Me.lblXaxis = New System.Windows.Forms.Label()
        Me.lblZaxis = New System.Windows.Forms.Label()
        Me.lblMidpoint = New System.Windows.Forms.Label()
        Me.lblOrderOfOperations = New System.Windows.Forms.Label()
        Me.lblPartialFractions = New System.Windows.Forms.Label()
        Me.lblPythagoreanTheorem = New System.Windows.Forms.Label()
        Me.lblRemainderTheorem = New System.Windows.Forms.Label()
        Me.lblStretch = New System.Windows.Forms.Label()
        Me.lblSummationNotation = New System.Windows.Forms.Label()
        Me.lblProductNotation = New System.Windows.Forms.Label()
        Me.lblVerticalLineTest = New System.Windows.Forms.Label()
        Me.lblPrecision = New System.Windows.Forms.Label()
        Me.lblSimpleInterest = New System.Windows.Forms.Label()
        Me.lblPreImage = New System.Windows.Forms.Label()
        Me.lblPoissonDistribution = New System.Windows.Forms.Label()
        Me.lblUniformDistribution = New System.Windows.Forms.Label()
        Me.lblOrthonormal = New System.Windows.Forms.Label()
        Me.lblPrincipal = New System.Windows.Forms.Label()
        Me.lblRoulette = New System.Windows.Forms.Label()
        Me.lblTrisectrix = New System.Windows.Forms.Label()
        Me.lblRiemannZetaFunction = New System.Windows.Forms.Label()
        Me.lblZero = New System.Windows.Forms.Label()
        Me.lblMultiplicity = New System.Windows.Forms.Label()
        Me.lblRecursiveFormula = New System.Windows.Forms.Label()
        Me.lblSeed = New System.Windows.Forms.Label()
        Me.lblPeriod = New System.Windows.Forms.Label()
        Me.lblPeriodicFunction = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(334, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1, 651)
        Me.Label7.TabIndex = 975
        Me.Label7.Text = "c"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(167, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 583)
        Me.Label5.TabIndex = 974
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(835, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1, 600)
        Me.Label4.TabIndex = 973
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(668, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1, 651)
        Me.Label3.TabIndex = 972
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'lblParametricEquations
        '
        Me.lblParametricEquations.AutoSize = True
        Me.lblParametricEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParametricEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblParametricEquations.Location = New System.Drawing.Point(185, 273)
        Me.lblParametricEquations.Name = "lblParametricEquations"
        Me.lblParametricEquations.Size = New System.Drawing.Size(112, 17)
        Me.lblParametricEquations.TabIndex = 970
        Me.lblParametricEquations.Text = "Parametric Equations"
        Me.lblParametricEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParametricEquations.UseCompatibleTextRendering = True
        '
        'lblSlope
        '
        Me.lblSlope.AutoSize = True
        Me.lblSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlope.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSlope.Location = New System.Drawing.Point(686, 290)
        Me.lblSlope.Name = "lblSlope"
        Me.lblSlope.Size = New System.Drawing.Size(33, 17)
        Me.lblSlope.TabIndex = 967
        Me.lblSlope.Text = "Slope"
        Me.lblSlope.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlope.UseCompatibleTextRendering = True
        '
        'lblMonomial
        '
        Me.lblMonomial.AutoSize = True
        Me.lblMonomial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonomial.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMonomial.Location = New System.Drawing.Point(18, 375)
        Me.lblMonomial.Name = "lblMonomial"
        Me.lblMonomial.Size = New System.Drawing.Size(53, 17)
        Me.lblMonomial.TabIndex = 966
        Me.lblMonomial.Text = "Monomial"
        Me.lblMonomial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMonomial.UseCompatibleTextRendering = True
        '
        'lblTrinomial
        '
        Me.lblTrinomial.AutoSize = True
        Me.lblTrinomial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrinomial.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTrinomial.Location = New System.Drawing.Point(853, 276)
        Me.lblTrinomial.Name = "lblTrinomial"
        Me.lblTrinomial.Size = New System.Drawing.Size(51, 17)
        Me.lblTrinomial.TabIndex = 964
        Me.lblTrinomial.Text = "Trinomial"
        Me.lblTrinomial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTrinomial.UseCompatibleTextRendering = True
        '
        'lblPolynomial
        '
        Me.lblPolynomial.AutoSize = True
        Me.lblPolynomial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolynomial.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPolynomial.Location = New System.Drawing.Point(185, 596)
        Me.lblPolynomial.Name = "lblPolynomial"
        Me.lblPolynomial.Size = New System.Drawing.Size(60, 17)
        Me.lblPolynomial.TabIndex = 963
        Me.lblPolynomial.Text = "Polynomial"
        Me.lblPolynomial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPolynomial.UseCompatibleTextRendering = True
        '
        'lblPresentValue
        '
        Me.lblPresentValue.AutoSize = True
        Me.lblPresentValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresentValue.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPresentValue.Location = New System.Drawing.Point(353, 52)
        Me.lblPresentValue.Name = "lblPresentValue"
        Me.lblPresentValue.Size = New System.Drawing.Size(75, 17)
        Me.lblPresentValue.TabIndex = 956
        Me.lblPresentValue.Text = "Present Value"
        Me.lblPresentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPresentValue.UseCompatibleTextRendering = True
        '
        'lblTransverseAxis
        '
        Me.lblTransverseAxis.AutoSize = True
        Me.lblTransverseAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransverseAxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTransverseAxis.Location = New System.Drawing.Point(853, 242)
        Me.lblTransverseAxis.Name = "lblTransverseAxis"
        Me.lblTransverseAxis.Size = New System.Drawing.Size(85, 17)
        Me.lblTransverseAxis.TabIndex = 954
        Me.lblTransverseAxis.Text = "Transverse Axis"
        Me.lblTransverseAxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTransverseAxis.UseCompatibleTextRendering = True
        '
        'lblSkewness
        '
        Me.lblSkewness.AutoSize = True
        Me.lblSkewness.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkewness.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSkewness.Location = New System.Drawing.Point(686, 273)
        Me.lblSkewness.Name = "lblSkewness"
        Me.lblSkewness.Size = New System.Drawing.Size(56, 17)
        Me.lblSkewness.TabIndex = 953
        Me.lblSkewness.Text = "Skewness"
        Me.lblSkewness.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSkewness.UseCompatibleTextRendering = True
        '
        'lblPercentile
        '
        Me.lblPercentile.AutoSize = True
        Me.lblPercentile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentile.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPercentile.Location = New System.Drawing.Point(185, 358)
        Me.lblPercentile.Name = "lblPercentile"
        Me.lblPercentile.Size = New System.Drawing.Size(55, 17)
        Me.lblPercentile.TabIndex = 949
        Me.lblPercentile.Text = "Percentile"
        Me.lblPercentile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPercentile.UseCompatibleTextRendering = True
        '
        'lblOddFunction
        '
        Me.lblOddFunction.AutoSize = True
        Me.lblOddFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOddFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOddFunction.Location = New System.Drawing.Point(19, 627)
        Me.lblOddFunction.Name = "lblOddFunction"
        Me.lblOddFunction.Size = New System.Drawing.Size(72, 17)
        Me.lblOddFunction.TabIndex = 946
        Me.lblOddFunction.Text = "Odd Function"
        Me.lblOddFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOddFunction.UseCompatibleTextRendering = True
        '
        'lblQuartile
        '
        Me.lblQuartile.AutoSize = True
        Me.lblQuartile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuartile.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblQuartile.Location = New System.Drawing.Point(353, 613)
        Me.lblQuartile.Name = "lblQuartile"
        Me.lblQuartile.Size = New System.Drawing.Size(44, 17)
        Me.lblQuartile.TabIndex = 945
        Me.lblQuartile.Text = "Quartile"
        Me.lblQuartile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuartile.UseCompatibleTextRendering = True
        '
        'lblRangeFunction
        '
        Me.lblRangeFunction.AutoSize = True
        Me.lblRangeFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRangeFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRangeFunction.Location = New System.Drawing.Point(519, 86)
        Me.lblRangeFunction.Name = "lblRangeFunction"
        Me.lblRangeFunction.Size = New System.Drawing.Size(106, 17)
        Me.lblRangeFunction.TabIndex = 943
        Me.lblRangeFunction.Text = "Range of a Function"
        Me.lblRangeFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRangeFunction.UseCompatibleTextRendering = True
        '
        'lblRangeStatistical
        '
        Me.lblRangeStatistical.AutoSize = True
        Me.lblRangeStatistical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRangeStatistical.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRangeStatistical.Location = New System.Drawing.Point(519, 103)
        Me.lblRangeStatistical.Name = "lblRangeStatistical"
        Me.lblRangeStatistical.Size = New System.Drawing.Size(97, 17)
        Me.lblRangeStatistical.TabIndex = 942
        Me.lblRangeStatistical.Text = "Range (Statistical)"
        Me.lblRangeStatistical.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRangeStatistical.UseCompatibleTextRendering = True
        '
        'lblNaturalLog
        '
        Me.lblNaturalLog.AutoSize = True
        Me.lblNaturalLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNaturalLog.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblNaturalLog.Location = New System.Drawing.Point(19, 460)
        Me.lblNaturalLog.Name = "lblNaturalLog"
        Me.lblNaturalLog.Size = New System.Drawing.Size(94, 17)
        Me.lblNaturalLog.TabIndex = 934
        Me.lblNaturalLog.Text = "Natural Logatithm"
        Me.lblNaturalLog.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNaturalLog.UseCompatibleTextRendering = True
        '
        'lblTangentToACurve
        '
        Me.lblTangentToACurve.AutoSize = True
        Me.lblTangentToACurve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTangentToACurve.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTangentToACurve.Location = New System.Drawing.Point(853, 69)
        Me.lblTangentToACurve.Name = "lblTangentToACurve"
        Me.lblTangentToACurve.Size = New System.Drawing.Size(101, 17)
        Me.lblTangentToACurve.TabIndex = 931
        Me.lblTangentToACurve.Text = "Tangent to a Curve"
        Me.lblTangentToACurve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTangentToACurve.UseCompatibleTextRendering = True
        '
        'lblMonteCarlo
        '
        Me.lblMonteCarlo.AutoSize = True
        Me.lblMonteCarlo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonteCarlo.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMonteCarlo.Location = New System.Drawing.Point(18, 392)
        Me.lblMonteCarlo.Name = "lblMonteCarlo"
        Me.lblMonteCarlo.Size = New System.Drawing.Size(122, 17)
        Me.lblMonteCarlo.TabIndex = 929
        Me.lblMonteCarlo.Text = "Monte Carlo Simulation"
        Me.lblMonteCarlo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMonteCarlo.UseCompatibleTextRendering = True
        '
        'lblQuadraticEquation
        '
        Me.lblQuadraticEquation.AutoSize = True
        Me.lblQuadraticEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuadraticEquation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblQuadraticEquation.Location = New System.Drawing.Point(352, 562)
        Me.lblQuadraticEquation.Name = "lblQuadraticEquation"
        Me.lblQuadraticEquation.Size = New System.Drawing.Size(98, 17)
        Me.lblQuadraticEquation.TabIndex = 927
        Me.lblQuadraticEquation.Text = "Quadratic Formula"
        Me.lblQuadraticEquation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuadraticEquation.UseCompatibleTextRendering = True
        '
        'lblVector
        '
        Me.lblVector.AutoSize = True
        Me.lblVector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVector.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblVector.Location = New System.Drawing.Point(853, 426)
        Me.lblVector.Name = "lblVector"
        Me.lblVector.Size = New System.Drawing.Size(37, 17)
        Me.lblVector.TabIndex = 926
        Me.lblVector.Text = "Vector"
        Me.lblVector.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVector.UseCompatibleTextRendering = True
        '
        'lblPythagoreanMeans
        '
        Me.lblPythagoreanMeans.AutoSize = True
        Me.lblPythagoreanMeans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPythagoreanMeans.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPythagoreanMeans.Location = New System.Drawing.Point(353, 477)
        Me.lblPythagoreanMeans.Name = "lblPythagoreanMeans"
        Me.lblPythagoreanMeans.Size = New System.Drawing.Size(105, 17)
        Me.lblPythagoreanMeans.TabIndex = 924
        Me.lblPythagoreanMeans.Text = "Pythagorean Means"
        Me.lblPythagoreanMeans.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPythagoreanMeans.UseCompatibleTextRendering = True
        '
        'lblScientificNotation
        '
        Me.lblScientificNotation.AutoSize = True
        Me.lblScientificNotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScientificNotation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblScientificNotation.Location = New System.Drawing.Point(686, 69)
        Me.lblScientificNotation.Name = "lblScientificNotation"
        Me.lblScientificNotation.Size = New System.Drawing.Size(95, 17)
        Me.lblScientificNotation.TabIndex = 917
        Me.lblScientificNotation.Text = "Scientific Notation"
        Me.lblScientificNotation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblScientificNotation.UseCompatibleTextRendering = True
        '
        'lblSystemOfEquations
        '
        Me.lblSystemOfEquations.AutoSize = True
        Me.lblSystemOfEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSystemOfEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSystemOfEquations.Location = New System.Drawing.Point(686, 630)
        Me.lblSystemOfEquations.Name = "lblSystemOfEquations"
        Me.lblSystemOfEquations.Size = New System.Drawing.Size(108, 17)
        Me.lblSystemOfEquations.TabIndex = 916
        Me.lblSystemOfEquations.Text = "System of Equations"
        Me.lblSystemOfEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSystemOfEquations.UseCompatibleTextRendering = True
        '
        'lblOneToOneFunction
        '
        Me.lblOneToOneFunction.AutoSize = True
        Me.lblOneToOneFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOneToOneFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOneToOneFunction.Location = New System.Drawing.Point(19, 661)
        Me.lblOneToOneFunction.Name = "lblOneToOneFunction"
        Me.lblOneToOneFunction.Size = New System.Drawing.Size(111, 17)
        Me.lblOneToOneFunction.TabIndex = 915
        Me.lblOneToOneFunction.Text = "One-to-One Function"
        Me.lblOneToOneFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOneToOneFunction.UseCompatibleTextRendering = True
        '
        'lblPolarCoordinates
        '
        Me.lblPolarCoordinates.AutoSize = True
        Me.lblPolarCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolarCoordinates.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPolarCoordinates.Location = New System.Drawing.Point(185, 579)
        Me.lblPolarCoordinates.Name = "lblPolarCoordinates"
        Me.lblPolarCoordinates.Size = New System.Drawing.Size(95, 17)
        Me.lblPolarCoordinates.TabIndex = 913
        Me.lblPolarCoordinates.Text = "Polar Coordinates"
        Me.lblPolarCoordinates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPolarCoordinates.UseCompatibleTextRendering = True
        '
        'lblRectangularCoordinates
        '
        Me.lblRectangularCoordinates.AutoSize = True
        Me.lblRectangularCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectangularCoordinates.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRectangularCoordinates.Location = New System.Drawing.Point(519, 239)
        Me.lblRectangularCoordinates.Name = "lblRectangularCoordinates"
        Me.lblRectangularCoordinates.Size = New System.Drawing.Size(129, 17)
        Me.lblRectangularCoordinates.TabIndex = 912
        Me.lblRectangularCoordinates.Text = "Rectangular Coordinates"
        Me.lblRectangularCoordinates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRectangularCoordinates.UseCompatibleTextRendering = True
        '
        'lblRationalFunction
        '
        Me.lblRationalFunction.AutoSize = True
        Me.lblRationalFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRationalFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRationalFunction.Location = New System.Drawing.Point(519, 154)
        Me.lblRationalFunction.Name = "lblRationalFunction"
        Me.lblRationalFunction.Size = New System.Drawing.Size(92, 17)
        Me.lblRationalFunction.TabIndex = 911
        Me.lblRationalFunction.Text = "Rational Function"
        Me.lblRationalFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRationalFunction.UseCompatibleTextRendering = True
        '
        'lblSequence
        '
        Me.lblSequence.AutoSize = True
        Me.lblSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSequence.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSequence.Location = New System.Drawing.Point(686, 103)
        Me.lblSequence.Name = "lblSequence"
        Me.lblSequence.Size = New System.Drawing.Size(55, 17)
        Me.lblSequence.TabIndex = 907
        Me.lblSequence.Text = "Sequence"
        Me.lblSequence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSequence.UseCompatibleTextRendering = True
        '
        'lblSeries
        '
        Me.lblSeries.AutoSize = True
        Me.lblSeries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeries.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSeries.Location = New System.Drawing.Point(686, 120)
        Me.lblSeries.Name = "lblSeries"
        Me.lblSeries.Size = New System.Drawing.Size(36, 17)
        Me.lblSeries.TabIndex = 906
        Me.lblSeries.Text = "Series"
        Me.lblSeries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSeries.UseCompatibleTextRendering = True
        '
        'lblPrimeFactorization
        '
        Me.lblPrimeFactorization.AutoSize = True
        Me.lblPrimeFactorization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrimeFactorization.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPrimeFactorization.Location = New System.Drawing.Point(353, 69)
        Me.lblPrimeFactorization.Name = "lblPrimeFactorization"
        Me.lblPrimeFactorization.Size = New System.Drawing.Size(102, 17)
        Me.lblPrimeFactorization.TabIndex = 905
        Me.lblPrimeFactorization.Text = "Prime Factorization"
        Me.lblPrimeFactorization.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrimeFactorization.UseCompatibleTextRendering = True
        '
        'lblPseudoRandom
        '
        Me.lblPseudoRandom.AutoSize = True
        Me.lblPseudoRandom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPseudoRandom.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPseudoRandom.Location = New System.Drawing.Point(353, 460)
        Me.lblPseudoRandom.Name = "lblPseudoRandom"
        Me.lblPseudoRandom.Size = New System.Drawing.Size(88, 17)
        Me.lblPseudoRandom.TabIndex = 904
        Me.lblPseudoRandom.Text = "Pseudo Random"
        Me.lblPseudoRandom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPseudoRandom.UseCompatibleTextRendering = True
        '
        'lblPrimeNumber
        '
        Me.lblPrimeNumber.AutoSize = True
        Me.lblPrimeNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrimeNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPrimeNumber.Location = New System.Drawing.Point(353, 86)
        Me.lblPrimeNumber.Name = "lblPrimeNumber"
        Me.lblPrimeNumber.Size = New System.Drawing.Size(77, 17)
        Me.lblPrimeNumber.TabIndex = 902
        Me.lblPrimeNumber.Text = "Prime Number"
        Me.lblPrimeNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrimeNumber.UseCompatibleTextRendering = True
        '
        'lblTheoreticalProbability
        '
        Me.lblTheoreticalProbability.AutoSize = True
        Me.lblTheoreticalProbability.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTheoreticalProbability.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTheoreticalProbability.Location = New System.Drawing.Point(853, 137)
        Me.lblTheoreticalProbability.Name = "lblTheoreticalProbability"
        Me.lblTheoreticalProbability.Size = New System.Drawing.Size(116, 17)
        Me.lblTheoreticalProbability.TabIndex = 901
        Me.lblTheoreticalProbability.Text = "Theoretical Probability"
        Me.lblTheoreticalProbability.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTheoreticalProbability.UseCompatibleTextRendering = True
        '
        'lblProbabilityDistribution
        '
        Me.lblProbabilityDistribution.AutoSize = True
        Me.lblProbabilityDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProbabilityDistribution.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProbabilityDistribution.Location = New System.Drawing.Point(353, 154)
        Me.lblProbabilityDistribution.Name = "lblProbabilityDistribution"
        Me.lblProbabilityDistribution.Size = New System.Drawing.Size(117, 17)
        Me.lblProbabilityDistribution.TabIndex = 900
        Me.lblProbabilityDistribution.Text = "Probability Distribution"
        Me.lblProbabilityDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProbabilityDistribution.UseCompatibleTextRendering = True
        '
        'lblSyntheticDivision
        '
        Me.lblSyntheticDivision.AutoSize = True
        Me.lblSyntheticDivision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyntheticDivision.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSyntheticDivision.Location = New System.Drawing.Point(686, 613)
        Me.lblSyntheticDivision.Name = "lblSyntheticDivision"
        Me.lblSyntheticDivision.Size = New System.Drawing.Size(94, 17)
        Me.lblSyntheticDivision.TabIndex = 899
        Me.lblSyntheticDivision.Text = "Synthetic Division"
        Me.lblSyntheticDivision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyntheticDivision.UseCompatibleTextRendering = True
        '
        'lblModuloArithmetic
        '
        Me.lblModuloArithmetic.AutoSize = True
        Me.lblModuloArithmetic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModuloArithmetic.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblModuloArithmetic.Location = New System.Drawing.Point(18, 358)
        Me.lblModuloArithmetic.Name = "lblModuloArithmetic"
        Me.lblModuloArithmetic.Size = New System.Drawing.Size(95, 17)
        Me.lblModuloArithmetic.TabIndex = 898
        Me.lblModuloArithmetic.Text = "Modulo Arithmetic"
        Me.lblModuloArithmetic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblModuloArithmetic.UseCompatibleTextRendering = True
        '
        'lblMatrix
        '
        Me.lblMatrix.AutoSize = True
        Me.lblMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMatrix.Location = New System.Drawing.Point(18, 154)
        Me.lblMatrix.Name = "lblMatrix"
        Me.lblMatrix.Size = New System.Drawing.Size(35, 17)
        Me.lblMatrix.TabIndex = 893
        Me.lblMatrix.Text = "Matrix"
        Me.lblMatrix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMatrix.UseCompatibleTextRendering = True
        '
        'lblSubstitution
        '
        Me.lblSubstitution.AutoSize = True
        Me.lblSubstitution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubstitution.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSubstitution.Location = New System.Drawing.Point(686, 494)
        Me.lblSubstitution.Name = "lblSubstitution"
        Me.lblSubstitution.Size = New System.Drawing.Size(104, 17)
        Me.lblSubstitution.TabIndex = 890
        Me.lblSubstitution.Text = "Substitution Method"
        Me.lblSubstitution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSubstitution.UseCompatibleTextRendering = True
        '
        'lblParallel
        '
        Me.lblParallel.AutoSize = True
        Me.lblParallel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParallel.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblParallel.Location = New System.Drawing.Point(185, 239)
        Me.lblParallel.Name = "lblParallel"
        Me.lblParallel.Size = New System.Drawing.Size(42, 17)
        Me.lblParallel.TabIndex = 889
        Me.lblParallel.Text = "Parallel"
        Me.lblParallel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParallel.UseCompatibleTextRendering = True
        '
        'lblPerpendicular
        '
        Me.lblPerpendicular.AutoSize = True
        Me.lblPerpendicular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerpendicular.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPerpendicular.Location = New System.Drawing.Point(185, 460)
        Me.lblPerpendicular.Name = "lblPerpendicular"
        Me.lblPerpendicular.Size = New System.Drawing.Size(74, 17)
        Me.lblPerpendicular.TabIndex = 888
        Me.lblPerpendicular.Text = "Perpendicular"
        Me.lblPerpendicular.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPerpendicular.UseCompatibleTextRendering = True
        '
        'lblPEMDAS
        '
        Me.lblPEMDAS.AutoSize = True
        Me.lblPEMDAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPEMDAS.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPEMDAS.Location = New System.Drawing.Point(185, 375)
        Me.lblPEMDAS.Name = "lblPEMDAS"
        Me.lblPEMDAS.Size = New System.Drawing.Size(52, 17)
        Me.lblPEMDAS.TabIndex = 887
        Me.lblPEMDAS.Text = "PEMDAS"
        Me.lblPEMDAS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPEMDAS.UseCompatibleTextRendering = True
        '
        'lblParabola
        '
        Me.lblParabola.AutoSize = True
        Me.lblParabola.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParabola.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblParabola.Location = New System.Drawing.Point(185, 222)
        Me.lblParabola.Name = "lblParabola"
        Me.lblParabola.Size = New System.Drawing.Size(50, 17)
        Me.lblParabola.TabIndex = 883
        Me.lblParabola.Text = "Parabola"
        Me.lblParabola.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParabola.UseCompatibleTextRendering = True
        '
        'lblRegion
        '
        Me.lblRegion.AutoSize = True
        Me.lblRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegion.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRegion.Location = New System.Drawing.Point(519, 494)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(40, 17)
        Me.lblRegion.TabIndex = 876
        Me.lblRegion.Text = "Region"
        Me.lblRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegion.UseCompatibleTextRendering = True
        '
        'lblScalar
        '
        Me.lblScalar.AutoSize = True
        Me.lblScalar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScalar.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblScalar.Location = New System.Drawing.Point(686, 52)
        Me.lblScalar.Name = "lblScalar"
        Me.lblScalar.Size = New System.Drawing.Size(36, 17)
        Me.lblScalar.TabIndex = 875
        Me.lblScalar.Text = "Scalar"
        Me.lblScalar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblScalar.UseCompatibleTextRendering = True
        '
        'lblPermutation
        '
        Me.lblPermutation.AutoSize = True
        Me.lblPermutation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPermutation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPermutation.Location = New System.Drawing.Point(185, 443)
        Me.lblPermutation.Name = "lblPermutation"
        Me.lblPermutation.Size = New System.Drawing.Size(65, 17)
        Me.lblPermutation.TabIndex = 874
        Me.lblPermutation.Text = "Permutation"
        Me.lblPermutation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPermutation.UseCompatibleTextRendering = True
        '
        'lblMinorAxis
        '
        Me.lblMinorAxis.AutoSize = True
        Me.lblMinorAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinorAxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMinorAxis.Location = New System.Drawing.Point(18, 276)
        Me.lblMinorAxis.Name = "lblMinorAxis"
        Me.lblMinorAxis.Size = New System.Drawing.Size(57, 17)
        Me.lblMinorAxis.TabIndex = 873
        Me.lblMinorAxis.Text = "Minor Axis"
        Me.lblMinorAxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMinorAxis.UseCompatibleTextRendering = True
        '
        'lblProbability
        '
        Me.lblProbability.AutoSize = True
        Me.lblProbability.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProbability.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProbability.Location = New System.Drawing.Point(353, 137)
        Me.lblProbability.Name = "lblProbability"
        Me.lblProbability.Size = New System.Drawing.Size(57, 17)
        Me.lblProbability.TabIndex = 872
        Me.lblProbability.Text = "Probability"
        Me.lblProbability.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProbability.UseCompatibleTextRendering = True
        '
        'lblMajorAxis
        '
        Me.lblMajorAxis.AutoSize = True
        Me.lblMajorAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMajorAxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMajorAxis.Location = New System.Drawing.Point(18, 137)
        Me.lblMajorAxis.Name = "lblMajorAxis"
        Me.lblMajorAxis.Size = New System.Drawing.Size(57, 17)
        Me.lblMajorAxis.TabIndex = 871
        Me.lblMajorAxis.Text = "Major Axis"
        Me.lblMajorAxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMajorAxis.UseCompatibleTextRendering = True
        '
        'lblRadius
        '
        Me.lblRadius.AutoSize = True
        Me.lblRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadius.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRadius.Location = New System.Drawing.Point(519, 69)
        Me.lblRadius.Name = "lblRadius"
        Me.lblRadius.Size = New System.Drawing.Size(39, 17)
        Me.lblRadius.TabIndex = 868
        Me.lblRadius.Text = "Radius"
        Me.lblRadius.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRadius.UseCompatibleTextRendering = True
        '
        'lblSymmetry
        '
        Me.lblSymmetry.AutoSize = True
        Me.lblSymmetry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymmetry.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSymmetry.Location = New System.Drawing.Point(686, 596)
        Me.lblSymmetry.Name = "lblSymmetry"
        Me.lblSymmetry.Size = New System.Drawing.Size(55, 17)
        Me.lblSymmetry.TabIndex = 866
        Me.lblSymmetry.Text = "Symmetry"
        Me.lblSymmetry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSymmetry.UseCompatibleTextRendering = True
        '
        'lblSkewLines
        '
        Me.lblSkewLines.AutoSize = True
        Me.lblSkewLines.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkewLines.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSkewLines.Location = New System.Drawing.Point(686, 256)
        Me.lblSkewLines.Name = "lblSkewLines"
        Me.lblSkewLines.Size = New System.Drawing.Size(62, 17)
        Me.lblSkewLines.TabIndex = 865
        Me.lblSkewLines.Text = "Skew Lines"
        Me.lblSkewLines.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSkewLines.UseCompatibleTextRendering = True
        '
        'lblMean
        '
        Me.lblMean.AutoSize = True
        Me.lblMean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMean.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMean.Location = New System.Drawing.Point(18, 191)
        Me.lblMean.Name = "lblMean"
        Me.lblMean.Size = New System.Drawing.Size(33, 17)
        Me.lblMean.TabIndex = 864
        Me.lblMean.Text = "Mean"
        Me.lblMean.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMean.UseCompatibleTextRendering = True
        '
        'lblMedian
        '
        Me.lblMedian.AutoSize = True
        Me.lblMedian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedian.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMedian.Location = New System.Drawing.Point(18, 242)
        Me.lblMedian.Name = "lblMedian"
        Me.lblMedian.Size = New System.Drawing.Size(41, 17)
        Me.lblMedian.TabIndex = 863
        Me.lblMedian.Text = "Median"
        Me.lblMedian.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMedian.UseCompatibleTextRendering = True
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMode.Location = New System.Drawing.Point(18, 341)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(33, 17)
        Me.lblMode.TabIndex = 862
        Me.lblMode.Text = "Mode"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMode.UseCompatibleTextRendering = True
        '
        'lblPower
        '
        Me.lblPower.AutoSize = True
        Me.lblPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPower.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPower.Location = New System.Drawing.Point(185, 630)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(36, 17)
        Me.lblPower.TabIndex = 856
        Me.lblPower.Text = "Power"
        Me.lblPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPower.UseCompatibleTextRendering = True
        '
        'lblPoint
        '
        Me.lblPoint.AutoSize = True
        Me.lblPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoint.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPoint.Location = New System.Drawing.Point(185, 545)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.Size = New System.Drawing.Size(30, 17)
        Me.lblPoint.TabIndex = 855
        Me.lblPoint.Text = "Point"
        Me.lblPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPoint.UseCompatibleTextRendering = True
        '
        'lblMeasures
        '
        Me.lblMeasures.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasures.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMeasures.Location = New System.Drawing.Point(18, 208)
        Me.lblMeasures.Name = "lblMeasures"
        Me.lblMeasures.Size = New System.Drawing.Size(124, 26)
        Me.lblMeasures.TabIndex = 852
        Me.lblMeasures.Text = "Measures of Central" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Tendency"
        Me.lblMeasures.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMeasures.UseCompatibleTextRendering = True
        '
        'lblRatio
        '
        Me.lblRatio.AutoSize = True
        Me.lblRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRatio.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRatio.Location = New System.Drawing.Point(519, 137)
        Me.lblRatio.Name = "lblRatio"
        Me.lblRatio.Size = New System.Drawing.Size(31, 17)
        Me.lblRatio.TabIndex = 851
        Me.lblRatio.Text = "Ratio"
        Me.lblRatio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRatio.UseCompatibleTextRendering = True
        '
        'lblTranslation
        '
        Me.lblTranslation.AutoSize = True
        Me.lblTranslation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTranslation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTranslation.Location = New System.Drawing.Point(853, 208)
        Me.lblTranslation.Name = "lblTranslation"
        Me.lblTranslation.Size = New System.Drawing.Size(60, 17)
        Me.lblTranslation.TabIndex = 850
        Me.lblTranslation.Text = "Translation"
        Me.lblTranslation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTranslation.UseCompatibleTextRendering = True
        '
        'lblTransformation
        '
        Me.lblTransformation.AutoSize = True
        Me.lblTransformation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransformation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTransformation.Location = New System.Drawing.Point(853, 225)
        Me.lblTransformation.Name = "lblTransformation"
        Me.lblTransformation.Size = New System.Drawing.Size(80, 17)
        Me.lblTransformation.TabIndex = 849
        Me.lblTransformation.Text = "Transformation"
        Me.lblTransformation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTransformation.UseCompatibleTextRendering = True
        '
        'lblRotation
        '
        Me.lblRotation.AutoSize = True
        Me.lblRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRotation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRotation.Location = New System.Drawing.Point(519, 613)
        Me.lblRotation.Name = "lblRotation"
        Me.lblRotation.Size = New System.Drawing.Size(46, 17)
        Me.lblRotation.TabIndex = 848
        Me.lblRotation.Text = "Rotation"
        Me.lblRotation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRotation.UseCompatibleTextRendering = True
        '
        'lblReflection
        '
        Me.lblReflection.AutoSize = True
        Me.lblReflection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReflection.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblReflection.Location = New System.Drawing.Point(519, 477)
        Me.lblReflection.Name = "lblReflection"
        Me.lblReflection.Size = New System.Drawing.Size(55, 17)
        Me.lblReflection.TabIndex = 847
        Me.lblReflection.Text = "Reflection"
        Me.lblReflection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReflection.UseCompatibleTextRendering = True
        '
        'lblParameter
        '
        Me.lblParameter.AutoSize = True
        Me.lblParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParameter.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblParameter.Location = New System.Drawing.Point(185, 256)
        Me.lblParameter.Name = "lblParameter"
        Me.lblParameter.Size = New System.Drawing.Size(57, 17)
        Me.lblParameter.TabIndex = 846
        Me.lblParameter.Text = "Parameter"
        Me.lblParameter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParameter.UseCompatibleTextRendering = True
        '
        'lblPrincipalRoot
        '
        Me.lblPrincipalRoot.AutoSize = True
        Me.lblPrincipalRoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrincipalRoot.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPrincipalRoot.Location = New System.Drawing.Point(353, 120)
        Me.lblPrincipalRoot.Name = "lblPrincipalRoot"
        Me.lblPrincipalRoot.Size = New System.Drawing.Size(75, 17)
        Me.lblPrincipalRoot.TabIndex = 844
        Me.lblPrincipalRoot.Text = "Principal Root"
        Me.lblPrincipalRoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrincipalRoot.UseCompatibleTextRendering = True
        '
        'lblMagnitude
        '
        Me.lblMagnitude.AutoSize = True
        Me.lblMagnitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMagnitude.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMagnitude.Location = New System.Drawing.Point(18, 120)
        Me.lblMagnitude.Name = "lblMagnitude"
        Me.lblMagnitude.Size = New System.Drawing.Size(57, 17)
        Me.lblMagnitude.TabIndex = 843
        Me.lblMagnitude.Text = "Magnitude"
        Me.lblMagnitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMagnitude.UseCompatibleTextRendering = True
        '
        'lblVertex
        '
        Me.lblVertex.AutoSize = True
        Me.lblVertex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertex.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblVertex.Location = New System.Drawing.Point(853, 443)
        Me.lblVertex.Name = "lblVertex"
        Me.lblVertex.Size = New System.Drawing.Size(37, 17)
        Me.lblVertex.TabIndex = 839
        Me.lblVertex.Text = "Vertex"
        Me.lblVertex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVertex.UseCompatibleTextRendering = True
        '
        'lblSquareRoot
        '
        Me.lblSquareRoot.AutoSize = True
        Me.lblSquareRoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSquareRoot.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSquareRoot.Location = New System.Drawing.Point(686, 409)
        Me.lblSquareRoot.Name = "lblSquareRoot"
        Me.lblSquareRoot.Size = New System.Drawing.Size(68, 17)
        Me.lblSquareRoot.TabIndex = 837
        Me.lblSquareRoot.Text = "Square Root"
        Me.lblSquareRoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSquareRoot.UseCompatibleTextRendering = True
        '
        'lblRootFunction
        '
        Me.lblRootFunction.AutoSize = True
        Me.lblRootFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRootFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRootFunction.Location = New System.Drawing.Point(519, 579)
        Me.lblRootFunction.Name = "lblRootFunction"
        Me.lblRootFunction.Size = New System.Drawing.Size(96, 17)
        Me.lblRootFunction.TabIndex = 836
        Me.lblRootFunction.Text = "Root of a Function"
        Me.lblRootFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRootFunction.UseCompatibleTextRendering = True
        '
        'lblTrancendentalNumber
        '
        Me.lblTrancendentalNumber.AutoSize = True
        Me.lblTrancendentalNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrancendentalNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTrancendentalNumber.Location = New System.Drawing.Point(853, 191)
        Me.lblTrancendentalNumber.Name = "lblTrancendentalNumber"
        Me.lblTrancendentalNumber.Size = New System.Drawing.Size(120, 17)
        Me.lblTrancendentalNumber.TabIndex = 833
        Me.lblTrancendentalNumber.Text = "Trancendental Number"
        Me.lblTrancendentalNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTrancendentalNumber.UseCompatibleTextRendering = True
        '
        'lblRationalNumber
        '
        Me.lblRationalNumber.AutoSize = True
        Me.lblRationalNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRationalNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRationalNumber.Location = New System.Drawing.Point(519, 171)
        Me.lblRationalNumber.Name = "lblRationalNumber"
        Me.lblRationalNumber.Size = New System.Drawing.Size(89, 17)
        Me.lblRationalNumber.TabIndex = 831
        Me.lblRationalNumber.Text = "Rational Number"
        Me.lblRationalNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRationalNumber.UseCompatibleTextRendering = True
        '
        'lblRealNumber
        '
        Me.lblRealNumber.AutoSize = True
        Me.lblRealNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRealNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRealNumber.Location = New System.Drawing.Point(519, 205)
        Me.lblRealNumber.Name = "lblRealNumber"
        Me.lblRealNumber.Size = New System.Drawing.Size(71, 17)
        Me.lblRealNumber.TabIndex = 830
        Me.lblRealNumber.Text = "Real Number"
        Me.lblRealNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRealNumber.UseCompatibleTextRendering = True
        '
        'lblWholeNumber
        '
        Me.lblWholeNumber.AutoSize = True
        Me.lblWholeNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWholeNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblWholeNumber.Location = New System.Drawing.Point(853, 494)
        Me.lblWholeNumber.Name = "lblWholeNumber"
        Me.lblWholeNumber.Size = New System.Drawing.Size(80, 17)
        Me.lblWholeNumber.TabIndex = 827
        Me.lblWholeNumber.Text = "Whole Number"
        Me.lblWholeNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWholeNumber.UseCompatibleTextRendering = True
        '
        'lblNaturalNumber
        '
        Me.lblNaturalNumber.AutoSize = True
        Me.lblNaturalNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNaturalNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblNaturalNumber.Location = New System.Drawing.Point(19, 477)
        Me.lblNaturalNumber.Name = "lblNaturalNumber"
        Me.lblNaturalNumber.Size = New System.Drawing.Size(84, 17)
        Me.lblNaturalNumber.TabIndex = 825
        Me.lblNaturalNumber.Text = "Natural Number"
        Me.lblNaturalNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNaturalNumber.UseCompatibleTextRendering = True
        '
        'lblPhi
        '
        Me.lblPhi.AutoSize = True
        Me.lblPhi.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhi.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPhi.Location = New System.Drawing.Point(185, 494)
        Me.lblPhi.Name = "lblPhi"
        Me.lblPhi.Size = New System.Drawing.Size(23, 21)
        Me.lblPhi.TabIndex = 818
        Me.lblPhi.Text = "Phi"
        Me.lblPhi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhi.UseCompatibleTextRendering = True
        '
        'lblPi
        '
        Me.lblPi.AutoSize = True
        Me.lblPi.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPi.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPi.Location = New System.Drawing.Point(185, 511)
        Me.lblPi.Name = "lblPi"
        Me.lblPi.Size = New System.Drawing.Size(16, 21)
        Me.lblPi.TabIndex = 817
        Me.lblPi.Text = "Pi"
        Me.lblPi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPi.UseCompatibleTextRendering = True
        '
        'lblStandardForm
        '
        Me.lblStandardForm.AutoSize = True
        Me.lblStandardForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardForm.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblStandardForm.Location = New System.Drawing.Point(686, 443)
        Me.lblStandardForm.Name = "lblStandardForm"
        Me.lblStandardForm.Size = New System.Drawing.Size(80, 17)
        Me.lblStandardForm.TabIndex = 815
        Me.lblStandardForm.Text = "Standard Form"
        Me.lblStandardForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStandardForm.UseCompatibleTextRendering = True
        '
        'lblSlopeIntecept
        '
        Me.lblSlopeIntecept.AutoSize = True
        Me.lblSlopeIntecept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlopeIntecept.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSlopeIntecept.Location = New System.Drawing.Point(686, 307)
        Me.lblSlopeIntecept.Name = "lblSlopeIntecept"
        Me.lblSlopeIntecept.Size = New System.Drawing.Size(107, 17)
        Me.lblSlopeIntecept.TabIndex = 814
        Me.lblSlopeIntecept.Text = "Slope-Intecept Form"
        Me.lblSlopeIntecept.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlopeIntecept.UseCompatibleTextRendering = True
        '
        'lblPointSlope
        '
        Me.lblPointSlope.AutoSize = True
        Me.lblPointSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPointSlope.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPointSlope.Location = New System.Drawing.Point(185, 562)
        Me.lblPointSlope.Name = "lblPointSlope"
        Me.lblPointSlope.Size = New System.Drawing.Size(92, 17)
        Me.lblPointSlope.TabIndex = 813
        Me.lblPointSlope.Text = "Point-Slope Form"
        Me.lblPointSlope.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPointSlope.UseCompatibleTextRendering = True
        '
        'lblSine
        '
        Me.lblSine.AutoSize = True
        Me.lblSine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSine.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSine.Location = New System.Drawing.Point(686, 205)
        Me.lblSine.Name = "lblSine"
        Me.lblSine.Size = New System.Drawing.Size(73, 17)
        Me.lblSine.TabIndex = 808
        Me.lblSine.Text = "Sine Function"
        Me.lblSine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSine.UseCompatibleTextRendering = True
        '
        'lblTangent
        '
        Me.lblTangent.AutoSize = True
        Me.lblTangent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTangent.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTangent.Location = New System.Drawing.Point(853, 52)
        Me.lblTangent.Name = "lblTangent"
        Me.lblTangent.Size = New System.Drawing.Size(92, 17)
        Me.lblTangent.TabIndex = 807
        Me.lblTangent.Text = "Tangent Function"
        Me.lblTangent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTangent.UseCompatibleTextRendering = True
        '
        'lblTrigonometry
        '
        Me.lblTrigonometry.AutoSize = True
        Me.lblTrigonometry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrigonometry.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTrigonometry.Location = New System.Drawing.Point(853, 259)
        Me.lblTrigonometry.Name = "lblTrigonometry"
        Me.lblTrigonometry.Size = New System.Drawing.Size(71, 17)
        Me.lblTrigonometry.TabIndex = 806
        Me.lblTrigonometry.Text = "Trigonometry"
        Me.lblTrigonometry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTrigonometry.UseCompatibleTextRendering = True
        '
        'lblTheorem
        '
        Me.lblTheorem.AutoSize = True
        Me.lblTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTheorem.Location = New System.Drawing.Point(853, 120)
        Me.lblTheorem.Name = "lblTheorem"
        Me.lblTheorem.Size = New System.Drawing.Size(49, 17)
        Me.lblTheorem.TabIndex = 805
        Me.lblTheorem.Text = "Theorem"
        Me.lblTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTheorem.UseCompatibleTextRendering = True
        '
        'lblQuadraticFunction
        '
        Me.lblQuadraticFunction.AutoSize = True
        Me.lblQuadraticFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuadraticFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblQuadraticFunction.Location = New System.Drawing.Point(352, 596)
        Me.lblQuadraticFunction.Name = "lblQuadraticFunction"
        Me.lblQuadraticFunction.Size = New System.Drawing.Size(100, 17)
        Me.lblQuadraticFunction.TabIndex = 803
        Me.lblQuadraticFunction.Text = "Quadratic Function"
        Me.lblQuadraticFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuadraticFunction.UseCompatibleTextRendering = True
        '
        'rtbDefinition
        '
        Me.rtbDefinition.BackColor = System.Drawing.Color.White
        Me.rtbDefinition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbDefinition.ForeColor = System.Drawing.Color.Black
        Me.rtbDefinition.Location = New System.Drawing.Point(352, 282)
        Me.rtbDefinition.Name = "rtbDefinition"
        Me.rtbDefinition.ReadOnly = True
        Me.rtbDefinition.Size = New System.Drawing.Size(300, 152)
        Me.rtbDefinition.TabIndex = 802
        Me.rtbDefinition.Text = ""
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(799, 685)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 33)
        Me.btnPrint.TabIndex = 800
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(13, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 32)
        Me.Label8.TabIndex = 799
        Me.Label8.Text = "Glossary: M - Z"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 685)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 798
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(501, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1, 651)
        Me.Label6.TabIndex = 971
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'lblSphericalCoordinates
        '
        Me.lblSphericalCoordinates.AutoSize = True
        Me.lblSphericalCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSphericalCoordinates.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSphericalCoordinates.Location = New System.Drawing.Point(686, 358)
        Me.lblSphericalCoordinates.Name = "lblSphericalCoordinates"
        Me.lblSphericalCoordinates.Size = New System.Drawing.Size(116, 17)
        Me.lblSphericalCoordinates.TabIndex = 982
        Me.lblSphericalCoordinates.Text = "Spherical Coordinates"
        Me.lblSphericalCoordinates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSphericalCoordinates.UseCompatibleTextRendering = True
        '
        'lblSpiral
        '
        Me.lblSpiral.AutoSize = True
        Me.lblSpiral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpiral.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSpiral.Location = New System.Drawing.Point(686, 375)
        Me.lblSpiral.Name = "lblSpiral"
        Me.lblSpiral.Size = New System.Drawing.Size(33, 17)
        Me.lblSpiral.TabIndex = 983
        Me.lblSpiral.Text = "Spiral"
        Me.lblSpiral.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpiral.UseCompatibleTextRendering = True
        '
        'lblRose
        '
        Me.lblRose.AutoSize = True
        Me.lblRose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRose.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRose.Location = New System.Drawing.Point(519, 596)
        Me.lblRose.Name = "lblRose"
        Me.lblRose.Size = New System.Drawing.Size(31, 17)
        Me.lblRose.TabIndex = 984
        Me.lblRose.Text = "Rose"
        Me.lblRose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRose.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(13, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(277, 18)
        Me.Label9.TabIndex = 986
        Me.Label9.Text = "Terms in black are not yet defined in the glossary."
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(13, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 18)
        Me.Label2.TabIndex = 985
        Me.Label2.Text = "Click on a term to see its meaning."
        Me.Label2.UseCompatibleTextRendering = True
        '
        'lblQuintile
        '
        Me.lblQuintile.AutoSize = True
        Me.lblQuintile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuintile.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblQuintile.Location = New System.Drawing.Point(353, 647)
        Me.lblQuintile.Name = "lblQuintile"
        Me.lblQuintile.Size = New System.Drawing.Size(43, 17)
        Me.lblQuintile.TabIndex = 987
        Me.lblQuintile.Text = "Quintile"
        Me.lblQuintile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuintile.UseCompatibleTextRendering = True
        '
        'lblTrochoid
        '
        Me.lblTrochoid.AutoSize = True
        Me.lblTrochoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrochoid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTrochoid.Location = New System.Drawing.Point(853, 310)
        Me.lblTrochoid.Name = "lblTrochoid"
        Me.lblTrochoid.Size = New System.Drawing.Size(48, 17)
        Me.lblTrochoid.TabIndex = 988
        Me.lblTrochoid.Text = "Trochoid"
        Me.lblTrochoid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTrochoid.UseCompatibleTextRendering = True
        '
        'lblSinusoidalSpiral
        '
        Me.lblSinusoidalSpiral.AutoSize = True
        Me.lblSinusoidalSpiral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSinusoidalSpiral.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSinusoidalSpiral.Location = New System.Drawing.Point(686, 222)
        Me.lblSinusoidalSpiral.Name = "lblSinusoidalSpiral"
        Me.lblSinusoidalSpiral.Size = New System.Drawing.Size(89, 17)
        Me.lblSinusoidalSpiral.TabIndex = 989
        Me.lblSinusoidalSpiral.Text = "Sinusoidal Spiral"
        Me.lblSinusoidalSpiral.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSinusoidalSpiral.UseCompatibleTextRendering = True
        '
        'lblOvalsOfCassini
        '
        Me.lblOvalsOfCassini.AutoSize = True
        Me.lblOvalsOfCassini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOvalsOfCassini.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOvalsOfCassini.Location = New System.Drawing.Point(185, 188)
        Me.lblOvalsOfCassini.Name = "lblOvalsOfCassini"
        Me.lblOvalsOfCassini.Size = New System.Drawing.Size(86, 17)
        Me.lblOvalsOfCassini.TabIndex = 990
        Me.lblOvalsOfCassini.Text = "Ovals of Cassini"
        Me.lblOvalsOfCassini.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOvalsOfCassini.UseCompatibleTextRendering = True
        '
        'lblWitchOfAgnesi
        '
        Me.lblWitchOfAgnesi.AutoSize = True
        Me.lblWitchOfAgnesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWitchOfAgnesi.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblWitchOfAgnesi.Location = New System.Drawing.Point(853, 511)
        Me.lblWitchOfAgnesi.Name = "lblWitchOfAgnesi"
        Me.lblWitchOfAgnesi.Size = New System.Drawing.Size(83, 17)
        Me.lblWitchOfAgnesi.TabIndex = 991
        Me.lblWitchOfAgnesi.Text = "Witch of Agnesi"
        Me.lblWitchOfAgnesi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWitchOfAgnesi.UseCompatibleTextRendering = True
        '
        'lblTractrix
        '
        Me.lblTractrix.AutoSize = True
        Me.lblTractrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTractrix.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTractrix.Location = New System.Drawing.Point(853, 174)
        Me.lblTractrix.Name = "lblTractrix"
        Me.lblTractrix.Size = New System.Drawing.Size(42, 17)
        Me.lblTractrix.TabIndex = 992
        Me.lblTractrix.Text = "Tractrix"
        Me.lblTractrix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTractrix.UseCompatibleTextRendering = True
        '
        'lblQuadrant
        '
        Me.lblQuadrant.AutoSize = True
        Me.lblQuadrant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuadrant.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblQuadrant.Location = New System.Drawing.Point(352, 545)
        Me.lblQuadrant.Name = "lblQuadrant"
        Me.lblQuadrant.Size = New System.Drawing.Size(51, 17)
        Me.lblQuadrant.TabIndex = 993
        Me.lblQuadrant.Text = "Quadrant"
        Me.lblQuadrant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuadrant.UseCompatibleTextRendering = True
        '
        'lblPedalCurve
        '
        Me.lblPedalCurve.AutoSize = True
        Me.lblPedalCurve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPedalCurve.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPedalCurve.Location = New System.Drawing.Point(185, 324)
        Me.lblPedalCurve.Name = "lblPedalCurve"
        Me.lblPedalCurve.Size = New System.Drawing.Size(66, 17)
        Me.lblPedalCurve.TabIndex = 995
        Me.lblPedalCurve.Text = "Pedal Curve"
        Me.lblPedalCurve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPedalCurve.UseCompatibleTextRendering = True
        '
        'lblOctant
        '
        Me.lblOctant.AutoSize = True
        Me.lblOctant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctant.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOctant.Location = New System.Drawing.Point(19, 610)
        Me.lblOctant.Name = "lblOctant"
        Me.lblOctant.Size = New System.Drawing.Size(38, 17)
        Me.lblOctant.TabIndex = 996
        Me.lblOctant.Text = "Octant"
        Me.lblOctant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctant.UseCompatibleTextRendering = True
        '
        'lblNormalDistribution
        '
        Me.lblNormalDistribution.AutoSize = True
        Me.lblNormalDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalDistribution.ForeColor = System.Drawing.Color.Black
        Me.lblNormalDistribution.Location = New System.Drawing.Point(19, 562)
        Me.lblNormalDistribution.Name = "lblNormalDistribution"
        Me.lblNormalDistribution.Size = New System.Drawing.Size(101, 17)
        Me.lblNormalDistribution.TabIndex = 997
        Me.lblNormalDistribution.Text = "Normal Distribution"
        Me.lblNormalDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNormalDistribution.UseCompatibleTextRendering = True
        '
        'lblPercent
        '
        Me.lblPercent.AutoSize = True
        Me.lblPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPercent.Location = New System.Drawing.Point(185, 341)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(43, 17)
        Me.lblPercent.TabIndex = 998
        Me.lblPercent.Text = "Percent"
        Me.lblPercent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPercent.UseCompatibleTextRendering = True
        '
        'lblOrthogonal
        '
        Me.lblOrthogonal.AutoSize = True
        Me.lblOrthogonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrthogonal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOrthogonal.Location = New System.Drawing.Point(185, 154)
        Me.lblOrthogonal.Name = "lblOrthogonal"
        Me.lblOrthogonal.Size = New System.Drawing.Size(60, 17)
        Me.lblOrthogonal.TabIndex = 999
        Me.lblOrthogonal.Text = "Orthogonal"
        Me.lblOrthogonal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOrthogonal.UseCompatibleTextRendering = True
        '
        'lblOdds
        '
        Me.lblOdds.AutoSize = True
        Me.lblOdds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdds.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOdds.Location = New System.Drawing.Point(19, 644)
        Me.lblOdds.Name = "lblOdds"
        Me.lblOdds.Size = New System.Drawing.Size(31, 17)
        Me.lblOdds.TabIndex = 1000
        Me.lblOdds.Text = "Odds"
        Me.lblOdds.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOdds.UseCompatibleTextRendering = True
        '
        'lblNephroid
        '
        Me.lblNephroid.AutoSize = True
        Me.lblNephroid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNephroid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblNephroid.Location = New System.Drawing.Point(19, 528)
        Me.lblNephroid.Name = "lblNephroid"
        Me.lblNephroid.Size = New System.Drawing.Size(50, 17)
        Me.lblNephroid.TabIndex = 1001
        Me.lblNephroid.Text = "Nephroid"
        Me.lblNephroid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNephroid.UseCompatibleTextRendering = True
        '
        'lblRightAngle
        '
        Me.lblRightAngle.AutoSize = True
        Me.lblRightAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRightAngle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRightAngle.Location = New System.Drawing.Point(519, 562)
        Me.lblRightAngle.Name = "lblRightAngle"
        Me.lblRightAngle.Size = New System.Drawing.Size(63, 17)
        Me.lblRightAngle.TabIndex = 1002
        Me.lblRightAngle.Text = "Right Angle"
        Me.lblRightAngle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRightAngle.UseCompatibleTextRendering = True
        '
        'lblOrdinate
        '
        Me.lblOrdinate.AutoSize = True
        Me.lblOrdinate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdinate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOrdinate.Location = New System.Drawing.Point(185, 137)
        Me.lblOrdinate.Name = "lblOrdinate"
        Me.lblOrdinate.Size = New System.Drawing.Size(48, 17)
        Me.lblOrdinate.TabIndex = 1006
        Me.lblOrdinate.Text = "Ordinate"
        Me.lblOrdinate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOrdinate.UseCompatibleTextRendering = True
        '
        'lblUndefinedSlope
        '
        Me.lblUndefinedSlope.AutoSize = True
        Me.lblUndefinedSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUndefinedSlope.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblUndefinedSlope.Location = New System.Drawing.Point(853, 341)
        Me.lblUndefinedSlope.Name = "lblUndefinedSlope"
        Me.lblUndefinedSlope.Size = New System.Drawing.Size(88, 17)
        Me.lblUndefinedSlope.TabIndex = 1007
        Me.lblUndefinedSlope.Text = "Undefined Slope"
        Me.lblUndefinedSlope.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUndefinedSlope.UseCompatibleTextRendering = True
        '
        'lblNumerator
        '
        Me.lblNumerator.AutoSize = True
        Me.lblNumerator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumerator.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblNumerator.Location = New System.Drawing.Point(19, 579)
        Me.lblNumerator.Name = "lblNumerator"
        Me.lblNumerator.Size = New System.Drawing.Size(58, 17)
        Me.lblNumerator.TabIndex = 1008
        Me.lblNumerator.Text = "Numerator"
        Me.lblNumerator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNumerator.UseCompatibleTextRendering = True
        '
        'lblSubtrahend
        '
        Me.lblSubtrahend.AutoSize = True
        Me.lblSubtrahend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubtrahend.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSubtrahend.Location = New System.Drawing.Point(686, 511)
        Me.lblSubtrahend.Name = "lblSubtrahend"
        Me.lblSubtrahend.Size = New System.Drawing.Size(63, 17)
        Me.lblSubtrahend.TabIndex = 1009
        Me.lblSubtrahend.Text = "Subtrahend"
        Me.lblSubtrahend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSubtrahend.UseCompatibleTextRendering = True
        '
        'lblSum
        '
        Me.lblSum.AutoSize = True
        Me.lblSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSum.Location = New System.Drawing.Point(686, 528)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(27, 17)
        Me.lblSum.TabIndex = 1010
        Me.lblSum.Text = "Sum"
        Me.lblSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSum.UseCompatibleTextRendering = True
        '
        'lblProduct
        '
        Me.lblProduct.AutoSize = True
        Me.lblProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProduct.Location = New System.Drawing.Point(353, 188)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(43, 17)
        Me.lblProduct.TabIndex = 1011
        Me.lblProduct.Text = "Product"
        Me.lblProduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProduct.UseCompatibleTextRendering = True
        '
        'lblQuotient
        '
        Me.lblQuotient.AutoSize = True
        Me.lblQuotient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuotient.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblQuotient.Location = New System.Drawing.Point(353, 664)
        Me.lblQuotient.Name = "lblQuotient"
        Me.lblQuotient.Size = New System.Drawing.Size(47, 17)
        Me.lblQuotient.TabIndex = 1012
        Me.lblQuotient.Text = "Quotient"
        Me.lblQuotient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuotient.UseCompatibleTextRendering = True
        '
        'lblRadical
        '
        Me.lblRadical.AutoSize = True
        Me.lblRadical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadical.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRadical.Location = New System.Drawing.Point(519, 52)
        Me.lblRadical.Name = "lblRadical"
        Me.lblRadical.Size = New System.Drawing.Size(42, 17)
        Me.lblRadical.TabIndex = 1013
        Me.lblRadical.Text = "Radical"
        Me.lblRadical.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRadical.UseCompatibleTextRendering = True
        '
        'lblProperFraction
        '
        Me.lblProperFraction.AutoSize = True
        Me.lblProperFraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperFraction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProperFraction.Location = New System.Drawing.Point(352, 222)
        Me.lblProperFraction.Name = "lblProperFraction"
        Me.lblProperFraction.Size = New System.Drawing.Size(82, 17)
        Me.lblProperFraction.TabIndex = 1016
        Me.lblProperFraction.Text = "Proper Fraction"
        Me.lblProperFraction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProperFraction.UseCompatibleTextRendering = True
        '
        'lblMinuend
        '
        Me.lblMinuend.AutoSize = True
        Me.lblMinuend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinuend.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMinuend.Location = New System.Drawing.Point(18, 294)
        Me.lblMinuend.Name = "lblMinuend"
        Me.lblMinuend.Size = New System.Drawing.Size(48, 17)
        Me.lblMinuend.TabIndex = 1017
        Me.lblMinuend.Text = "Minuend"
        Me.lblMinuend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMinuend.UseCompatibleTextRendering = True
        '
        'lblMixedNumber
        '
        Me.lblMixedNumber.AutoSize = True
        Me.lblMixedNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixedNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMixedNumber.Location = New System.Drawing.Point(18, 311)
        Me.lblMixedNumber.Name = "lblMixedNumber"
        Me.lblMixedNumber.Size = New System.Drawing.Size(78, 17)
        Me.lblMixedNumber.TabIndex = 1018
        Me.lblMixedNumber.Text = "Mixed Number"
        Me.lblMixedNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMixedNumber.UseCompatibleTextRendering = True
        '
        'lblMultiplicand
        '
        Me.lblMultiplicand.AutoSize = True
        Me.lblMultiplicand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiplicand.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMultiplicand.Location = New System.Drawing.Point(18, 409)
        Me.lblMultiplicand.Name = "lblMultiplicand"
        Me.lblMultiplicand.Size = New System.Drawing.Size(64, 17)
        Me.lblMultiplicand.TabIndex = 1019
        Me.lblMultiplicand.Text = "Multiplicand"
        Me.lblMultiplicand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMultiplicand.UseCompatibleTextRendering = True
        '
        'lblMultiplier
        '
        Me.lblMultiplier.AutoSize = True
        Me.lblMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiplier.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMultiplier.Location = New System.Drawing.Point(18, 443)
        Me.lblMultiplier.Name = "lblMultiplier"
        Me.lblMultiplier.Size = New System.Drawing.Size(50, 17)
        Me.lblMultiplier.TabIndex = 1020
        Me.lblMultiplier.Text = "Multiplier"
        Me.lblMultiplier.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMultiplier.UseCompatibleTextRendering = True
        '
        'lblNegativeNumber
        '
        Me.lblNegativeNumber.AutoSize = True
        Me.lblNegativeNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegativeNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblNegativeNumber.Location = New System.Drawing.Point(19, 511)
        Me.lblNegativeNumber.Name = "lblNegativeNumber"
        Me.lblNegativeNumber.Size = New System.Drawing.Size(92, 17)
        Me.lblNegativeNumber.TabIndex = 1021
        Me.lblNegativeNumber.Text = "Negative Number"
        Me.lblNegativeNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNegativeNumber.UseCompatibleTextRendering = True
        '
        'lblPositiveNumber
        '
        Me.lblPositiveNumber.AutoSize = True
        Me.lblPositiveNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPositiveNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPositiveNumber.Location = New System.Drawing.Point(185, 613)
        Me.lblPositiveNumber.Name = "lblPositiveNumber"
        Me.lblPositiveNumber.Size = New System.Drawing.Size(87, 17)
        Me.lblPositiveNumber.TabIndex = 1022
        Me.lblPositiveNumber.Text = "Positive Number"
        Me.lblPositiveNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPositiveNumber.UseCompatibleTextRendering = True
        '
        'lblProportion
        '
        Me.lblProportion.AutoSize = True
        Me.lblProportion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProportion.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProportion.Location = New System.Drawing.Point(352, 239)
        Me.lblProportion.Name = "lblProportion"
        Me.lblProportion.Size = New System.Drawing.Size(56, 17)
        Me.lblProportion.TabIndex = 1023
        Me.lblProportion.Text = "Proportion"
        Me.lblProportion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProportion.UseCompatibleTextRendering = True
        '
        'lblReciprocal
        '
        Me.lblReciprocal.AutoSize = True
        Me.lblReciprocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReciprocal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblReciprocal.Location = New System.Drawing.Point(519, 222)
        Me.lblReciprocal.Name = "lblReciprocal"
        Me.lblReciprocal.Size = New System.Drawing.Size(58, 17)
        Me.lblReciprocal.TabIndex = 1024
        Me.lblReciprocal.Text = "Reciprocal"
        Me.lblReciprocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReciprocal.UseCompatibleTextRendering = True
        '
        'lblRounding
        '
        Me.lblRounding.AutoSize = True
        Me.lblRounding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRounding.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRounding.Location = New System.Drawing.Point(519, 647)
        Me.lblRounding.Name = "lblRounding"
        Me.lblRounding.Size = New System.Drawing.Size(53, 17)
        Me.lblRounding.TabIndex = 1025
        Me.lblRounding.Text = "Rounding"
        Me.lblRounding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRounding.UseCompatibleTextRendering = True
        '
        'lblSimilarTerms
        '
        Me.lblSimilarTerms.AutoSize = True
        Me.lblSimilarTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimilarTerms.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSimilarTerms.Location = New System.Drawing.Point(686, 137)
        Me.lblSimilarTerms.Name = "lblSimilarTerms"
        Me.lblSimilarTerms.Size = New System.Drawing.Size(74, 17)
        Me.lblSimilarTerms.TabIndex = 1029
        Me.lblSimilarTerms.Text = "Similar Terms"
        Me.lblSimilarTerms.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSimilarTerms.UseCompatibleTextRendering = True
        '
        'lblSimultaneousEquations
        '
        Me.lblSimultaneousEquations.AutoSize = True
        Me.lblSimultaneousEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimultaneousEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSimultaneousEquations.Location = New System.Drawing.Point(686, 171)
        Me.lblSimultaneousEquations.Name = "lblSimultaneousEquations"
        Me.lblSimultaneousEquations.Size = New System.Drawing.Size(126, 17)
        Me.lblSimultaneousEquations.TabIndex = 1030
        Me.lblSimultaneousEquations.Text = "Simultaneous Equations"
        Me.lblSimultaneousEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSimultaneousEquations.UseCompatibleTextRendering = True
        '
        'lblSurd
        '
        Me.lblSurd.AutoSize = True
        Me.lblSurd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurd.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSurd.Location = New System.Drawing.Point(686, 562)
        Me.lblSurd.Name = "lblSurd"
        Me.lblSurd.Size = New System.Drawing.Size(28, 17)
        Me.lblSurd.TabIndex = 1031
        Me.lblSurd.Text = "Surd"
        Me.lblSurd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSurd.UseCompatibleTextRendering = True
        '
        'lblTerm
        '
        Me.lblTerm.AutoSize = True
        Me.lblTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerm.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTerm.Location = New System.Drawing.Point(853, 86)
        Me.lblTerm.Name = "lblTerm"
        Me.lblTerm.Size = New System.Drawing.Size(31, 17)
        Me.lblTerm.TabIndex = 1032
        Me.lblTerm.Text = "Term"
        Me.lblTerm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTerm.UseCompatibleTextRendering = True
        '
        'lblUnlikeTerms
        '
        Me.lblUnlikeTerms.AutoSize = True
        Me.lblUnlikeTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnlikeTerms.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblUnlikeTerms.Location = New System.Drawing.Point(853, 375)
        Me.lblUnlikeTerms.Name = "lblUnlikeTerms"
        Me.lblUnlikeTerms.Size = New System.Drawing.Size(71, 17)
        Me.lblUnlikeTerms.TabIndex = 1033
        Me.lblUnlikeTerms.Text = "Unlike Terms"
        Me.lblUnlikeTerms.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnlikeTerms.UseCompatibleTextRendering = True
        '
        'lblVariable
        '
        Me.lblVariable.AutoSize = True
        Me.lblVariable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariable.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblVariable.Location = New System.Drawing.Point(853, 409)
        Me.lblVariable.Name = "lblVariable"
        Me.lblVariable.Size = New System.Drawing.Size(46, 17)
        Me.lblVariable.TabIndex = 1034
        Me.lblVariable.Text = "Variable"
        Me.lblVariable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVariable.UseCompatibleTextRendering = True
        '
        'lblYaxis
        '
        Me.lblYaxis.AutoSize = True
        Me.lblYaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYaxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblYaxis.Location = New System.Drawing.Point(853, 579)
        Me.lblYaxis.Name = "lblYaxis"
        Me.lblYaxis.Size = New System.Drawing.Size(35, 17)
        Me.lblYaxis.TabIndex = 1035
        Me.lblYaxis.Text = "y-Axis"
        Me.lblYaxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblYaxis.UseCompatibleTextRendering = True
        '
        'lblXaxis
        '
        Me.lblXaxis.AutoSize = True
        Me.lblXaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXaxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblXaxis.Location = New System.Drawing.Point(853, 545)
        Me.lblXaxis.Name = "lblXaxis"
        Me.lblXaxis.Size = New System.Drawing.Size(35, 17)
        Me.lblXaxis.TabIndex = 1036
        Me.lblXaxis.Text = "x-Axis"
        Me.lblXaxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXaxis.UseCompatibleTextRendering = True
        '
        'lblZaxis
        '
        Me.lblZaxis.AutoSize = True
        Me.lblZaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZaxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblZaxis.Location = New System.Drawing.Point(853, 613)
        Me.lblZaxis.Name = "lblZaxis"
        Me.lblZaxis.Size = New System.Drawing.Size(35, 17)
        Me.lblZaxis.TabIndex = 1037
        Me.lblZaxis.Text = "z-Axis"
        Me.lblZaxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZaxis.UseCompatibleTextRendering = True
        '
        'lblMidpoint
        '
        Me.lblMidpoint.AutoSize = True
        Me.lblMidpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMidpoint.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMidpoint.Location = New System.Drawing.Point(18, 259)
        Me.lblMidpoint.Name = "lblMidpoint"
        Me.lblMidpoint.Size = New System.Drawing.Size(47, 17)
        Me.lblMidpoint.TabIndex = 1038
        Me.lblMidpoint.Text = "Midpoint"
        Me.lblMidpoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMidpoint.UseCompatibleTextRendering = True
        '
        'lblOrderOfOperations
        '
        Me.lblOrderOfOperations.AutoSize = True
        Me.lblOrderOfOperations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrderOfOperations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOrderOfOperations.Location = New System.Drawing.Point(185, 120)
        Me.lblOrderOfOperations.Name = "lblOrderOfOperations"
        Me.lblOrderOfOperations.Size = New System.Drawing.Size(104, 17)
        Me.lblOrderOfOperations.TabIndex = 1039
        Me.lblOrderOfOperations.Text = "Order of Operations"
        Me.lblOrderOfOperations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOrderOfOperations.UseCompatibleTextRendering = True
        '
        'lblPartialFractions
        '
        Me.lblPartialFractions.AutoSize = True
        Me.lblPartialFractions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartialFractions.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPartialFractions.Location = New System.Drawing.Point(185, 290)
        Me.lblPartialFractions.Name = "lblPartialFractions"
        Me.lblPartialFractions.Size = New System.Drawing.Size(86, 17)
        Me.lblPartialFractions.TabIndex = 1040
        Me.lblPartialFractions.Text = "Partial Fractions"
        Me.lblPartialFractions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPartialFractions.UseCompatibleTextRendering = True
        '
        'lblPythagoreanTheorem
        '
        Me.lblPythagoreanTheorem.AutoSize = True
        Me.lblPythagoreanTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPythagoreanTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPythagoreanTheorem.Location = New System.Drawing.Point(353, 494)
        Me.lblPythagoreanTheorem.Name = "lblPythagoreanTheorem"
        Me.lblPythagoreanTheorem.Size = New System.Drawing.Size(117, 17)
        Me.lblPythagoreanTheorem.TabIndex = 1041
        Me.lblPythagoreanTheorem.Text = "Pythagorean Theorem"
        Me.lblPythagoreanTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPythagoreanTheorem.UseCompatibleTextRendering = True
        '
        'lblRemainderTheorem
        '
        Me.lblRemainderTheorem.AutoSize = True
        Me.lblRemainderTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemainderTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRemainderTheorem.Location = New System.Drawing.Point(519, 511)
        Me.lblRemainderTheorem.Name = "lblRemainderTheorem"
        Me.lblRemainderTheorem.Size = New System.Drawing.Size(108, 17)
        Me.lblRemainderTheorem.TabIndex = 1042
        Me.lblRemainderTheorem.Text = "Remainder Theorem"
        Me.lblRemainderTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemainderTheorem.UseCompatibleTextRendering = True
        '
        'lblStretch
        '
        Me.lblStretch.AutoSize = True
        Me.lblStretch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStretch.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblStretch.Location = New System.Drawing.Point(686, 460)
        Me.lblStretch.Name = "lblStretch"
        Me.lblStretch.Size = New System.Drawing.Size(123, 17)
        Me.lblStretch.TabIndex = 1043
        Me.lblStretch.Text = "Stretch or Compression"
        Me.lblStretch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStretch.UseCompatibleTextRendering = True
        '
        'lblSummationNotation
        '
        Me.lblSummationNotation.AutoSize = True
        Me.lblSummationNotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummationNotation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSummationNotation.Location = New System.Drawing.Point(686, 545)
        Me.lblSummationNotation.Name = "lblSummationNotation"
        Me.lblSummationNotation.Size = New System.Drawing.Size(107, 17)
        Me.lblSummationNotation.TabIndex = 1044
        Me.lblSummationNotation.Text = "Summation Notation"
        Me.lblSummationNotation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSummationNotation.UseCompatibleTextRendering = True
        '
        'lblProductNotation
        '
        Me.lblProductNotation.AutoSize = True
        Me.lblProductNotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductNotation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProductNotation.Location = New System.Drawing.Point(353, 205)
        Me.lblProductNotation.Name = "lblProductNotation"
        Me.lblProductNotation.Size = New System.Drawing.Size(88, 17)
        Me.lblProductNotation.TabIndex = 1045
        Me.lblProductNotation.Text = "Product Notation"
        Me.lblProductNotation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductNotation.UseCompatibleTextRendering = True
        '
        'lblVerticalLineTest
        '
        Me.lblVerticalLineTest.AutoSize = True
        Me.lblVerticalLineTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerticalLineTest.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblVerticalLineTest.Location = New System.Drawing.Point(853, 460)
        Me.lblVerticalLineTest.Name = "lblVerticalLineTest"
        Me.lblVerticalLineTest.Size = New System.Drawing.Size(92, 17)
        Me.lblVerticalLineTest.TabIndex = 1046
        Me.lblVerticalLineTest.Text = "Vertical Line Test"
        Me.lblVerticalLineTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVerticalLineTest.UseCompatibleTextRendering = True
        '
        'lblPrecision
        '
        Me.lblPrecision.AutoSize = True
        Me.lblPrecision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecision.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPrecision.Location = New System.Drawing.Point(185, 647)
        Me.lblPrecision.Name = "lblPrecision"
        Me.lblPrecision.Size = New System.Drawing.Size(51, 17)
        Me.lblPrecision.TabIndex = 1047
        Me.lblPrecision.Text = "Precision"
        Me.lblPrecision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrecision.UseCompatibleTextRendering = True
        '
        'lblSimpleInterest
        '
        Me.lblSimpleInterest.AutoSize = True
        Me.lblSimpleInterest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimpleInterest.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSimpleInterest.Location = New System.Drawing.Point(686, 154)
        Me.lblSimpleInterest.Name = "lblSimpleInterest"
        Me.lblSimpleInterest.Size = New System.Drawing.Size(80, 17)
        Me.lblSimpleInterest.TabIndex = 1048
        Me.lblSimpleInterest.Text = "Simple Interest"
        Me.lblSimpleInterest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSimpleInterest.UseCompatibleTextRendering = True
        '
        'lblPreImage
        '
        Me.lblPreImage.AutoSize = True
        Me.lblPreImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreImage.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPreImage.Location = New System.Drawing.Point(185, 664)
        Me.lblPreImage.Name = "lblPreImage"
        Me.lblPreImage.Size = New System.Drawing.Size(57, 17)
        Me.lblPreImage.TabIndex = 1050
        Me.lblPreImage.Text = "Pre-Image"
        Me.lblPreImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPreImage.UseCompatibleTextRendering = True
        '
        'lblPoissonDistribution
        '
        Me.lblPoissonDistribution.AutoSize = True
        Me.lblPoissonDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoissonDistribution.ForeColor = System.Drawing.Color.Black
        Me.lblPoissonDistribution.Location = New System.Drawing.Point(185, 477)
        Me.lblPoissonDistribution.Name = "lblPoissonDistribution"
        Me.lblPoissonDistribution.Size = New System.Drawing.Size(104, 17)
        Me.lblPoissonDistribution.TabIndex = 1051
        Me.lblPoissonDistribution.Text = "Poisson Distribution"
        Me.lblPoissonDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPoissonDistribution.UseCompatibleTextRendering = True
        '
        'lblUniformDistribution
        '
        Me.lblUniformDistribution.AutoSize = True
        Me.lblUniformDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniformDistribution.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblUniformDistribution.Location = New System.Drawing.Point(853, 358)
        Me.lblUniformDistribution.Name = "lblUniformDistribution"
        Me.lblUniformDistribution.Size = New System.Drawing.Size(104, 17)
        Me.lblUniformDistribution.TabIndex = 1052
        Me.lblUniformDistribution.Text = "Uniform Distribution"
        Me.lblUniformDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUniformDistribution.UseCompatibleTextRendering = True
        '
        'lblOrthonormal
        '
        Me.lblOrthonormal.AutoSize = True
        Me.lblOrthonormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrthonormal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblOrthonormal.Location = New System.Drawing.Point(185, 171)
        Me.lblOrthonormal.Name = "lblOrthonormal"
        Me.lblOrthonormal.Size = New System.Drawing.Size(67, 17)
        Me.lblOrthonormal.TabIndex = 1053
        Me.lblOrthonormal.Text = "Orthonormal"
        Me.lblOrthonormal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOrthonormal.UseCompatibleTextRendering = True
        '
        'lblPrincipal
        '
        Me.lblPrincipal.AutoSize = True
        Me.lblPrincipal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrincipal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPrincipal.Location = New System.Drawing.Point(353, 103)
        Me.lblPrincipal.Name = "lblPrincipal"
        Me.lblPrincipal.Size = New System.Drawing.Size(48, 17)
        Me.lblPrincipal.TabIndex = 1054
        Me.lblPrincipal.Text = "Principal"
        Me.lblPrincipal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrincipal.UseCompatibleTextRendering = True
        '
        'lblRoulette
        '
        Me.lblRoulette.AutoSize = True
        Me.lblRoulette.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoulette.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRoulette.Location = New System.Drawing.Point(519, 630)
        Me.lblRoulette.Name = "lblRoulette"
        Me.lblRoulette.Size = New System.Drawing.Size(46, 17)
        Me.lblRoulette.TabIndex = 1055
        Me.lblRoulette.Text = "Roulette"
        Me.lblRoulette.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRoulette.UseCompatibleTextRendering = True
        '
        'lblTrisectrix
        '
        Me.lblTrisectrix.AutoSize = True
        Me.lblTrisectrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrisectrix.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTrisectrix.Location = New System.Drawing.Point(853, 293)
        Me.lblTrisectrix.Name = "lblTrisectrix"
        Me.lblTrisectrix.Size = New System.Drawing.Size(50, 17)
        Me.lblTrisectrix.TabIndex = 1056
        Me.lblTrisectrix.Text = "Trisectrix"
        Me.lblTrisectrix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTrisectrix.UseCompatibleTextRendering = True
        '
        'lblRiemannZetaFunction
        '
        Me.lblRiemannZetaFunction.AutoSize = True
        Me.lblRiemannZetaFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiemannZetaFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRiemannZetaFunction.Location = New System.Drawing.Point(519, 545)
        Me.lblRiemannZetaFunction.Name = "lblRiemannZetaFunction"
        Me.lblRiemannZetaFunction.Size = New System.Drawing.Size(122, 17)
        Me.lblRiemannZetaFunction.TabIndex = 1058
        Me.lblRiemannZetaFunction.Text = "Riemann Zeta Function"
        Me.lblRiemannZetaFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRiemannZetaFunction.UseCompatibleTextRendering = True
        '
        'lblZero
        '
        Me.lblZero.AutoSize = True
        Me.lblZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZero.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblZero.Location = New System.Drawing.Point(853, 630)
        Me.lblZero.Name = "lblZero"
        Me.lblZero.Size = New System.Drawing.Size(108, 17)
        Me.lblZero.TabIndex = 1057
        Me.lblZero.Text = "Zero of a Polynomial"
        Me.lblZero.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZero.UseCompatibleTextRendering = True
        '
        'lblMultiplicity
        '
        Me.lblMultiplicity.AutoSize = True
        Me.lblMultiplicity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiplicity.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMultiplicity.Location = New System.Drawing.Point(18, 426)
        Me.lblMultiplicity.Name = "lblMultiplicity"
        Me.lblMultiplicity.Size = New System.Drawing.Size(57, 17)
        Me.lblMultiplicity.TabIndex = 1059
        Me.lblMultiplicity.Text = "Multiplicity"
        Me.lblMultiplicity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMultiplicity.UseCompatibleTextRendering = True
        '
        'lblRecursiveFormula
        '
        Me.lblRecursiveFormula.AutoSize = True
        Me.lblRecursiveFormula.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecursiveFormula.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRecursiveFormula.Location = New System.Drawing.Point(519, 460)
        Me.lblRecursiveFormula.Name = "lblRecursiveFormula"
        Me.lblRecursiveFormula.Size = New System.Drawing.Size(99, 17)
        Me.lblRecursiveFormula.TabIndex = 1060
        Me.lblRecursiveFormula.Text = "Recursive Formula"
        Me.lblRecursiveFormula.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRecursiveFormula.UseCompatibleTextRendering = True
        '
        'lblSeed
        '
        Me.lblSeed.AutoSize = True
        Me.lblSeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeed.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSeed.Location = New System.Drawing.Point(686, 86)
        Me.lblSeed.Name = "lblSeed"
        Me.lblSeed.Size = New System.Drawing.Size(31, 17)
        Me.lblSeed.TabIndex = 1061
        Me.lblSeed.Text = "Seed"
        Me.lblSeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSeed.UseCompatibleTextRendering = True
        '
        'lblPeriod
        '
        Me.lblPeriod.AutoSize = True
        Me.lblPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPeriod.Location = New System.Drawing.Point(185, 409)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(37, 17)
        Me.lblPeriod.TabIndex = 1111
        Me.lblPeriod.Text = "Period"
        Me.lblPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriod.UseCompatibleTextRendering = True
        '
        'lblPeriodicFunction
        '
        Me.lblPeriodicFunction.AutoSize = True
        Me.lblPeriodicFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodicFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPeriodicFunction.Location = New System.Drawing.Point(185, 426)
        Me.lblPeriodicFunction.Name = "lblPeriodicFunction"
        Me.lblPeriodicFunction.Size = New System.Drawing.Size(92, 17)
        Me.lblPeriodicFunction.TabIndex = 1110
        Me.lblPeriodicFunction.Text = "Periodic Function"
        Me.lblPeriodicFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodicFunction.UseCompatibleTextRendering = True
        '
        'Glossary_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.lblPeriodicFunction)
        Me.Controls.Add(Me.lblSeed)
        Me.Controls.Add(Me.lblRecursiveFormula)
        Me.Controls.Add(Me.lblMultiplicity)
        Me.Controls.Add(Me.lblRiemannZetaFunction)
        Me.Controls.Add(Me.lblZero)
        Me.Controls.Add(Me.lblTrisectrix)
        Me.Controls.Add(Me.lblRoulette)
        Me.Controls.Add(Me.lblPrincipal)
        Me.Controls.Add(Me.lblOrthonormal)
        Me.Controls.Add(Me.lblUniformDistribution)
        Me.Controls.Add(Me.lblPoissonDistribution)
        Me.Controls.Add(Me.lblPreImage)
        Me.Controls.Add(Me.lblSimpleInterest)
        Me.Controls.Add(Me.lblPrecision)
        Me.Controls.Add(Me.lblVerticalLineTest)
        Me.Controls.Add(Me.lblProductNotation)
        Me.Controls.Add(Me.lblSummationNotation)
        Me.Controls.Add(Me.lblStretch)
        Me.Controls.Add(Me.lblRemainderTheorem)
        Me.Controls.Add(Me.lblPythagoreanTheorem)
        Me.Controls.Add(Me.lblPartialFractions)
        Me.Controls.Add(Me.lblOrderOfOperations)
        Me.Controls.Add(Me.lblMidpoint)
        Me.Controls.Add(Me.lblZaxis)
        Me.Controls.Add(Me.lblXaxis)
        Me.Controls.Add(Me.lblYaxis)
        Me.Controls.Add(Me.lblVariable)
        Me.Controls.Add(Me.lblUnlikeTerms)
        Me.Controls.Add(Me.lblTerm)
        Me.Controls.Add(Me.lblSurd)
        Me.Controls.Add(Me.lblSimultaneousEquations)
        Me.Controls.Add(Me.lblSimilarTerms)
        Me.Controls.Add(Me.lblRounding)
        Me.Controls.Add(Me.lblReciprocal)
        Me.Controls.Add(Me.lblProportion)
        Me.Controls.Add(Me.lblPositiveNumber)
        Me.Controls.Add(Me.lblNegativeNumber)
        Me.Controls.Add(Me.lblMultiplier)
        Me.Controls.Add(Me.lblMultiplicand)
        Me.Controls.Add(Me.lblMixedNumber)
        Me.Controls.Add(Me.lblMinuend)
        Me.Controls.Add(Me.lblProperFraction)
        Me.Controls.Add(Me.lblRadical)
        Me.Controls.Add(Me.lblQuotient)
        Me.Controls.Add(Me.lblProduct)
        Me.Controls.Add(Me.lblSum)
        Me.Controls.Add(Me.lblSubtrahend)
        Me.Controls.Add(Me.lblNumerator)
        Me.Controls.Add(Me.lblUndefinedSlope)
        Me.Controls.Add(Me.lblOrdinate)
        Me.Controls.Add(Me.lblRightAngle)
        Me.Controls.Add(Me.lblNephroid)
        Me.Controls.Add(Me.lblOdds)
        Me.Controls.Add(Me.lblOrthogonal)
        Me.Controls.Add(Me.lblPercent)
        Me.Controls.Add(Me.lblNormalDistribution)
        Me.Controls.Add(Me.lblOctant)
        Me.Controls.Add(Me.lblPedalCurve)
        Me.Controls.Add(Me.lblQuadrant)
        Me.Controls.Add(Me.lblTractrix)
        Me.Controls.Add(Me.lblWitchOfAgnesi)
        Me.Controls.Add(Me.lblOvalsOfCassini)
        Me.Controls.Add(Me.lblSinusoidalSpiral)
        Me.Controls.Add(Me.lblTrochoid)
        Me.Controls.Add(Me.lblQuintile)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblRose)
        Me.Controls.Add(Me.lblSpiral)
        Me.Controls.Add(Me.lblSphericalCoordinates)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblParametricEquations)
        Me.Controls.Add(Me.lblSlope)
        Me.Controls.Add(Me.lblMonomial)
        Me.Controls.Add(Me.lblTrinomial)
        Me.Controls.Add(Me.lblPolynomial)
        Me.Controls.Add(Me.lblPresentValue)
        Me.Controls.Add(Me.lblTransverseAxis)
        Me.Controls.Add(Me.lblSkewness)
        Me.Controls.Add(Me.lblPercentile)
        Me.Controls.Add(Me.lblOddFunction)
        Me.Controls.Add(Me.lblQuartile)
        Me.Controls.Add(Me.lblRangeFunction)
        Me.Controls.Add(Me.lblRangeStatistical)
        Me.Controls.Add(Me.lblNaturalLog)
        Me.Controls.Add(Me.lblTangentToACurve)
        Me.Controls.Add(Me.lblMonteCarlo)
        Me.Controls.Add(Me.lblQuadraticEquation)
        Me.Controls.Add(Me.lblVector)
        Me.Controls.Add(Me.lblPythagoreanMeans)
        Me.Controls.Add(Me.lblScientificNotation)
        Me.Controls.Add(Me.lblSystemOfEquations)
        Me.Controls.Add(Me.lblOneToOneFunction)
        Me.Controls.Add(Me.lblPolarCoordinates)
        Me.Controls.Add(Me.lblRectangularCoordinates)
        Me.Controls.Add(Me.lblRationalFunction)
        Me.Controls.Add(Me.lblSequence)
        Me.Controls.Add(Me.lblSeries)
        Me.Controls.Add(Me.lblPrimeFactorization)
        Me.Controls.Add(Me.lblPseudoRandom)
        Me.Controls.Add(Me.lblPrimeNumber)
        Me.Controls.Add(Me.lblTheoreticalProbability)
        Me.Controls.Add(Me.lblProbabilityDistribution)
        Me.Controls.Add(Me.lblSyntheticDivision)
        Me.Controls.Add(Me.lblModuloArithmetic)
        Me.Controls.Add(Me.lblMatrix)
        Me.Controls.Add(Me.lblSubstitution)
        Me.Controls.Add(Me.lblParallel)
        Me.Controls.Add(Me.lblPerpendicular)
        Me.Controls.Add(Me.lblPEMDAS)
        Me.Controls.Add(Me.lblParabola)
        Me.Controls.Add(Me.lblRegion)
        Me.Controls.Add(Me.lblScalar)
        Me.Controls.Add(Me.lblPermutation)
        Me.Controls.Add(Me.lblMinorAxis)
        Me.Controls.Add(Me.lblProbability)
        Me.Controls.Add(Me.lblMajorAxis)
        Me.Controls.Add(Me.lblRadius)
        Me.Controls.Add(Me.lblSymmetry)
        Me.Controls.Add(Me.lblSkewLines)
        Me.Controls.Add(Me.lblMean)
        Me.Controls.Add(Me.lblMedian)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.lblPower)
        Me.Controls.Add(Me.lblPoint)
        Me.Controls.Add(Me.lblMeasures)
        Me.Controls.Add(Me.lblRatio)
        Me.Controls.Add(Me.lblTranslation)
        Me.Controls.Add(Me.lblTransformation)
        Me.Controls.Add(Me.lblRotation)
        Me.Controls.Add(Me.lblReflection)
        Me.Controls.Add(Me.lblParameter)
        Me.Controls.Add(Me.lblPrincipalRoot)
        Me.Controls.Add(Me.lblMagnitude)
        Me.Controls.Add(Me.lblVertex)
        Me.Controls.Add(Me.lblSquareRoot)
        Me.Controls.Add(Me.lblRootFunction)
        Me.Controls.Add(Me.lblTrancendentalNumber)
        Me.Controls.Add(Me.lblRationalNumber)
        Me.Controls.Add(Me.lblRealNumber)
        Me.Controls.Add(Me.lblWholeNumber)
        Me.Controls.Add(Me.lblNaturalNumber)
        Me.Controls.Add(Me.lblPhi)
        Me.Controls.Add(Me.lblPi)
        Me.Controls.Add(Me.lblStandardForm)
        Me.Controls.Add(Me.lblSlopeIntecept)
        Me.Controls.Add(Me.lblPointSlope)
        Me.Controls.Add(Me.lblSine)
        Me.Controls.Add(Me.lblTangent)
        Me.Controls.Add(Me.lblTrigonometry)
        Me.Controls.Add(Me.lblTheorem)
        Me.Controls.Add(Me.lblQuadraticFunction)
        Me.Controls.Add(Me.rtbDefinition)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.Label6)
        Me.Name = "Glossary_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Glossary M to Z"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
