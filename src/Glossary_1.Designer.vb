Partial Class Glossary_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblBinomial = New System.Windows.Forms.Label()
        Me.lblInflectionPoint = New System.Windows.Forms.Label()
        Me.lblLocalMinimum = New System.Windows.Forms.Label()
        Me.lblLocalMaximum = New System.Windows.Forms.Label()
        Me.lblGrowth = New System.Windows.Forms.Label()
        Me.lblDecay = New System.Windows.Forms.Label()
        Me.lblFutureValue = New System.Windows.Forms.Label()
        Me.lblFocalAxis = New System.Windows.Forms.Label()
        Me.lblCompressionStretch = New System.Windows.Forms.Label()
        Me.lblLinearCombination = New System.Windows.Forms.Label()
        Me.lblLinearlyIndependent = New System.Windows.Forms.Label()
        Me.lblDegreePolynomial = New System.Windows.Forms.Label()
        Me.lblEvenFunction = New System.Windows.Forms.Label()
        Me.lblDomain = New System.Windows.Forms.Label()
        Me.lblGeneralFormCubic = New System.Windows.Forms.Label()
        Me.lblContinuous = New System.Windows.Forms.Label()
        Me.lblDiscontinuity = New System.Windows.Forms.Label()
        Me.lblCurve = New System.Windows.Forms.Label()
        Me.lblIndependentVariable = New System.Windows.Forms.Label()
        Me.lblDependentVariable = New System.Windows.Forms.Label()
        Me.lblCommonLog = New System.Windows.Forms.Label()
        Me.lblFibonacci = New System.Windows.Forms.Label()
        Me.lblAlgorithm = New System.Windows.Forms.Label()
        Me.lblLatinHypercube = New System.Windows.Forms.Label()
        Me.lblCoefficient = New System.Windows.Forms.Label()
        Me.lblFactorial = New System.Windows.Forms.Label()
        Me.lblArithmeticMean = New System.Windows.Forms.Label()
        Me.lblGeometricMean = New System.Windows.Forms.Label()
        Me.lblHarmonicMean = New System.Windows.Forms.Label()
        Me.lblEquidistant = New System.Windows.Forms.Label()
        Me.lblDirectrix = New System.Windows.Forms.Label()
        Me.lblEuclideanSpace = New System.Windows.Forms.Label()
        Me.lblFunction = New System.Windows.Forms.Label()
        Me.lblArithmetricSequence = New System.Windows.Forms.Label()
        Me.lblGeometricSequence = New System.Windows.Forms.Label()
        Me.lblHarmonicSequence = New System.Windows.Forms.Label()
        Me.lblExperimentalProbability = New System.Windows.Forms.Label()
        Me.lblGCF = New System.Windows.Forms.Label()
        Me.lblLCM = New System.Windows.Forms.Label()
        Me.lblInterest = New System.Windows.Forms.Label()
        Me.lblElimination = New System.Windows.Forms.Label()
        Me.lblGeneralConic = New System.Windows.Forms.Label()
        Me.lblConicSection = New System.Windows.Forms.Label()
        Me.lblHyperbola = New System.Windows.Forms.Label()
        Me.lblCircle = New System.Windows.Forms.Label()
        Me.lblEllipse = New System.Windows.Forms.Label()
        Me.lblCartesianPlane = New System.Windows.Forms.Label()
        Me.lblComplexPlane = New System.Windows.Forms.Label()
        Me.lblCombination = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblCenter = New System.Windows.Forms.Label()
        Me.lblEccentricity = New System.Windows.Forms.Label()
        Me.lblDiameter = New System.Windows.Forms.Label()
        Me.lblLogarithmicFunction = New System.Windows.Forms.Label()
        Me.lblLogarithmicEquation = New System.Windows.Forms.Label()
        Me.lblLogarithm = New System.Windows.Forms.Label()
        Me.lblExponentialFunction = New System.Windows.Forms.Label()
        Me.lblExponentialEquation = New System.Windows.Forms.Label()
        Me.lblExponent = New System.Windows.Forms.Label()
        Me.lblFocus = New System.Windows.Forms.Label()
        Me.lblConjugate = New System.Windows.Forms.Label()
        Me.lblEquation = New System.Windows.Forms.Label()
        Me.lblInequality = New System.Windows.Forms.Label()
        Me.lblAbsoluteValue = New System.Windows.Forms.Label()
        Me.lblCubeRoot = New System.Windows.Forms.Label()
        Me.lblAlgebra = New System.Windows.Forms.Label()
        Me.lblAlgebraicNumber = New System.Windows.Forms.Label()
        Me.lblIrrationalNumber = New System.Windows.Forms.Label()
        Me.lblImaginaryNumber = New System.Windows.Forms.Label()
        Me.lblInteger = New System.Windows.Forms.Label()
        Me.lblCountingNumber = New System.Windows.Forms.Label()
        Me.lblComplexNumber = New System.Windows.Forms.Label()
        Me.lblAxisOfSymmetry = New System.Windows.Forms.Label()
        Me.lblAxis = New System.Windows.Forms.Label()
        Me.lblE = New System.Windows.Forms.Label()
        Me.lblI = New System.Windows.Forms.Label()
        Me.lblGamma = New System.Windows.Forms.Label()
        Me.lblConstant = New System.Windows.Forms.Label()
        Me.lblGeneralFormQuadratic = New System.Windows.Forms.Label()
        Me.lblFactor = New System.Windows.Forms.Label()
        Me.lblDiscriminant = New System.Windows.Forms.Label()
        Me.lblCosine = New System.Windows.Forms.Label()
        Me.lblCubicFunction = New System.Windows.Forms.Label()
        Me.rtbDefinition = New SelectSafeRichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCartesianCoordinates = New System.Windows.Forms.Label()
        Me.lblLemniscate = New System.Windows.Forms.Label()
        Me.lblCardioid = New System.Windows.Forms.Label()
        Me.lblCylindricalCoordinates = New System.Windows.Forms.Label()
        Me.lblInterceptForm = New System.Windows.Forms.Label()
        Me.lblLimaconOfPascal = New System.Windows.Forms.Label()
        Me.lblHypocycloid = New System.Windows.Forms.Label()
        Me.lblEpicycloid = New System.Windows.Forms.Label()
        Me.lblCatenary = New System.Windows.Forms.Label()
        Me.lblFoliumOfDescartes = New System.Windows.Forms.Label()
        Me.lblCissoidOfDiocles = New System.Windows.Forms.Label()
        Me.lblCycloid = New System.Windows.Forms.Label()
        Me.lblLogarithmicSpiral = New System.Windows.Forms.Label()
        Me.lblInverse = New System.Windows.Forms.Label()
        Me.lblDeltoid = New System.Windows.Forms.Label()
        Me.lblAstroid = New System.Windows.Forms.Label()
        Me.lblLognormalDistribution = New System.Windows.Forms.Label()
        Me.lblAsymptote = New System.Windows.Forms.Label()
        Me.lblCurvature = New System.Windows.Forms.Label()
        Me.lblInterestRate = New System.Windows.Forms.Label()
        Me.lblExtraneousRoots = New System.Windows.Forms.Label()
        Me.lblAbscissa = New System.Windows.Forms.Label()
        Me.lblCompletingTheSquare = New System.Windows.Forms.Label()
        Me.lblComplexFraction = New System.Windows.Forms.Label()
        Me.lblImproperFraction = New System.Windows.Forms.Label()
        Me.lblAddend = New System.Windows.Forms.Label()
        Me.lblFraction = New System.Windows.Forms.Label()
        Me.lblDecimal = New System.Windows.Forms.Label()
        Me.lblFactoring = New System.Windows.Forms.Label()
        Me.lblIndependentEquations = New System.Windows.Forms.Label()
        Me.lblDependentEquations = New System.Windows.Forms.Label()
        Me.lblDenominator = New System.Windows.Forms.Label()
        Me.lblDistanceFormula = New System.Windows.Forms.Label()
        Me.lblInverseVariation = New System.Windows.Forms.Label()
        Me.lblDirectVariation = New System.Windows.Forms.Label()
        Me.lblExpression = New System.Windows.Forms.Label()
        Me.lblDifference = New System.Windows.Forms.Label()
        Me.lblDividend = New System.Windows.Forms.Label()
        Me.lblExtrema = New System.Windows.Forms.Label()
        Me.lblLowestTerms = New System.Windows.Forms.Label()
        Me.lblInconsistentEquations = New System.Windows.Forms.Label()
        Me.lblInterceptGraph = New System.Windows.Forms.Label()
        Me.lblLowestCommonDenominator = New System.Windows.Forms.Label()
        Me.lblGreatestCommonDivisor = New System.Windows.Forms.Label()
        Me.lblLikeTerms = New System.Windows.Forms.Label()
        Me.lblConsistentEquations = New System.Windows.Forms.Label()
        Me.lblAssociativeProperty = New System.Windows.Forms.Label()
        Me.lblDistributiveProperty = New System.Windows.Forms.Label()
        Me.lblInverseProperty = New System.Windows.Forms.Label()
        Me.lblCommutativeProperty = New System.Windows.Forms.Label()
        Me.lblIdentityProperty = New System.Windows.Forms.Label()
        Me.lblHorizontalLineTest = New System.Windows.Forms.Label()
        Me.lblCompoundInterest = New System.Windows.Forms.Label()
        Me.lblDeMoivresTheorem = New System.Windows.Forms.Label()
        Me.lblDescartesRuleOfSigns = New System.Windows.Forms.Label()
        Me.lblFactorTheorem = New System.Windows.Forms.Label()
        Me.lblFOILmethod = New System.Windows.Forms.Label()
        Me.lblCompositeFunction = New System.Windows.Forms.Label()
        Me.lblFundamentalTheorem = New System.Windows.Forms.Label()
        Me.lblIntermediateValueTheorem = New System.Windows.Forms.Label()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.lblDivisor = New System.Windows.Forms.Label()
        Me.lblImage = New System.Windows.Forms.Label()
        Me.lblGlobalMinimum = New System.Windows.Forms.Label()
        Me.lblGlobalMaximum = New System.Windows.Forms.Label()
        Me.lblBinomialDistribution = New System.Windows.Forms.Label()
        Me.lblBernoulliDistribution = New System.Windows.Forms.Label()
        Me.lblCrossMultiplication = New System.Windows.Forms.Label()
        Me.lblCentralLimitTheorem = New System.Windows.Forms.Label()
        Me.lblEpitrochoid = New System.Windows.Forms.Label()
        Me.lblGammaFunction = New System.Windows.Forms.Label()
        Me.lblHyperbolicFunctions = New System.Windows.Forms.Label()
        Me.lblCorollary = New System.Windows.Forms.Label()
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
        'lblBinomial
        '
        Me.lblBinomial.AutoSize = True
        Me.lblBinomial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBinomial.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblBinomial.Location = New System.Drawing.Point(18, 392)
        Me.lblBinomial.Name = "lblBinomial"
        Me.lblBinomial.Size = New System.Drawing.Size(48, 17)
        Me.lblBinomial.TabIndex = 965
        Me.lblBinomial.Text = "Binomial"
        Me.lblBinomial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBinomial.UseCompatibleTextRendering = True
        '
        'lblInflectionPoint
        '
        Me.lblInflectionPoint.AutoSize = True
        Me.lblInflectionPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInflectionPoint.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInflectionPoint.Location = New System.Drawing.Point(853, 52)
        Me.lblInflectionPoint.Name = "lblInflectionPoint"
        Me.lblInflectionPoint.Size = New System.Drawing.Size(79, 17)
        Me.lblInflectionPoint.TabIndex = 962
        Me.lblInflectionPoint.Text = "Inflection Point"
        Me.lblInflectionPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInflectionPoint.UseCompatibleTextRendering = True
        '
        'lblLocalMinimum
        '
        Me.lblLocalMinimum.AutoSize = True
        Me.lblLocalMinimum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalMinimum.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLocalMinimum.Location = New System.Drawing.Point(853, 511)
        Me.lblLocalMinimum.Name = "lblLocalMinimum"
        Me.lblLocalMinimum.Size = New System.Drawing.Size(80, 17)
        Me.lblLocalMinimum.TabIndex = 961
        Me.lblLocalMinimum.Text = "Local Minimum"
        Me.lblLocalMinimum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalMinimum.UseCompatibleTextRendering = True
        '
        'lblLocalMaximum
        '
        Me.lblLocalMaximum.AutoSize = True
        Me.lblLocalMaximum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalMaximum.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLocalMaximum.Location = New System.Drawing.Point(853, 494)
        Me.lblLocalMaximum.Name = "lblLocalMaximum"
        Me.lblLocalMaximum.Size = New System.Drawing.Size(83, 17)
        Me.lblLocalMaximum.TabIndex = 960
        Me.lblLocalMaximum.Text = "Local Maximum"
        Me.lblLocalMaximum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalMaximum.UseCompatibleTextRendering = True
        '
        'lblGrowth
        '
        Me.lblGrowth.AutoSize = True
        Me.lblGrowth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrowth.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGrowth.Location = New System.Drawing.Point(686, 307)
        Me.lblGrowth.Name = "lblGrowth"
        Me.lblGrowth.Size = New System.Drawing.Size(41, 17)
        Me.lblGrowth.TabIndex = 959
        Me.lblGrowth.Text = "Growth"
        Me.lblGrowth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGrowth.UseCompatibleTextRendering = True
        '
        'lblDecay
        '
        Me.lblDecay.AutoSize = True
        Me.lblDecay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecay.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDecay.Location = New System.Drawing.Point(185, 545)
        Me.lblDecay.Name = "lblDecay"
        Me.lblDecay.Size = New System.Drawing.Size(36, 17)
        Me.lblDecay.TabIndex = 958
        Me.lblDecay.Text = "Decay"
        Me.lblDecay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDecay.UseCompatibleTextRendering = True
        '
        'lblFutureValue
        '
        Me.lblFutureValue.AutoSize = True
        Me.lblFutureValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFutureValue.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFutureValue.Location = New System.Drawing.Point(519, 681)
        Me.lblFutureValue.Name = "lblFutureValue"
        Me.lblFutureValue.Size = New System.Drawing.Size(69, 17)
        Me.lblFutureValue.TabIndex = 957
        Me.lblFutureValue.Text = "Future Value"
        Me.lblFutureValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFutureValue.UseCompatibleTextRendering = True
        '
        'lblFocalAxis
        '
        Me.lblFocalAxis.AutoSize = True
        Me.lblFocalAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFocalAxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFocalAxis.Location = New System.Drawing.Point(519, 528)
        Me.lblFocalAxis.Name = "lblFocalAxis"
        Me.lblFocalAxis.Size = New System.Drawing.Size(56, 17)
        Me.lblFocalAxis.TabIndex = 955
        Me.lblFocalAxis.Text = "Focal Axis"
        Me.lblFocalAxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFocalAxis.UseCompatibleTextRendering = True
        '
        'lblCompressionStretch
        '
        Me.lblCompressionStretch.AutoSize = True
        Me.lblCompressionStretch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompressionStretch.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCompressionStretch.Location = New System.Drawing.Point(185, 222)
        Me.lblCompressionStretch.Name = "lblCompressionStretch"
        Me.lblCompressionStretch.Size = New System.Drawing.Size(123, 17)
        Me.lblCompressionStretch.TabIndex = 952
        Me.lblCompressionStretch.Text = "Compression or Stretch"
        Me.lblCompressionStretch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompressionStretch.UseCompatibleTextRendering = True
        '
        'lblLinearCombination
        '
        Me.lblLinearCombination.AutoSize = True
        Me.lblLinearCombination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinearCombination.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLinearCombination.Location = New System.Drawing.Point(853, 443)
        Me.lblLinearCombination.Name = "lblLinearCombination"
        Me.lblLinearCombination.Size = New System.Drawing.Size(102, 17)
        Me.lblLinearCombination.TabIndex = 951
        Me.lblLinearCombination.Text = "Linear Combination"
        Me.lblLinearCombination.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLinearCombination.UseCompatibleTextRendering = True
        '
        'lblLinearlyIndependent
        '
        Me.lblLinearlyIndependent.AutoSize = True
        Me.lblLinearlyIndependent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinearlyIndependent.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLinearlyIndependent.Location = New System.Drawing.Point(853, 477)
        Me.lblLinearlyIndependent.Name = "lblLinearlyIndependent"
        Me.lblLinearlyIndependent.Size = New System.Drawing.Size(110, 17)
        Me.lblLinearlyIndependent.TabIndex = 950
        Me.lblLinearlyIndependent.Text = "Linearly Independent"
        Me.lblLinearlyIndependent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLinearlyIndependent.UseCompatibleTextRendering = True
        '
        'lblDegreePolynomial
        '
        Me.lblDegreePolynomial.AutoSize = True
        Me.lblDegreePolynomial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDegreePolynomial.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDegreePolynomial.Location = New System.Drawing.Point(185, 579)
        Me.lblDegreePolynomial.Name = "lblDegreePolynomial"
        Me.lblDegreePolynomial.Size = New System.Drawing.Size(122, 17)
        Me.lblDegreePolynomial.TabIndex = 948
        Me.lblDegreePolynomial.Text = "Degree of a Polynomial"
        Me.lblDegreePolynomial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDegreePolynomial.UseCompatibleTextRendering = True
        '
        'lblEvenFunction
        '
        Me.lblEvenFunction.AutoSize = True
        Me.lblEvenFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvenFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEvenFunction.Location = New System.Drawing.Point(519, 69)
        Me.lblEvenFunction.Name = "lblEvenFunction"
        Me.lblEvenFunction.Size = New System.Drawing.Size(77, 17)
        Me.lblEvenFunction.TabIndex = 947
        Me.lblEvenFunction.Text = "Even Function"
        Me.lblEvenFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEvenFunction.UseCompatibleTextRendering = True
        '
        'lblDomain
        '
        Me.lblDomain.AutoSize = True
        Me.lblDomain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomain.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDomain.Location = New System.Drawing.Point(352, 511)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(112, 17)
        Me.lblDomain.TabIndex = 944
        Me.lblDomain.Text = "Domain of a Function"
        Me.lblDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDomain.UseCompatibleTextRendering = True
        '
        'lblGeneralFormCubic
        '
        Me.lblGeneralFormCubic.AutoSize = True
        Me.lblGeneralFormCubic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeneralFormCubic.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGeneralFormCubic.Location = New System.Drawing.Point(686, 120)
        Me.lblGeneralFormCubic.Name = "lblGeneralFormCubic"
        Me.lblGeneralFormCubic.Size = New System.Drawing.Size(112, 30)
        Me.lblGeneralFormCubic.TabIndex = 941
        Me.lblGeneralFormCubic.Text = "General Form Cubic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Function"
        Me.lblGeneralFormCubic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGeneralFormCubic.UseCompatibleTextRendering = True
        '
        'lblContinuous
        '
        Me.lblContinuous.AutoSize = True
        Me.lblContinuous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContinuous.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblContinuous.Location = New System.Drawing.Point(185, 324)
        Me.lblContinuous.Name = "lblContinuous"
        Me.lblContinuous.Size = New System.Drawing.Size(62, 17)
        Me.lblContinuous.TabIndex = 940
        Me.lblContinuous.Text = "Continuous"
        Me.lblContinuous.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblContinuous.UseCompatibleTextRendering = True
        '
        'lblDiscontinuity
        '
        Me.lblDiscontinuity.AutoSize = True
        Me.lblDiscontinuity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscontinuity.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDiscontinuity.Location = New System.Drawing.Point(352, 188)
        Me.lblDiscontinuity.Name = "lblDiscontinuity"
        Me.lblDiscontinuity.Size = New System.Drawing.Size(69, 17)
        Me.lblDiscontinuity.TabIndex = 939
        Me.lblDiscontinuity.Text = "Discontinuity"
        Me.lblDiscontinuity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDiscontinuity.UseCompatibleTextRendering = True
        '
        'lblCurve
        '
        Me.lblCurve.AutoSize = True
        Me.lblCurve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurve.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCurve.Location = New System.Drawing.Point(185, 460)
        Me.lblCurve.Name = "lblCurve"
        Me.lblCurve.Size = New System.Drawing.Size(34, 17)
        Me.lblCurve.TabIndex = 938
        Me.lblCurve.Text = "Curve"
        Me.lblCurve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurve.UseCompatibleTextRendering = True
        '
        'lblIndependentVariable
        '
        Me.lblIndependentVariable.AutoSize = True
        Me.lblIndependentVariable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndependentVariable.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblIndependentVariable.Location = New System.Drawing.Point(686, 613)
        Me.lblIndependentVariable.Name = "lblIndependentVariable"
        Me.lblIndependentVariable.Size = New System.Drawing.Size(112, 17)
        Me.lblIndependentVariable.TabIndex = 937
        Me.lblIndependentVariable.Text = "Independent Variable"
        Me.lblIndependentVariable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIndependentVariable.UseCompatibleTextRendering = True
        '
        'lblDependentVariable
        '
        Me.lblDependentVariable.AutoSize = True
        Me.lblDependentVariable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDependentVariable.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDependentVariable.Location = New System.Drawing.Point(185, 681)
        Me.lblDependentVariable.Name = "lblDependentVariable"
        Me.lblDependentVariable.Size = New System.Drawing.Size(104, 17)
        Me.lblDependentVariable.TabIndex = 936
        Me.lblDependentVariable.Text = "Dependent Variable"
        Me.lblDependentVariable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDependentVariable.UseCompatibleTextRendering = True
        '
        'lblCommonLog
        '
        Me.lblCommonLog.AutoSize = True
        Me.lblCommonLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommonLog.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCommonLog.Location = New System.Drawing.Point(18, 647)
        Me.lblCommonLog.Name = "lblCommonLog"
        Me.lblCommonLog.Size = New System.Drawing.Size(104, 17)
        Me.lblCommonLog.TabIndex = 935
        Me.lblCommonLog.Text = "Common Logarithm"
        Me.lblCommonLog.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCommonLog.UseCompatibleTextRendering = True
        '
        'lblFibonacci
        '
        Me.lblFibonacci.AutoSize = True
        Me.lblFibonacci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFibonacci.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFibonacci.Location = New System.Drawing.Point(519, 511)
        Me.lblFibonacci.Name = "lblFibonacci"
        Me.lblFibonacci.Size = New System.Drawing.Size(107, 17)
        Me.lblFibonacci.TabIndex = 933
        Me.lblFibonacci.Text = "Fibonacci Sequence"
        Me.lblFibonacci.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFibonacci.UseCompatibleTextRendering = True
        '
        'lblAlgorithm
        '
        Me.lblAlgorithm.AutoSize = True
        Me.lblAlgorithm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlgorithm.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAlgorithm.Location = New System.Drawing.Point(18, 205)
        Me.lblAlgorithm.Name = "lblAlgorithm"
        Me.lblAlgorithm.Size = New System.Drawing.Size(52, 17)
        Me.lblAlgorithm.TabIndex = 932
        Me.lblAlgorithm.Text = "Algorithm"
        Me.lblAlgorithm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlgorithm.UseCompatibleTextRendering = True
        '
        'lblLatinHypercube
        '
        Me.lblLatinHypercube.AutoSize = True
        Me.lblLatinHypercube.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatinHypercube.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLatinHypercube.Location = New System.Drawing.Point(853, 324)
        Me.lblLatinHypercube.Name = "lblLatinHypercube"
        Me.lblLatinHypercube.Size = New System.Drawing.Size(139, 17)
        Me.lblLatinHypercube.TabIndex = 930
        Me.lblLatinHypercube.Text = "Latin Hypecube Simulation"
        Me.lblLatinHypercube.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLatinHypercube.UseCompatibleTextRendering = True
        '
        'lblCoefficient
        '
        Me.lblCoefficient.AutoSize = True
        Me.lblCoefficient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefficient.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCoefficient.Location = New System.Drawing.Point(18, 613)
        Me.lblCoefficient.Name = "lblCoefficient"
        Me.lblCoefficient.Size = New System.Drawing.Size(58, 17)
        Me.lblCoefficient.TabIndex = 928
        Me.lblCoefficient.Text = "Coefficient"
        Me.lblCoefficient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCoefficient.UseCompatibleTextRendering = True
        '
        'lblFactorial
        '
        Me.lblFactorial.AutoSize = True
        Me.lblFactorial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactorial.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFactorial.Location = New System.Drawing.Point(519, 494)
        Me.lblFactorial.Name = "lblFactorial"
        Me.lblFactorial.Size = New System.Drawing.Size(48, 17)
        Me.lblFactorial.TabIndex = 925
        Me.lblFactorial.Text = "Factorial"
        Me.lblFactorial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFactorial.UseCompatibleTextRendering = True
        '
        'lblArithmeticMean
        '
        Me.lblArithmeticMean.AutoSize = True
        Me.lblArithmeticMean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArithmeticMean.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblArithmeticMean.Location = New System.Drawing.Point(18, 239)
        Me.lblArithmeticMean.Name = "lblArithmeticMean"
        Me.lblArithmeticMean.Size = New System.Drawing.Size(86, 17)
        Me.lblArithmeticMean.TabIndex = 923
        Me.lblArithmeticMean.Text = "Arithmetic Mean"
        Me.lblArithmeticMean.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblArithmeticMean.UseCompatibleTextRendering = True
        '
        'lblGeometricMean
        '
        Me.lblGeometricMean.AutoSize = True
        Me.lblGeometricMean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeometricMean.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGeometricMean.Location = New System.Drawing.Point(686, 188)
        Me.lblGeometricMean.Name = "lblGeometricMean"
        Me.lblGeometricMean.Size = New System.Drawing.Size(88, 17)
        Me.lblGeometricMean.TabIndex = 922
        Me.lblGeometricMean.Text = "Geometric Mean"
        Me.lblGeometricMean.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGeometricMean.UseCompatibleTextRendering = True
        '
        'lblHarmonicMean
        '
        Me.lblHarmonicMean.AutoSize = True
        Me.lblHarmonicMean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHarmonicMean.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHarmonicMean.Location = New System.Drawing.Point(686, 341)
        Me.lblHarmonicMean.Name = "lblHarmonicMean"
        Me.lblHarmonicMean.Size = New System.Drawing.Size(84, 17)
        Me.lblHarmonicMean.TabIndex = 921
        Me.lblHarmonicMean.Text = "Harmonic Mean"
        Me.lblHarmonicMean.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHarmonicMean.UseCompatibleTextRendering = True
        '
        'lblEquidistant
        '
        Me.lblEquidistant.AutoSize = True
        Me.lblEquidistant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquidistant.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEquidistant.Location = New System.Drawing.Point(352, 681)
        Me.lblEquidistant.Name = "lblEquidistant"
        Me.lblEquidistant.Size = New System.Drawing.Size(60, 17)
        Me.lblEquidistant.TabIndex = 920
        Me.lblEquidistant.Text = "Equidistant"
        Me.lblEquidistant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEquidistant.UseCompatibleTextRendering = True
        '
        'lblDirectrix
        '
        Me.lblDirectrix.AutoSize = True
        Me.lblDirectrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectrix.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDirectrix.Location = New System.Drawing.Point(352, 154)
        Me.lblDirectrix.Name = "lblDirectrix"
        Me.lblDirectrix.Size = New System.Drawing.Size(46, 17)
        Me.lblDirectrix.TabIndex = 919
        Me.lblDirectrix.Text = "Directrix"
        Me.lblDirectrix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDirectrix.UseCompatibleTextRendering = True
        '
        'lblEuclideanSpace
        '
        Me.lblEuclideanSpace.AutoSize = True
        Me.lblEuclideanSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEuclideanSpace.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEuclideanSpace.Location = New System.Drawing.Point(519, 52)
        Me.lblEuclideanSpace.Name = "lblEuclideanSpace"
        Me.lblEuclideanSpace.Size = New System.Drawing.Size(89, 17)
        Me.lblEuclideanSpace.TabIndex = 918
        Me.lblEuclideanSpace.Text = "Euclidean Space"
        Me.lblEuclideanSpace.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEuclideanSpace.UseCompatibleTextRendering = True
        '
        'lblFunction
        '
        Me.lblFunction.AutoSize = True
        Me.lblFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFunction.Location = New System.Drawing.Point(519, 630)
        Me.lblFunction.Name = "lblFunction"
        Me.lblFunction.Size = New System.Drawing.Size(48, 17)
        Me.lblFunction.TabIndex = 914
        Me.lblFunction.Text = "Function"
        Me.lblFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFunction.UseCompatibleTextRendering = True
        '
        'lblArithmetricSequence
        '
        Me.lblArithmetricSequence.AutoSize = True
        Me.lblArithmetricSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArithmetricSequence.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblArithmetricSequence.Location = New System.Drawing.Point(18, 256)
        Me.lblArithmetricSequence.Name = "lblArithmetricSequence"
        Me.lblArithmetricSequence.Size = New System.Drawing.Size(144, 17)
        Me.lblArithmetricSequence.TabIndex = 910
        Me.lblArithmetricSequence.Text = "Arithmetic Sequence/Series"
        Me.lblArithmetricSequence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblArithmetricSequence.UseCompatibleTextRendering = True
        '
        'lblGeometricSequence
        '
        Me.lblGeometricSequence.AutoSize = True
        Me.lblGeometricSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeometricSequence.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGeometricSequence.Location = New System.Drawing.Point(686, 205)
        Me.lblGeometricSequence.Name = "lblGeometricSequence"
        Me.lblGeometricSequence.Size = New System.Drawing.Size(146, 17)
        Me.lblGeometricSequence.TabIndex = 909
        Me.lblGeometricSequence.Text = "Geometric Sequence/Series"
        Me.lblGeometricSequence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGeometricSequence.UseCompatibleTextRendering = True
        '
        'lblHarmonicSequence
        '
        Me.lblHarmonicSequence.AutoSize = True
        Me.lblHarmonicSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHarmonicSequence.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHarmonicSequence.Location = New System.Drawing.Point(686, 358)
        Me.lblHarmonicSequence.Name = "lblHarmonicSequence"
        Me.lblHarmonicSequence.Size = New System.Drawing.Size(142, 17)
        Me.lblHarmonicSequence.TabIndex = 908
        Me.lblHarmonicSequence.Text = "Harmonic Sequence/Series"
        Me.lblHarmonicSequence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHarmonicSequence.UseCompatibleTextRendering = True
        '
        'lblExperimentalProbability
        '
        Me.lblExperimentalProbability.AutoSize = True
        Me.lblExperimentalProbability.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExperimentalProbability.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExperimentalProbability.Location = New System.Drawing.Point(519, 103)
        Me.lblExperimentalProbability.Name = "lblExperimentalProbability"
        Me.lblExperimentalProbability.Size = New System.Drawing.Size(127, 17)
        Me.lblExperimentalProbability.TabIndex = 903
        Me.lblExperimentalProbability.Text = "Experimental Probability"
        Me.lblExperimentalProbability.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExperimentalProbability.UseCompatibleTextRendering = True
        '
        'lblGCF
        '
        Me.lblGCF.AutoSize = True
        Me.lblGCF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGCF.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGCF.Location = New System.Drawing.Point(686, 290)
        Me.lblGCF.Name = "lblGCF"
        Me.lblGCF.Size = New System.Drawing.Size(132, 17)
        Me.lblGCF.TabIndex = 897
        Me.lblGCF.Text = "Greatest Common Factor"
        Me.lblGCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGCF.UseCompatibleTextRendering = True
        '
        'lblLCM
        '
        Me.lblLCM.AutoSize = True
        Me.lblLCM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLCM.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLCM.Location = New System.Drawing.Point(853, 358)
        Me.lblLCM.Name = "lblLCM"
        Me.lblLCM.Size = New System.Drawing.Size(123, 17)
        Me.lblLCM.TabIndex = 896
        Me.lblLCM.Text = "Least Common Multiple"
        Me.lblLCM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLCM.UseCompatibleTextRendering = True
        '
        'lblInterest
        '
        Me.lblInterest.AutoSize = True
        Me.lblInterest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterest.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInterest.Location = New System.Drawing.Point(853, 137)
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Size = New System.Drawing.Size(42, 17)
        Me.lblInterest.TabIndex = 892
        Me.lblInterest.Text = "Interest"
        Me.lblInterest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterest.UseCompatibleTextRendering = True
        '
        'lblElimination
        '
        Me.lblElimination.AutoSize = True
        Me.lblElimination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElimination.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblElimination.Location = New System.Drawing.Point(352, 579)
        Me.lblElimination.Name = "lblElimination"
        Me.lblElimination.Size = New System.Drawing.Size(101, 17)
        Me.lblElimination.TabIndex = 891
        Me.lblElimination.Text = "Elimination Method"
        Me.lblElimination.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblElimination.UseCompatibleTextRendering = True
        '
        'lblGeneralConic
        '
        Me.lblGeneralConic.AutoSize = True
        Me.lblGeneralConic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeneralConic.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGeneralConic.Location = New System.Drawing.Point(686, 86)
        Me.lblGeneralConic.Name = "lblGeneralConic"
        Me.lblGeneralConic.Size = New System.Drawing.Size(112, 30)
        Me.lblGeneralConic.TabIndex = 886
        Me.lblGeneralConic.Text = "General Form Conic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Equation"
        Me.lblGeneralConic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGeneralConic.UseCompatibleTextRendering = True
        '
        'lblConicSection
        '
        Me.lblConicSection.AutoSize = True
        Me.lblConicSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConicSection.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblConicSection.Location = New System.Drawing.Point(185, 256)
        Me.lblConicSection.Name = "lblConicSection"
        Me.lblConicSection.Size = New System.Drawing.Size(74, 17)
        Me.lblConicSection.TabIndex = 885
        Me.lblConicSection.Text = "Conic Section"
        Me.lblConicSection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblConicSection.UseCompatibleTextRendering = True
        '
        'lblHyperbola
        '
        Me.lblHyperbola.AutoSize = True
        Me.lblHyperbola.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHyperbola.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHyperbola.Location = New System.Drawing.Point(686, 392)
        Me.lblHyperbola.Name = "lblHyperbola"
        Me.lblHyperbola.Size = New System.Drawing.Size(56, 17)
        Me.lblHyperbola.TabIndex = 884
        Me.lblHyperbola.Text = "Hyperbola"
        Me.lblHyperbola.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHyperbola.UseCompatibleTextRendering = True
        '
        'lblCircle
        '
        Me.lblCircle.AutoSize = True
        Me.lblCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCircle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCircle.Location = New System.Drawing.Point(18, 562)
        Me.lblCircle.Name = "lblCircle"
        Me.lblCircle.Size = New System.Drawing.Size(33, 17)
        Me.lblCircle.TabIndex = 882
        Me.lblCircle.Text = "Circle"
        Me.lblCircle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCircle.UseCompatibleTextRendering = True
        '
        'lblEllipse
        '
        Me.lblEllipse.AutoSize = True
        Me.lblEllipse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEllipse.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEllipse.Location = New System.Drawing.Point(352, 596)
        Me.lblEllipse.Name = "lblEllipse"
        Me.lblEllipse.Size = New System.Drawing.Size(38, 17)
        Me.lblEllipse.TabIndex = 881
        Me.lblEllipse.Text = "Ellipse"
        Me.lblEllipse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEllipse.UseCompatibleTextRendering = True
        '
        'lblCartesianPlane
        '
        Me.lblCartesianPlane.AutoSize = True
        Me.lblCartesianPlane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCartesianPlane.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCartesianPlane.Location = New System.Drawing.Point(18, 477)
        Me.lblCartesianPlane.Name = "lblCartesianPlane"
        Me.lblCartesianPlane.Size = New System.Drawing.Size(85, 17)
        Me.lblCartesianPlane.TabIndex = 880
        Me.lblCartesianPlane.Text = "Cartesian Plane"
        Me.lblCartesianPlane.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCartesianPlane.UseCompatibleTextRendering = True
        '
        'lblComplexPlane
        '
        Me.lblComplexPlane.AutoSize = True
        Me.lblComplexPlane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComplexPlane.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblComplexPlane.Location = New System.Drawing.Point(185, 171)
        Me.lblComplexPlane.Name = "lblComplexPlane"
        Me.lblComplexPlane.Size = New System.Drawing.Size(81, 17)
        Me.lblComplexPlane.TabIndex = 879
        Me.lblComplexPlane.Text = "Complex Plane"
        Me.lblComplexPlane.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblComplexPlane.UseCompatibleTextRendering = True
        '
        'lblCombination
        '
        Me.lblCombination.AutoSize = True
        Me.lblCombination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCombination.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCombination.Location = New System.Drawing.Point(18, 630)
        Me.lblCombination.Name = "lblCombination"
        Me.lblCombination.Size = New System.Drawing.Size(68, 17)
        Me.lblCombination.TabIndex = 878
        Me.lblCombination.Text = "Combination"
        Me.lblCombination.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCombination.UseCompatibleTextRendering = True
        '
        'lblLine
        '
        Me.lblLine.AutoSize = True
        Me.lblLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLine.Location = New System.Drawing.Point(853, 426)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(26, 17)
        Me.lblLine.TabIndex = 877
        Me.lblLine.Text = "Line"
        Me.lblLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLine.UseCompatibleTextRendering = True
        '
        'lblCenter
        '
        Me.lblCenter.AutoSize = True
        Me.lblCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCenter.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCenter.Location = New System.Drawing.Point(18, 511)
        Me.lblCenter.Name = "lblCenter"
        Me.lblCenter.Size = New System.Drawing.Size(38, 17)
        Me.lblCenter.TabIndex = 870
        Me.lblCenter.Text = "Center"
        Me.lblCenter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCenter.UseCompatibleTextRendering = True
        '
        'lblEccentricity
        '
        Me.lblEccentricity.AutoSize = True
        Me.lblEccentricity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEccentricity.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEccentricity.Location = New System.Drawing.Point(352, 562)
        Me.lblEccentricity.Name = "lblEccentricity"
        Me.lblEccentricity.Size = New System.Drawing.Size(62, 17)
        Me.lblEccentricity.TabIndex = 869
        Me.lblEccentricity.Text = "Eccentricity"
        Me.lblEccentricity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEccentricity.UseCompatibleTextRendering = True
        '
        'lblDiameter
        '
        Me.lblDiameter.AutoSize = True
        Me.lblDiameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiameter.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDiameter.Location = New System.Drawing.Point(352, 86)
        Me.lblDiameter.Name = "lblDiameter"
        Me.lblDiameter.Size = New System.Drawing.Size(50, 17)
        Me.lblDiameter.TabIndex = 867
        Me.lblDiameter.Text = "Diameter"
        Me.lblDiameter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDiameter.UseCompatibleTextRendering = True
        '
        'lblLogarithmicFunction
        '
        Me.lblLogarithmicFunction.AutoSize = True
        Me.lblLogarithmicFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogarithmicFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLogarithmicFunction.Location = New System.Drawing.Point(853, 562)
        Me.lblLogarithmicFunction.Name = "lblLogarithmicFunction"
        Me.lblLogarithmicFunction.Size = New System.Drawing.Size(109, 17)
        Me.lblLogarithmicFunction.TabIndex = 861
        Me.lblLogarithmicFunction.Text = "Logarithmic Function"
        Me.lblLogarithmicFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLogarithmicFunction.UseCompatibleTextRendering = True
        '
        'lblLogarithmicEquation
        '
        Me.lblLogarithmicEquation.AutoSize = True
        Me.lblLogarithmicEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogarithmicEquation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLogarithmicEquation.Location = New System.Drawing.Point(853, 545)
        Me.lblLogarithmicEquation.Name = "lblLogarithmicEquation"
        Me.lblLogarithmicEquation.Size = New System.Drawing.Size(111, 17)
        Me.lblLogarithmicEquation.TabIndex = 860
        Me.lblLogarithmicEquation.Text = "Logarithmic Equation"
        Me.lblLogarithmicEquation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLogarithmicEquation.UseCompatibleTextRendering = True
        '
        'lblLogarithm
        '
        Me.lblLogarithm.AutoSize = True
        Me.lblLogarithm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogarithm.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLogarithm.Location = New System.Drawing.Point(853, 528)
        Me.lblLogarithm.Name = "lblLogarithm"
        Me.lblLogarithm.Size = New System.Drawing.Size(55, 17)
        Me.lblLogarithm.TabIndex = 859
        Me.lblLogarithm.Text = "Logarithm"
        Me.lblLogarithm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLogarithm.UseCompatibleTextRendering = True
        '
        'lblExponentialFunction
        '
        Me.lblExponentialFunction.AutoSize = True
        Me.lblExponentialFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExponentialFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExponentialFunction.Location = New System.Drawing.Point(519, 171)
        Me.lblExponentialFunction.Name = "lblExponentialFunction"
        Me.lblExponentialFunction.Size = New System.Drawing.Size(110, 17)
        Me.lblExponentialFunction.TabIndex = 858
        Me.lblExponentialFunction.Text = "Exponential Function"
        Me.lblExponentialFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExponentialFunction.UseCompatibleTextRendering = True
        '
        'lblExponentialEquation
        '
        Me.lblExponentialEquation.AutoSize = True
        Me.lblExponentialEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExponentialEquation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExponentialEquation.Location = New System.Drawing.Point(519, 154)
        Me.lblExponentialEquation.Name = "lblExponentialEquation"
        Me.lblExponentialEquation.Size = New System.Drawing.Size(111, 17)
        Me.lblExponentialEquation.TabIndex = 857
        Me.lblExponentialEquation.Text = "Exponential Equation"
        Me.lblExponentialEquation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExponentialEquation.UseCompatibleTextRendering = True
        '
        'lblExponent
        '
        Me.lblExponent.AutoSize = True
        Me.lblExponent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExponent.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExponent.Location = New System.Drawing.Point(519, 137)
        Me.lblExponent.Name = "lblExponent"
        Me.lblExponent.Size = New System.Drawing.Size(52, 17)
        Me.lblExponent.TabIndex = 854
        Me.lblExponent.Text = "Exponent"
        Me.lblExponent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExponent.UseCompatibleTextRendering = True
        '
        'lblFocus
        '
        Me.lblFocus.AutoSize = True
        Me.lblFocus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFocus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFocus.Location = New System.Drawing.Point(519, 545)
        Me.lblFocus.Name = "lblFocus"
        Me.lblFocus.Size = New System.Drawing.Size(35, 17)
        Me.lblFocus.TabIndex = 853
        Me.lblFocus.Text = "Focus"
        Me.lblFocus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFocus.UseCompatibleTextRendering = True
        '
        'lblConjugate
        '
        Me.lblConjugate.AutoSize = True
        Me.lblConjugate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConjugate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblConjugate.Location = New System.Drawing.Point(185, 273)
        Me.lblConjugate.Name = "lblConjugate"
        Me.lblConjugate.Size = New System.Drawing.Size(56, 17)
        Me.lblConjugate.TabIndex = 845
        Me.lblConjugate.Text = "Conjugate"
        Me.lblConjugate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblConjugate.UseCompatibleTextRendering = True
        '
        'lblEquation
        '
        Me.lblEquation.AutoSize = True
        Me.lblEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEquation.Location = New System.Drawing.Point(352, 664)
        Me.lblEquation.Name = "lblEquation"
        Me.lblEquation.Size = New System.Drawing.Size(49, 17)
        Me.lblEquation.TabIndex = 842
        Me.lblEquation.Text = "Equation"
        Me.lblEquation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEquation.UseCompatibleTextRendering = True
        '
        'lblInequality
        '
        Me.lblInequality.AutoSize = True
        Me.lblInequality.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInequality.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInequality.Location = New System.Drawing.Point(686, 630)
        Me.lblInequality.Name = "lblInequality"
        Me.lblInequality.Size = New System.Drawing.Size(53, 17)
        Me.lblInequality.TabIndex = 841
        Me.lblInequality.Text = "Inequality"
        Me.lblInequality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInequality.UseCompatibleTextRendering = True
        '
        'lblAbsoluteValue
        '
        Me.lblAbsoluteValue.AutoSize = True
        Me.lblAbsoluteValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbsoluteValue.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAbsoluteValue.Location = New System.Drawing.Point(18, 137)
        Me.lblAbsoluteValue.Name = "lblAbsoluteValue"
        Me.lblAbsoluteValue.Size = New System.Drawing.Size(80, 17)
        Me.lblAbsoluteValue.TabIndex = 840
        Me.lblAbsoluteValue.Text = "Absolute Value"
        Me.lblAbsoluteValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAbsoluteValue.UseCompatibleTextRendering = True
        '
        'lblCubeRoot
        '
        Me.lblCubeRoot.AutoSize = True
        Me.lblCubeRoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCubeRoot.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCubeRoot.Location = New System.Drawing.Point(185, 409)
        Me.lblCubeRoot.Name = "lblCubeRoot"
        Me.lblCubeRoot.Size = New System.Drawing.Size(58, 17)
        Me.lblCubeRoot.TabIndex = 838
        Me.lblCubeRoot.Text = "Cube Root"
        Me.lblCubeRoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCubeRoot.UseCompatibleTextRendering = True
        '
        'lblAlgebra
        '
        Me.lblAlgebra.AutoSize = True
        Me.lblAlgebra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlgebra.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAlgebra.Location = New System.Drawing.Point(18, 171)
        Me.lblAlgebra.Name = "lblAlgebra"
        Me.lblAlgebra.Size = New System.Drawing.Size(43, 17)
        Me.lblAlgebra.TabIndex = 835
        Me.lblAlgebra.Text = "Algebra"
        Me.lblAlgebra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlgebra.UseCompatibleTextRendering = True
        '
        'lblAlgebraicNumber
        '
        Me.lblAlgebraicNumber.AutoSize = True
        Me.lblAlgebraicNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlgebraicNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAlgebraicNumber.Location = New System.Drawing.Point(18, 188)
        Me.lblAlgebraicNumber.Name = "lblAlgebraicNumber"
        Me.lblAlgebraicNumber.Size = New System.Drawing.Size(95, 17)
        Me.lblAlgebraicNumber.TabIndex = 834
        Me.lblAlgebraicNumber.Text = "Algebraic Number"
        Me.lblAlgebraicNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlgebraicNumber.UseCompatibleTextRendering = True
        '
        'lblIrrationalNumber
        '
        Me.lblIrrationalNumber.AutoSize = True
        Me.lblIrrationalNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIrrationalNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblIrrationalNumber.Location = New System.Drawing.Point(853, 290)
        Me.lblIrrationalNumber.Name = "lblIrrationalNumber"
        Me.lblIrrationalNumber.Size = New System.Drawing.Size(92, 17)
        Me.lblIrrationalNumber.TabIndex = 832
        Me.lblIrrationalNumber.Text = "Irrational Number"
        Me.lblIrrationalNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIrrationalNumber.UseCompatibleTextRendering = True
        '
        'lblImaginaryNumber
        '
        Me.lblImaginaryNumber.AutoSize = True
        Me.lblImaginaryNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImaginaryNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblImaginaryNumber.Location = New System.Drawing.Point(686, 511)
        Me.lblImaginaryNumber.Name = "lblImaginaryNumber"
        Me.lblImaginaryNumber.Size = New System.Drawing.Size(97, 17)
        Me.lblImaginaryNumber.TabIndex = 829
        Me.lblImaginaryNumber.Text = "Imaginary Number"
        Me.lblImaginaryNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImaginaryNumber.UseCompatibleTextRendering = True
        '
        'lblInteger
        '
        Me.lblInteger.AutoSize = True
        Me.lblInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInteger.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInteger.Location = New System.Drawing.Point(853, 86)
        Me.lblInteger.Name = "lblInteger"
        Me.lblInteger.Size = New System.Drawing.Size(39, 17)
        Me.lblInteger.TabIndex = 828
        Me.lblInteger.Text = "Integer"
        Me.lblInteger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInteger.UseCompatibleTextRendering = True
        '
        'lblCountingNumber
        '
        Me.lblCountingNumber.AutoSize = True
        Me.lblCountingNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountingNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCountingNumber.Location = New System.Drawing.Point(185, 375)
        Me.lblCountingNumber.Name = "lblCountingNumber"
        Me.lblCountingNumber.Size = New System.Drawing.Size(93, 17)
        Me.lblCountingNumber.TabIndex = 826
        Me.lblCountingNumber.Text = "Counting Number"
        Me.lblCountingNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCountingNumber.UseCompatibleTextRendering = True
        '
        'lblComplexNumber
        '
        Me.lblComplexNumber.AutoSize = True
        Me.lblComplexNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComplexNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblComplexNumber.Location = New System.Drawing.Point(185, 154)
        Me.lblComplexNumber.Name = "lblComplexNumber"
        Me.lblComplexNumber.Size = New System.Drawing.Size(92, 17)
        Me.lblComplexNumber.TabIndex = 824
        Me.lblComplexNumber.Text = "Complex Number"
        Me.lblComplexNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblComplexNumber.UseCompatibleTextRendering = True
        '
        'lblAxisOfSymmetry
        '
        Me.lblAxisOfSymmetry.AutoSize = True
        Me.lblAxisOfSymmetry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxisOfSymmetry.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAxisOfSymmetry.Location = New System.Drawing.Point(18, 324)
        Me.lblAxisOfSymmetry.Name = "lblAxisOfSymmetry"
        Me.lblAxisOfSymmetry.Size = New System.Drawing.Size(92, 17)
        Me.lblAxisOfSymmetry.TabIndex = 823
        Me.lblAxisOfSymmetry.Text = "Axis of Symmetry"
        Me.lblAxisOfSymmetry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAxisOfSymmetry.UseCompatibleTextRendering = True
        '
        'lblAxis
        '
        Me.lblAxis.AutoSize = True
        Me.lblAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxis.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAxis.Location = New System.Drawing.Point(18, 341)
        Me.lblAxis.Name = "lblAxis"
        Me.lblAxis.Size = New System.Drawing.Size(26, 17)
        Me.lblAxis.TabIndex = 822
        Me.lblAxis.Text = "Axis"
        Me.lblAxis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAxis.UseCompatibleTextRendering = True
        '
        'lblE
        '
        Me.lblE.AutoSize = True
        Me.lblE.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblE.Location = New System.Drawing.Point(352, 545)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(37, 19)
        Me.lblE.TabIndex = 821
        Me.lblE.Text = "e          "
        Me.lblE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE.UseCompatibleTextRendering = True
        '
        'lblI
        '
        Me.lblI.AutoSize = True
        Me.lblI.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblI.Location = New System.Drawing.Point(686, 460)
        Me.lblI.Name = "lblI"
        Me.lblI.Size = New System.Drawing.Size(35, 19)
        Me.lblI.TabIndex = 820
        Me.lblI.Text = "i          "
        Me.lblI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblI.UseCompatibleTextRendering = True
        '
        'lblGamma
        '
        Me.lblGamma.AutoSize = True
        Me.lblGamma.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamma.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGamma.Location = New System.Drawing.Point(686, 52)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.Size = New System.Drawing.Size(48, 21)
        Me.lblGamma.TabIndex = 819
        Me.lblGamma.Text = "Gamma"
        Me.lblGamma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGamma.UseCompatibleTextRendering = True
        '
        'lblConstant
        '
        Me.lblConstant.AutoSize = True
        Me.lblConstant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstant.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblConstant.Location = New System.Drawing.Point(185, 307)
        Me.lblConstant.Name = "lblConstant"
        Me.lblConstant.Size = New System.Drawing.Size(50, 17)
        Me.lblConstant.TabIndex = 816
        Me.lblConstant.Text = "Constant"
        Me.lblConstant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblConstant.UseCompatibleTextRendering = True
        '
        'lblGeneralFormQuadratic
        '
        Me.lblGeneralFormQuadratic.AutoSize = True
        Me.lblGeneralFormQuadratic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeneralFormQuadratic.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGeneralFormQuadratic.Location = New System.Drawing.Point(686, 154)
        Me.lblGeneralFormQuadratic.Name = "lblGeneralFormQuadratic"
        Me.lblGeneralFormQuadratic.Size = New System.Drawing.Size(132, 30)
        Me.lblGeneralFormQuadratic.TabIndex = 812
        Me.lblGeneralFormQuadratic.Text = "General Form Quadratic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Function"
        Me.lblGeneralFormQuadratic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGeneralFormQuadratic.UseCompatibleTextRendering = True
        '
        'lblFactor
        '
        Me.lblFactor.AutoSize = True
        Me.lblFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactor.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFactor.Location = New System.Drawing.Point(519, 443)
        Me.lblFactor.Name = "lblFactor"
        Me.lblFactor.Size = New System.Drawing.Size(36, 17)
        Me.lblFactor.TabIndex = 811
        Me.lblFactor.Text = "Factor"
        Me.lblFactor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFactor.UseCompatibleTextRendering = True
        '
        'lblDiscriminant
        '
        Me.lblDiscriminant.AutoSize = True
        Me.lblDiscriminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscriminant.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDiscriminant.Location = New System.Drawing.Point(352, 205)
        Me.lblDiscriminant.Name = "lblDiscriminant"
        Me.lblDiscriminant.Size = New System.Drawing.Size(67, 17)
        Me.lblDiscriminant.TabIndex = 810
        Me.lblDiscriminant.Text = "Discriminant"
        Me.lblDiscriminant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDiscriminant.UseCompatibleTextRendering = True
        '
        'lblCosine
        '
        Me.lblCosine.AutoSize = True
        Me.lblCosine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCosine.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCosine.Location = New System.Drawing.Point(185, 358)
        Me.lblCosine.Name = "lblCosine"
        Me.lblCosine.Size = New System.Drawing.Size(86, 17)
        Me.lblCosine.TabIndex = 809
        Me.lblCosine.Text = "Cosine Function"
        Me.lblCosine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCosine.UseCompatibleTextRendering = True
        '
        'lblCubicFunction
        '
        Me.lblCubicFunction.AutoSize = True
        Me.lblCubicFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCubicFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCubicFunction.Location = New System.Drawing.Point(185, 426)
        Me.lblCubicFunction.Name = "lblCubicFunction"
        Me.lblCubicFunction.Size = New System.Drawing.Size(80, 17)
        Me.lblCubicFunction.TabIndex = 804
        Me.lblCubicFunction.Text = "Cubic Function"
        Me.lblCubicFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCubicFunction.UseCompatibleTextRendering = True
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(13, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 18)
        Me.Label1.TabIndex = 801
        Me.Label1.Text = "Click on a term to see its meaning."
        Me.Label1.UseCompatibleTextRendering = True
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
        Me.Label8.Size = New System.Drawing.Size(150, 32)
        Me.Label8.TabIndex = 799
        Me.Label8.Text = "Glossary: A to L"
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
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(13, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(277, 18)
        Me.Label9.TabIndex = 977
        Me.Label9.Text = "Terms in black are not yet defined in the glossary."
        Me.Label9.UseCompatibleTextRendering = True
        '
        'lblCartesianCoordinates
        '
        Me.lblCartesianCoordinates.AutoSize = True
        Me.lblCartesianCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCartesianCoordinates.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCartesianCoordinates.Location = New System.Drawing.Point(18, 460)
        Me.lblCartesianCoordinates.Name = "lblCartesianCoordinates"
        Me.lblCartesianCoordinates.Size = New System.Drawing.Size(117, 17)
        Me.lblCartesianCoordinates.TabIndex = 978
        Me.lblCartesianCoordinates.Text = "Cartesian Coordinates"
        Me.lblCartesianCoordinates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCartesianCoordinates.UseCompatibleTextRendering = True
        '
        'lblLemniscate
        '
        Me.lblLemniscate.AutoSize = True
        Me.lblLemniscate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLemniscate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLemniscate.Location = New System.Drawing.Point(853, 375)
        Me.lblLemniscate.Name = "lblLemniscate"
        Me.lblLemniscate.Size = New System.Drawing.Size(62, 17)
        Me.lblLemniscate.TabIndex = 979
        Me.lblLemniscate.Text = "Lemniscate"
        Me.lblLemniscate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLemniscate.UseCompatibleTextRendering = True
        '
        'lblCardioid
        '
        Me.lblCardioid.AutoSize = True
        Me.lblCardioid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardioid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCardioid.Location = New System.Drawing.Point(18, 443)
        Me.lblCardioid.Name = "lblCardioid"
        Me.lblCardioid.Size = New System.Drawing.Size(46, 17)
        Me.lblCardioid.TabIndex = 980
        Me.lblCardioid.Text = "Cardioid"
        Me.lblCardioid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCardioid.UseCompatibleTextRendering = True
        '
        'lblCylindricalCoordinates
        '
        Me.lblCylindricalCoordinates.AutoSize = True
        Me.lblCylindricalCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCylindricalCoordinates.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCylindricalCoordinates.Location = New System.Drawing.Point(185, 511)
        Me.lblCylindricalCoordinates.Name = "lblCylindricalCoordinates"
        Me.lblCylindricalCoordinates.Size = New System.Drawing.Size(121, 17)
        Me.lblCylindricalCoordinates.TabIndex = 981
        Me.lblCylindricalCoordinates.Text = "Cylindrical Coordinates"
        Me.lblCylindricalCoordinates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCylindricalCoordinates.UseCompatibleTextRendering = True
        '
        'lblInterceptForm
        '
        Me.lblInterceptForm.AutoSize = True
        Me.lblInterceptForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterceptForm.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInterceptForm.Location = New System.Drawing.Point(853, 120)
        Me.lblInterceptForm.Name = "lblInterceptForm"
        Me.lblInterceptForm.Size = New System.Drawing.Size(78, 17)
        Me.lblInterceptForm.TabIndex = 982
        Me.lblInterceptForm.Text = "Intercept Form"
        Me.lblInterceptForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterceptForm.UseCompatibleTextRendering = True
        '
        'lblLimaconOfPascal
        '
        Me.lblLimaconOfPascal.AutoSize = True
        Me.lblLimaconOfPascal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimaconOfPascal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLimaconOfPascal.Location = New System.Drawing.Point(853, 409)
        Me.lblLimaconOfPascal.Name = "lblLimaconOfPascal"
        Me.lblLimaconOfPascal.Size = New System.Drawing.Size(97, 17)
        Me.lblLimaconOfPascal.TabIndex = 983
        Me.lblLimaconOfPascal.Text = "Limacon of Pascal"
        Me.lblLimaconOfPascal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLimaconOfPascal.UseCompatibleTextRendering = True
        '
        'lblHypocycloid
        '
        Me.lblHypocycloid.AutoSize = True
        Me.lblHypocycloid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHypocycloid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHypocycloid.Location = New System.Drawing.Point(686, 426)
        Me.lblHypocycloid.Name = "lblHypocycloid"
        Me.lblHypocycloid.Size = New System.Drawing.Size(65, 17)
        Me.lblHypocycloid.TabIndex = 984
        Me.lblHypocycloid.Text = "Hypocycloid"
        Me.lblHypocycloid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHypocycloid.UseCompatibleTextRendering = True
        '
        'lblEpicycloid
        '
        Me.lblEpicycloid.AutoSize = True
        Me.lblEpicycloid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEpicycloid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEpicycloid.Location = New System.Drawing.Point(352, 630)
        Me.lblEpicycloid.Name = "lblEpicycloid"
        Me.lblEpicycloid.Size = New System.Drawing.Size(55, 17)
        Me.lblEpicycloid.TabIndex = 985
        Me.lblEpicycloid.Text = "Epicycloid"
        Me.lblEpicycloid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEpicycloid.UseCompatibleTextRendering = True
        '
        'lblCatenary
        '
        Me.lblCatenary.AutoSize = True
        Me.lblCatenary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatenary.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCatenary.Location = New System.Drawing.Point(18, 494)
        Me.lblCatenary.Name = "lblCatenary"
        Me.lblCatenary.Size = New System.Drawing.Size(50, 17)
        Me.lblCatenary.TabIndex = 986
        Me.lblCatenary.Text = "Catenary"
        Me.lblCatenary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCatenary.UseCompatibleTextRendering = True
        '
        'lblFoliumOfDescartes
        '
        Me.lblFoliumOfDescartes.AutoSize = True
        Me.lblFoliumOfDescartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoliumOfDescartes.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFoliumOfDescartes.Location = New System.Drawing.Point(519, 579)
        Me.lblFoliumOfDescartes.Name = "lblFoliumOfDescartes"
        Me.lblFoliumOfDescartes.Size = New System.Drawing.Size(105, 17)
        Me.lblFoliumOfDescartes.TabIndex = 987
        Me.lblFoliumOfDescartes.Text = "Folium of Descartes"
        Me.lblFoliumOfDescartes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFoliumOfDescartes.UseCompatibleTextRendering = True
        '
        'lblCissoidOfDiocles
        '
        Me.lblCissoidOfDiocles.AutoSize = True
        Me.lblCissoidOfDiocles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCissoidOfDiocles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCissoidOfDiocles.Location = New System.Drawing.Point(18, 579)
        Me.lblCissoidOfDiocles.Name = "lblCissoidOfDiocles"
        Me.lblCissoidOfDiocles.Size = New System.Drawing.Size(94, 17)
        Me.lblCissoidOfDiocles.TabIndex = 988
        Me.lblCissoidOfDiocles.Text = "Cissoid of Diocles"
        Me.lblCissoidOfDiocles.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCissoidOfDiocles.UseCompatibleTextRendering = True
        '
        'lblCycloid
        '
        Me.lblCycloid.AutoSize = True
        Me.lblCycloid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCycloid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCycloid.Location = New System.Drawing.Point(185, 494)
        Me.lblCycloid.Name = "lblCycloid"
        Me.lblCycloid.Size = New System.Drawing.Size(41, 17)
        Me.lblCycloid.TabIndex = 989
        Me.lblCycloid.Text = "Cycloid"
        Me.lblCycloid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCycloid.UseCompatibleTextRendering = True
        '
        'lblLogarithmicSpiral
        '
        Me.lblLogarithmicSpiral.AutoSize = True
        Me.lblLogarithmicSpiral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogarithmicSpiral.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLogarithmicSpiral.Location = New System.Drawing.Point(853, 579)
        Me.lblLogarithmicSpiral.Name = "lblLogarithmicSpiral"
        Me.lblLogarithmicSpiral.Size = New System.Drawing.Size(95, 17)
        Me.lblLogarithmicSpiral.TabIndex = 992
        Me.lblLogarithmicSpiral.Text = "Logarithmic Spiral"
        Me.lblLogarithmicSpiral.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLogarithmicSpiral.UseCompatibleTextRendering = True
        '
        'lblInverse
        '
        Me.lblInverse.AutoSize = True
        Me.lblInverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInverse.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInverse.Location = New System.Drawing.Point(853, 222)
        Me.lblInverse.Name = "lblInverse"
        Me.lblInverse.Size = New System.Drawing.Size(41, 17)
        Me.lblInverse.TabIndex = 994
        Me.lblInverse.Text = "Inverse"
        Me.lblInverse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInverse.UseCompatibleTextRendering = True
        '
        'lblDeltoid
        '
        Me.lblDeltoid.AutoSize = True
        Me.lblDeltoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeltoid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDeltoid.Location = New System.Drawing.Point(185, 596)
        Me.lblDeltoid.Name = "lblDeltoid"
        Me.lblDeltoid.Size = New System.Drawing.Size(40, 17)
        Me.lblDeltoid.TabIndex = 995
        Me.lblDeltoid.Text = "Deltoid"
        Me.lblDeltoid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDeltoid.UseCompatibleTextRendering = True
        '
        'lblAstroid
        '
        Me.lblAstroid.AutoSize = True
        Me.lblAstroid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAstroid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAstroid.Location = New System.Drawing.Point(18, 307)
        Me.lblAstroid.Name = "lblAstroid"
        Me.lblAstroid.Size = New System.Drawing.Size(39, 17)
        Me.lblAstroid.TabIndex = 996
        Me.lblAstroid.Text = "Astroid"
        Me.lblAstroid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAstroid.UseCompatibleTextRendering = True
        '
        'lblLognormalDistribution
        '
        Me.lblLognormalDistribution.AutoSize = True
        Me.lblLognormalDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLognormalDistribution.ForeColor = System.Drawing.Color.Black
        Me.lblLognormalDistribution.Location = New System.Drawing.Point(853, 596)
        Me.lblLognormalDistribution.Name = "lblLognormalDistribution"
        Me.lblLognormalDistribution.Size = New System.Drawing.Size(118, 17)
        Me.lblLognormalDistribution.TabIndex = 998
        Me.lblLognormalDistribution.Text = "Lognormal Distribution"
        Me.lblLognormalDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLognormalDistribution.UseCompatibleTextRendering = True
        '
        'lblAsymptote
        '
        Me.lblAsymptote.AutoSize = True
        Me.lblAsymptote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsymptote.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAsymptote.Location = New System.Drawing.Point(18, 290)
        Me.lblAsymptote.Name = "lblAsymptote"
        Me.lblAsymptote.Size = New System.Drawing.Size(58, 17)
        Me.lblAsymptote.TabIndex = 1001
        Me.lblAsymptote.Text = "Asymptote"
        Me.lblAsymptote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAsymptote.UseCompatibleTextRendering = True
        '
        'lblCurvature
        '
        Me.lblCurvature.AutoSize = True
        Me.lblCurvature.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurvature.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCurvature.Location = New System.Drawing.Point(185, 443)
        Me.lblCurvature.Name = "lblCurvature"
        Me.lblCurvature.Size = New System.Drawing.Size(54, 17)
        Me.lblCurvature.TabIndex = 1002
        Me.lblCurvature.Text = "Curvature"
        Me.lblCurvature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurvature.UseCompatibleTextRendering = True
        '
        'lblInterestRate
        '
        Me.lblInterestRate.AutoSize = True
        Me.lblInterestRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterestRate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInterestRate.Location = New System.Drawing.Point(853, 154)
        Me.lblInterestRate.Name = "lblInterestRate"
        Me.lblInterestRate.Size = New System.Drawing.Size(69, 17)
        Me.lblInterestRate.TabIndex = 1003
        Me.lblInterestRate.Text = "Interest Rate"
        Me.lblInterestRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterestRate.UseCompatibleTextRendering = True
        '
        'lblExtraneousRoots
        '
        Me.lblExtraneousRoots.AutoSize = True
        Me.lblExtraneousRoots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtraneousRoots.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExtraneousRoots.Location = New System.Drawing.Point(519, 222)
        Me.lblExtraneousRoots.Name = "lblExtraneousRoots"
        Me.lblExtraneousRoots.Size = New System.Drawing.Size(94, 17)
        Me.lblExtraneousRoots.TabIndex = 1004
        Me.lblExtraneousRoots.Text = "Extraneous Roots"
        Me.lblExtraneousRoots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExtraneousRoots.UseCompatibleTextRendering = True
        '
        'lblAbscissa
        '
        Me.lblAbscissa.AutoSize = True
        Me.lblAbscissa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbscissa.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAbscissa.Location = New System.Drawing.Point(18, 120)
        Me.lblAbscissa.Name = "lblAbscissa"
        Me.lblAbscissa.Size = New System.Drawing.Size(50, 17)
        Me.lblAbscissa.TabIndex = 1005
        Me.lblAbscissa.Text = "Abscissa"
        Me.lblAbscissa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAbscissa.UseCompatibleTextRendering = True
        '
        'lblCompletingTheSquare
        '
        Me.lblCompletingTheSquare.AutoSize = True
        Me.lblCompletingTheSquare.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletingTheSquare.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCompletingTheSquare.Location = New System.Drawing.Point(185, 120)
        Me.lblCompletingTheSquare.Name = "lblCompletingTheSquare"
        Me.lblCompletingTheSquare.Size = New System.Drawing.Size(120, 17)
        Me.lblCompletingTheSquare.TabIndex = 1006
        Me.lblCompletingTheSquare.Text = "Completing the Square"
        Me.lblCompletingTheSquare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompletingTheSquare.UseCompatibleTextRendering = True
        '
        'lblComplexFraction
        '
        Me.lblComplexFraction.AutoSize = True
        Me.lblComplexFraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComplexFraction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblComplexFraction.Location = New System.Drawing.Point(185, 137)
        Me.lblComplexFraction.Name = "lblComplexFraction"
        Me.lblComplexFraction.Size = New System.Drawing.Size(93, 17)
        Me.lblComplexFraction.TabIndex = 1007
        Me.lblComplexFraction.Text = "Complex Fraction"
        Me.lblComplexFraction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblComplexFraction.UseCompatibleTextRendering = True
        '
        'lblImproperFraction
        '
        Me.lblImproperFraction.AutoSize = True
        Me.lblImproperFraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImproperFraction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblImproperFraction.Location = New System.Drawing.Point(686, 545)
        Me.lblImproperFraction.Name = "lblImproperFraction"
        Me.lblImproperFraction.Size = New System.Drawing.Size(93, 17)
        Me.lblImproperFraction.TabIndex = 1008
        Me.lblImproperFraction.Text = "Improper Fraction"
        Me.lblImproperFraction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImproperFraction.UseCompatibleTextRendering = True
        '
        'lblAddend
        '
        Me.lblAddend.AutoSize = True
        Me.lblAddend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddend.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAddend.Location = New System.Drawing.Point(18, 154)
        Me.lblAddend.Name = "lblAddend"
        Me.lblAddend.Size = New System.Drawing.Size(43, 17)
        Me.lblAddend.TabIndex = 1009
        Me.lblAddend.Text = "Addend"
        Me.lblAddend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddend.UseCompatibleTextRendering = True
        '
        'lblFraction
        '
        Me.lblFraction.AutoSize = True
        Me.lblFraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFraction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFraction.Location = New System.Drawing.Point(519, 596)
        Me.lblFraction.Name = "lblFraction"
        Me.lblFraction.Size = New System.Drawing.Size(45, 17)
        Me.lblFraction.TabIndex = 1010
        Me.lblFraction.Text = "Fraction"
        Me.lblFraction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFraction.UseCompatibleTextRendering = True
        '
        'lblDecimal
        '
        Me.lblDecimal.AutoSize = True
        Me.lblDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecimal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDecimal.Location = New System.Drawing.Point(185, 562)
        Me.lblDecimal.Name = "lblDecimal"
        Me.lblDecimal.Size = New System.Drawing.Size(45, 17)
        Me.lblDecimal.TabIndex = 1011
        Me.lblDecimal.Text = "Decimal"
        Me.lblDecimal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDecimal.UseCompatibleTextRendering = True
        '
        'lblFactoring
        '
        Me.lblFactoring.AutoSize = True
        Me.lblFactoring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactoring.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFactoring.Location = New System.Drawing.Point(519, 477)
        Me.lblFactoring.Name = "lblFactoring"
        Me.lblFactoring.Size = New System.Drawing.Size(51, 17)
        Me.lblFactoring.TabIndex = 1012
        Me.lblFactoring.Text = "Factoring"
        Me.lblFactoring.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFactoring.UseCompatibleTextRendering = True
        '
        'lblIndependentEquations
        '
        Me.lblIndependentEquations.AutoSize = True
        Me.lblIndependentEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndependentEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblIndependentEquations.Location = New System.Drawing.Point(686, 596)
        Me.lblIndependentEquations.Name = "lblIndependentEquations"
        Me.lblIndependentEquations.Size = New System.Drawing.Size(121, 17)
        Me.lblIndependentEquations.TabIndex = 1013
        Me.lblIndependentEquations.Text = "Independent Equations"
        Me.lblIndependentEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIndependentEquations.UseCompatibleTextRendering = True
        '
        'lblDependentEquations
        '
        Me.lblDependentEquations.AutoSize = True
        Me.lblDependentEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDependentEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDependentEquations.Location = New System.Drawing.Point(185, 664)
        Me.lblDependentEquations.Name = "lblDependentEquations"
        Me.lblDependentEquations.Size = New System.Drawing.Size(113, 17)
        Me.lblDependentEquations.TabIndex = 1014
        Me.lblDependentEquations.Text = "Dependent Equations"
        Me.lblDependentEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDependentEquations.UseCompatibleTextRendering = True
        '
        'lblDenominator
        '
        Me.lblDenominator.AutoSize = True
        Me.lblDenominator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDenominator.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDenominator.Location = New System.Drawing.Point(185, 647)
        Me.lblDenominator.Name = "lblDenominator"
        Me.lblDenominator.Size = New System.Drawing.Size(69, 17)
        Me.lblDenominator.TabIndex = 1015
        Me.lblDenominator.Text = "Denominator"
        Me.lblDenominator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDenominator.UseCompatibleTextRendering = True
        '
        'lblDistanceFormula
        '
        Me.lblDistanceFormula.AutoSize = True
        Me.lblDistanceFormula.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanceFormula.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDistanceFormula.Location = New System.Drawing.Point(352, 222)
        Me.lblDistanceFormula.Name = "lblDistanceFormula"
        Me.lblDistanceFormula.Size = New System.Drawing.Size(93, 17)
        Me.lblDistanceFormula.TabIndex = 1016
        Me.lblDistanceFormula.Text = "Distance Formula"
        Me.lblDistanceFormula.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDistanceFormula.UseCompatibleTextRendering = True
        '
        'lblInverseVariation
        '
        Me.lblInverseVariation.AutoSize = True
        Me.lblInverseVariation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInverseVariation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInverseVariation.Location = New System.Drawing.Point(853, 256)
        Me.lblInverseVariation.Name = "lblInverseVariation"
        Me.lblInverseVariation.Size = New System.Drawing.Size(89, 17)
        Me.lblInverseVariation.TabIndex = 1017
        Me.lblInverseVariation.Text = "Inverse Variation"
        Me.lblInverseVariation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInverseVariation.UseCompatibleTextRendering = True
        '
        'lblDirectVariation
        '
        Me.lblDirectVariation.AutoSize = True
        Me.lblDirectVariation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectVariation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDirectVariation.Location = New System.Drawing.Point(352, 137)
        Me.lblDirectVariation.Name = "lblDirectVariation"
        Me.lblDirectVariation.Size = New System.Drawing.Size(82, 17)
        Me.lblDirectVariation.TabIndex = 1018
        Me.lblDirectVariation.Text = "Direct Variation"
        Me.lblDirectVariation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDirectVariation.UseCompatibleTextRendering = True
        '
        'lblExpression
        '
        Me.lblExpression.AutoSize = True
        Me.lblExpression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpression.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExpression.Location = New System.Drawing.Point(519, 188)
        Me.lblExpression.Name = "lblExpression"
        Me.lblExpression.Size = New System.Drawing.Size(60, 17)
        Me.lblExpression.TabIndex = 1019
        Me.lblExpression.Text = "Expression"
        Me.lblExpression.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpression.UseCompatibleTextRendering = True
        '
        'lblDifference
        '
        Me.lblDifference.AutoSize = True
        Me.lblDifference.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDifference.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDifference.Location = New System.Drawing.Point(352, 103)
        Me.lblDifference.Name = "lblDifference"
        Me.lblDifference.Size = New System.Drawing.Size(56, 17)
        Me.lblDifference.TabIndex = 1020
        Me.lblDifference.Text = "Difference"
        Me.lblDifference.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDifference.UseCompatibleTextRendering = True
        '
        'lblDividend
        '
        Me.lblDividend.AutoSize = True
        Me.lblDividend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDividend.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDividend.Location = New System.Drawing.Point(352, 477)
        Me.lblDividend.Name = "lblDividend"
        Me.lblDividend.Size = New System.Drawing.Size(48, 17)
        Me.lblDividend.TabIndex = 1021
        Me.lblDividend.Text = "Dividend"
        Me.lblDividend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDividend.UseCompatibleTextRendering = True
        '
        'lblExtrema
        '
        Me.lblExtrema.AutoSize = True
        Me.lblExtrema.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtrema.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExtrema.Location = New System.Drawing.Point(519, 239)
        Me.lblExtrema.Name = "lblExtrema"
        Me.lblExtrema.Size = New System.Drawing.Size(46, 17)
        Me.lblExtrema.TabIndex = 1022
        Me.lblExtrema.Text = "Extrema"
        Me.lblExtrema.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExtrema.UseCompatibleTextRendering = True
        '
        'lblLowestTerms
        '
        Me.lblLowestTerms.AutoSize = True
        Me.lblLowestTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowestTerms.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLowestTerms.Location = New System.Drawing.Point(853, 630)
        Me.lblLowestTerms.Name = "lblLowestTerms"
        Me.lblLowestTerms.Size = New System.Drawing.Size(75, 17)
        Me.lblLowestTerms.TabIndex = 1023
        Me.lblLowestTerms.Text = "Lowest Terms"
        Me.lblLowestTerms.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLowestTerms.UseCompatibleTextRendering = True
        '
        'lblInconsistentEquations
        '
        Me.lblInconsistentEquations.AutoSize = True
        Me.lblInconsistentEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInconsistentEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInconsistentEquations.Location = New System.Drawing.Point(686, 562)
        Me.lblInconsistentEquations.Name = "lblInconsistentEquations"
        Me.lblInconsistentEquations.Size = New System.Drawing.Size(118, 17)
        Me.lblInconsistentEquations.TabIndex = 1024
        Me.lblInconsistentEquations.Text = "Inconsistent Equations"
        Me.lblInconsistentEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInconsistentEquations.UseCompatibleTextRendering = True
        '
        'lblInterceptGraph
        '
        Me.lblInterceptGraph.AutoSize = True
        Me.lblInterceptGraph.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterceptGraph.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInterceptGraph.Location = New System.Drawing.Point(853, 103)
        Me.lblInterceptGraph.Name = "lblInterceptGraph"
        Me.lblInterceptGraph.Size = New System.Drawing.Size(48, 17)
        Me.lblInterceptGraph.TabIndex = 1025
        Me.lblInterceptGraph.Text = "Intercept"
        Me.lblInterceptGraph.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterceptGraph.UseCompatibleTextRendering = True
        '
        'lblLowestCommonDenominator
        '
        Me.lblLowestCommonDenominator.AutoSize = True
        Me.lblLowestCommonDenominator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowestCommonDenominator.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLowestCommonDenominator.Location = New System.Drawing.Point(853, 613)
        Me.lblLowestCommonDenominator.Name = "lblLowestCommonDenominator"
        Me.lblLowestCommonDenominator.Size = New System.Drawing.Size(157, 17)
        Me.lblLowestCommonDenominator.TabIndex = 1026
        Me.lblLowestCommonDenominator.Text = "Lowest Common Denominator"
        Me.lblLowestCommonDenominator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLowestCommonDenominator.UseCompatibleTextRendering = True
        '
        'lblGreatestCommonDivisor
        '
        Me.lblGreatestCommonDivisor.AutoSize = True
        Me.lblGreatestCommonDivisor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGreatestCommonDivisor.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGreatestCommonDivisor.Location = New System.Drawing.Point(686, 273)
        Me.lblGreatestCommonDivisor.Name = "lblGreatestCommonDivisor"
        Me.lblGreatestCommonDivisor.Size = New System.Drawing.Size(134, 17)
        Me.lblGreatestCommonDivisor.TabIndex = 1027
        Me.lblGreatestCommonDivisor.Text = "Greatest Common Divisor"
        Me.lblGreatestCommonDivisor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGreatestCommonDivisor.UseCompatibleTextRendering = True
        '
        'lblLikeTerms
        '
        Me.lblLikeTerms.AutoSize = True
        Me.lblLikeTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLikeTerms.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblLikeTerms.Location = New System.Drawing.Point(853, 392)
        Me.lblLikeTerms.Name = "lblLikeTerms"
        Me.lblLikeTerms.Size = New System.Drawing.Size(60, 17)
        Me.lblLikeTerms.TabIndex = 1028
        Me.lblLikeTerms.Text = "Like Terms"
        Me.lblLikeTerms.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLikeTerms.UseCompatibleTextRendering = True
        '
        'lblConsistentEquations
        '
        Me.lblConsistentEquations.AutoSize = True
        Me.lblConsistentEquations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsistentEquations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblConsistentEquations.Location = New System.Drawing.Point(185, 290)
        Me.lblConsistentEquations.Name = "lblConsistentEquations"
        Me.lblConsistentEquations.Size = New System.Drawing.Size(111, 17)
        Me.lblConsistentEquations.TabIndex = 1029
        Me.lblConsistentEquations.Text = "Consistent Equations"
        Me.lblConsistentEquations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblConsistentEquations.UseCompatibleTextRendering = True
        '
        'lblAssociativeProperty
        '
        Me.lblAssociativeProperty.AutoSize = True
        Me.lblAssociativeProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssociativeProperty.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAssociativeProperty.Location = New System.Drawing.Point(18, 273)
        Me.lblAssociativeProperty.Name = "lblAssociativeProperty"
        Me.lblAssociativeProperty.Size = New System.Drawing.Size(107, 17)
        Me.lblAssociativeProperty.TabIndex = 1030
        Me.lblAssociativeProperty.Text = "Associative Property"
        Me.lblAssociativeProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAssociativeProperty.UseCompatibleTextRendering = True
        '
        'lblDistributiveProperty
        '
        Me.lblDistributiveProperty.AutoSize = True
        Me.lblDistributiveProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistributiveProperty.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDistributiveProperty.Location = New System.Drawing.Point(352, 239)
        Me.lblDistributiveProperty.Name = "lblDistributiveProperty"
        Me.lblDistributiveProperty.Size = New System.Drawing.Size(106, 17)
        Me.lblDistributiveProperty.TabIndex = 1031
        Me.lblDistributiveProperty.Text = "Distributive Property"
        Me.lblDistributiveProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDistributiveProperty.UseCompatibleTextRendering = True
        '
        'lblInverseProperty
        '
        Me.lblInverseProperty.AutoSize = True
        Me.lblInverseProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInverseProperty.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInverseProperty.Location = New System.Drawing.Point(853, 239)
        Me.lblInverseProperty.Name = "lblInverseProperty"
        Me.lblInverseProperty.Size = New System.Drawing.Size(87, 17)
        Me.lblInverseProperty.TabIndex = 1032
        Me.lblInverseProperty.Text = "Inverse Property"
        Me.lblInverseProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInverseProperty.UseCompatibleTextRendering = True
        '
        'lblCommutativeProperty
        '
        Me.lblCommutativeProperty.AutoSize = True
        Me.lblCommutativeProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommutativeProperty.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCommutativeProperty.Location = New System.Drawing.Point(18, 664)
        Me.lblCommutativeProperty.Name = "lblCommutativeProperty"
        Me.lblCommutativeProperty.Size = New System.Drawing.Size(117, 17)
        Me.lblCommutativeProperty.TabIndex = 1033
        Me.lblCommutativeProperty.Text = "Commutative Property"
        Me.lblCommutativeProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCommutativeProperty.UseCompatibleTextRendering = True
        '
        'lblIdentityProperty
        '
        Me.lblIdentityProperty.AutoSize = True
        Me.lblIdentityProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdentityProperty.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblIdentityProperty.Location = New System.Drawing.Point(686, 477)
        Me.lblIdentityProperty.Name = "lblIdentityProperty"
        Me.lblIdentityProperty.Size = New System.Drawing.Size(87, 17)
        Me.lblIdentityProperty.TabIndex = 1034
        Me.lblIdentityProperty.Text = "Identity Property"
        Me.lblIdentityProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIdentityProperty.UseCompatibleTextRendering = True
        '
        'lblHorizontalLineTest
        '
        Me.lblHorizontalLineTest.AutoSize = True
        Me.lblHorizontalLineTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizontalLineTest.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHorizontalLineTest.Location = New System.Drawing.Point(686, 375)
        Me.lblHorizontalLineTest.Name = "lblHorizontalLineTest"
        Me.lblHorizontalLineTest.Size = New System.Drawing.Size(105, 17)
        Me.lblHorizontalLineTest.TabIndex = 1047
        Me.lblHorizontalLineTest.Text = "Horizontal Line Test"
        Me.lblHorizontalLineTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHorizontalLineTest.UseCompatibleTextRendering = True
        '
        'lblCompoundInterest
        '
        Me.lblCompoundInterest.AutoSize = True
        Me.lblCompoundInterest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompoundInterest.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCompoundInterest.Location = New System.Drawing.Point(185, 188)
        Me.lblCompoundInterest.Name = "lblCompoundInterest"
        Me.lblCompoundInterest.Size = New System.Drawing.Size(100, 17)
        Me.lblCompoundInterest.TabIndex = 1048
        Me.lblCompoundInterest.Text = "Compound Interest"
        Me.lblCompoundInterest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompoundInterest.UseCompatibleTextRendering = True
        '
        'lblDeMoivresTheorem
        '
        Me.lblDeMoivresTheorem.AutoSize = True
        Me.lblDeMoivresTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeMoivresTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDeMoivresTheorem.Location = New System.Drawing.Point(185, 613)
        Me.lblDeMoivresTheorem.Name = "lblDeMoivresTheorem"
        Me.lblDeMoivresTheorem.Size = New System.Drawing.Size(109, 17)
        Me.lblDeMoivresTheorem.TabIndex = 1050
        Me.lblDeMoivresTheorem.Text = "DeMoivre's Theorem"
        Me.lblDeMoivresTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDeMoivresTheorem.UseCompatibleTextRendering = True
        '
        'lblDescartesRuleOfSigns
        '
        Me.lblDescartesRuleOfSigns.AutoSize = True
        Me.lblDescartesRuleOfSigns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescartesRuleOfSigns.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDescartesRuleOfSigns.Location = New System.Drawing.Point(352, 52)
        Me.lblDescartesRuleOfSigns.Name = "lblDescartesRuleOfSigns"
        Me.lblDescartesRuleOfSigns.Size = New System.Drawing.Size(128, 17)
        Me.lblDescartesRuleOfSigns.TabIndex = 1051
        Me.lblDescartesRuleOfSigns.Text = "Descartes' Rule of Signs"
        Me.lblDescartesRuleOfSigns.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDescartesRuleOfSigns.UseCompatibleTextRendering = True
        '
        'lblFactorTheorem
        '
        Me.lblFactorTheorem.AutoSize = True
        Me.lblFactorTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactorTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFactorTheorem.Location = New System.Drawing.Point(519, 460)
        Me.lblFactorTheorem.Name = "lblFactorTheorem"
        Me.lblFactorTheorem.Size = New System.Drawing.Size(85, 17)
        Me.lblFactorTheorem.TabIndex = 1052
        Me.lblFactorTheorem.Text = "Factor Theorem"
        Me.lblFactorTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFactorTheorem.UseCompatibleTextRendering = True
        '
        'lblFOILmethod
        '
        Me.lblFOILmethod.AutoSize = True
        Me.lblFOILmethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFOILmethod.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFOILmethod.Location = New System.Drawing.Point(519, 562)
        Me.lblFOILmethod.Name = "lblFOILmethod"
        Me.lblFOILmethod.Size = New System.Drawing.Size(70, 17)
        Me.lblFOILmethod.TabIndex = 1053
        Me.lblFOILmethod.Text = "FOIL Method"
        Me.lblFOILmethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFOILmethod.UseCompatibleTextRendering = True
        '
        'lblCompositeFunction
        '
        Me.lblCompositeFunction.AutoSize = True
        Me.lblCompositeFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompositeFunction.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCompositeFunction.Location = New System.Drawing.Point(185, 205)
        Me.lblCompositeFunction.Name = "lblCompositeFunction"
        Me.lblCompositeFunction.Size = New System.Drawing.Size(105, 17)
        Me.lblCompositeFunction.TabIndex = 1054
        Me.lblCompositeFunction.Text = "Composite Function"
        Me.lblCompositeFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompositeFunction.UseCompatibleTextRendering = True
        '
        'lblFundamentalTheorem
        '
        Me.lblFundamentalTheorem.AutoSize = True
        Me.lblFundamentalTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFundamentalTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFundamentalTheorem.Location = New System.Drawing.Point(519, 647)
        Me.lblFundamentalTheorem.Name = "lblFundamentalTheorem"
        Me.lblFundamentalTheorem.Size = New System.Drawing.Size(125, 30)
        Me.lblFundamentalTheorem.TabIndex = 1055
        Me.lblFundamentalTheorem.Text = "Fundamental Theorem" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    of Algebra"
        Me.lblFundamentalTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFundamentalTheorem.UseCompatibleTextRendering = True
        '
        'lblIntermediateValueTheorem
        '
        Me.lblIntermediateValueTheorem.AutoSize = True
        Me.lblIntermediateValueTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntermediateValueTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblIntermediateValueTheorem.Location = New System.Drawing.Point(853, 171)
        Me.lblIntermediateValueTheorem.Name = "lblIntermediateValueTheorem"
        Me.lblIntermediateValueTheorem.Size = New System.Drawing.Size(148, 17)
        Me.lblIntermediateValueTheorem.TabIndex = 1057
        Me.lblIntermediateValueTheorem.Text = "Intermediate Value Theorem"
        Me.lblIntermediateValueTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIntermediateValueTheorem.UseCompatibleTextRendering = True
        '
        'lblInterval
        '
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterval.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblInterval.Location = New System.Drawing.Point(853, 188)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(41, 17)
        Me.lblInterval.TabIndex = 1058
        Me.lblInterval.Text = "Interval"
        Me.lblInterval.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterval.UseCompatibleTextRendering = True
        '
        'lblDivisor
        '
        Me.lblDivisor.AutoSize = True
        Me.lblDivisor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivisor.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDivisor.Location = New System.Drawing.Point(352, 494)
        Me.lblDivisor.Name = "lblDivisor"
        Me.lblDivisor.Size = New System.Drawing.Size(39, 17)
        Me.lblDivisor.TabIndex = 1059
        Me.lblDivisor.Text = "Divisor"
        Me.lblDivisor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDivisor.UseCompatibleTextRendering = True
        '
        'lblImage
        '
        Me.lblImage.AutoSize = True
        Me.lblImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImage.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblImage.Location = New System.Drawing.Point(686, 494)
        Me.lblImage.Name = "lblImage"
        Me.lblImage.Size = New System.Drawing.Size(36, 17)
        Me.lblImage.TabIndex = 1060
        Me.lblImage.Text = "Image"
        Me.lblImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImage.UseCompatibleTextRendering = True
        '
        'lblGlobalMinimum
        '
        Me.lblGlobalMinimum.AutoSize = True
        Me.lblGlobalMinimum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalMinimum.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGlobalMinimum.Location = New System.Drawing.Point(686, 256)
        Me.lblGlobalMinimum.Name = "lblGlobalMinimum"
        Me.lblGlobalMinimum.Size = New System.Drawing.Size(86, 17)
        Me.lblGlobalMinimum.TabIndex = 1062
        Me.lblGlobalMinimum.Text = "Global Minimum"
        Me.lblGlobalMinimum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGlobalMinimum.UseCompatibleTextRendering = True
        '
        'lblGlobalMaximum
        '
        Me.lblGlobalMaximum.AutoSize = True
        Me.lblGlobalMaximum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalMaximum.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGlobalMaximum.Location = New System.Drawing.Point(686, 239)
        Me.lblGlobalMaximum.Name = "lblGlobalMaximum"
        Me.lblGlobalMaximum.Size = New System.Drawing.Size(89, 17)
        Me.lblGlobalMaximum.TabIndex = 1061
        Me.lblGlobalMaximum.Text = "Global Maximum"
        Me.lblGlobalMaximum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGlobalMaximum.UseCompatibleTextRendering = True
        '
        'lblBinomialDistribution
        '
        Me.lblBinomialDistribution.AutoSize = True
        Me.lblBinomialDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBinomialDistribution.ForeColor = System.Drawing.Color.Black
        Me.lblBinomialDistribution.Location = New System.Drawing.Point(18, 409)
        Me.lblBinomialDistribution.Name = "lblBinomialDistribution"
        Me.lblBinomialDistribution.Size = New System.Drawing.Size(108, 17)
        Me.lblBinomialDistribution.TabIndex = 1063
        Me.lblBinomialDistribution.Text = "Binomial Distribution"
        Me.lblBinomialDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBinomialDistribution.UseCompatibleTextRendering = True
        '
        'lblBernoulliDistribution
        '
        Me.lblBernoulliDistribution.AutoSize = True
        Me.lblBernoulliDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBernoulliDistribution.ForeColor = System.Drawing.Color.Black
        Me.lblBernoulliDistribution.Location = New System.Drawing.Point(18, 375)
        Me.lblBernoulliDistribution.Name = "lblBernoulliDistribution"
        Me.lblBernoulliDistribution.Size = New System.Drawing.Size(108, 17)
        Me.lblBernoulliDistribution.TabIndex = 1064
        Me.lblBernoulliDistribution.Text = "Bernoulli Distribution"
        Me.lblBernoulliDistribution.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBernoulliDistribution.UseCompatibleTextRendering = True
        '
        'lblCrossMultiplication
        '
        Me.lblCrossMultiplication.AutoSize = True
        Me.lblCrossMultiplication.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrossMultiplication.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCrossMultiplication.Location = New System.Drawing.Point(185, 392)
        Me.lblCrossMultiplication.Name = "lblCrossMultiplication"
        Me.lblCrossMultiplication.Size = New System.Drawing.Size(103, 17)
        Me.lblCrossMultiplication.TabIndex = 1065
        Me.lblCrossMultiplication.Text = "Cross Multiplication"
        Me.lblCrossMultiplication.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCrossMultiplication.UseCompatibleTextRendering = True
        '
        'lblCentralLimitTheorem
        '
        Me.lblCentralLimitTheorem.AutoSize = True
        Me.lblCentralLimitTheorem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentralLimitTheorem.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCentralLimitTheorem.Location = New System.Drawing.Point(18, 528)
        Me.lblCentralLimitTheorem.Name = "lblCentralLimitTheorem"
        Me.lblCentralLimitTheorem.Size = New System.Drawing.Size(116, 17)
        Me.lblCentralLimitTheorem.TabIndex = 1066
        Me.lblCentralLimitTheorem.Text = "Central Limit Theorem"
        Me.lblCentralLimitTheorem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCentralLimitTheorem.UseCompatibleTextRendering = True
        '
        'lblEpitrochoid
        '
        Me.lblEpitrochoid.AutoSize = True
        Me.lblEpitrochoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEpitrochoid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEpitrochoid.Location = New System.Drawing.Point(352, 647)
        Me.lblEpitrochoid.Name = "lblEpitrochoid"
        Me.lblEpitrochoid.Size = New System.Drawing.Size(61, 17)
        Me.lblEpitrochoid.TabIndex = 1067
        Me.lblEpitrochoid.Text = "Epitrochoid"
        Me.lblEpitrochoid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEpitrochoid.UseCompatibleTextRendering = True
        '
        'lblGammaFunction
        '
        Me.lblGammaFunction.AutoSize = True
        Me.lblGammaFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGammaFunction.ForeColor = System.Drawing.Color.Black
        Me.lblGammaFunction.Location = New System.Drawing.Point(686, 69)
        Me.lblGammaFunction.Name = "lblGammaFunction"
        Me.lblGammaFunction.Size = New System.Drawing.Size(91, 17)
        Me.lblGammaFunction.TabIndex = 1068
        Me.lblGammaFunction.Text = "Gamma Function"
        Me.lblGammaFunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGammaFunction.UseCompatibleTextRendering = True
        '
        'lblHyperbolicFunctions
        '
        Me.lblHyperbolicFunctions.AutoSize = True
        Me.lblHyperbolicFunctions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHyperbolicFunctions.ForeColor = System.Drawing.Color.Black
        Me.lblHyperbolicFunctions.Location = New System.Drawing.Point(686, 409)
        Me.lblHyperbolicFunctions.Name = "lblHyperbolicFunctions"
        Me.lblHyperbolicFunctions.Size = New System.Drawing.Size(110, 17)
        Me.lblHyperbolicFunctions.TabIndex = 1069
        Me.lblHyperbolicFunctions.Text = "Hyperbolic Functions"
        Me.lblHyperbolicFunctions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHyperbolicFunctions.UseCompatibleTextRendering = True
        '
        'lblCorollary
        '
        Me.lblCorollary.AutoSize = True
        Me.lblCorollary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorollary.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCorollary.Location = New System.Drawing.Point(185, 341)
        Me.lblCorollary.Name = "lblCorollary"
        Me.lblCorollary.Size = New System.Drawing.Size(50, 17)
        Me.lblCorollary.TabIndex = 1070
        Me.lblCorollary.Text = "Corollary"
        Me.lblCorollary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCorollary.UseCompatibleTextRendering = True
        '
        'Glossary_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.lblCorollary)
        Me.Controls.Add(Me.lblHyperbolicFunctions)
        Me.Controls.Add(Me.lblGammaFunction)
        Me.Controls.Add(Me.lblEpitrochoid)
        Me.Controls.Add(Me.lblCentralLimitTheorem)
        Me.Controls.Add(Me.lblCrossMultiplication)
        Me.Controls.Add(Me.lblBernoulliDistribution)
        Me.Controls.Add(Me.lblBinomialDistribution)
        Me.Controls.Add(Me.lblGlobalMinimum)
        Me.Controls.Add(Me.lblGlobalMaximum)
        Me.Controls.Add(Me.lblImage)
        Me.Controls.Add(Me.lblDivisor)
        Me.Controls.Add(Me.lblInterval)
        Me.Controls.Add(Me.lblIntermediateValueTheorem)
        Me.Controls.Add(Me.lblFundamentalTheorem)
        Me.Controls.Add(Me.lblCompositeFunction)
        Me.Controls.Add(Me.lblFOILmethod)
        Me.Controls.Add(Me.lblFactorTheorem)
        Me.Controls.Add(Me.lblDescartesRuleOfSigns)
        Me.Controls.Add(Me.lblDeMoivresTheorem)
        Me.Controls.Add(Me.lblCompoundInterest)
        Me.Controls.Add(Me.lblHorizontalLineTest)
        Me.Controls.Add(Me.lblIdentityProperty)
        Me.Controls.Add(Me.lblCommutativeProperty)
        Me.Controls.Add(Me.lblInverseProperty)
        Me.Controls.Add(Me.lblDistributiveProperty)
        Me.Controls.Add(Me.lblAssociativeProperty)
        Me.Controls.Add(Me.lblConsistentEquations)
        Me.Controls.Add(Me.lblLikeTerms)
        Me.Controls.Add(Me.lblGreatestCommonDivisor)
        Me.Controls.Add(Me.lblLowestCommonDenominator)
        Me.Controls.Add(Me.lblInterceptGraph)
        Me.Controls.Add(Me.lblInconsistentEquations)
        Me.Controls.Add(Me.lblLowestTerms)
        Me.Controls.Add(Me.lblExtrema)
        Me.Controls.Add(Me.lblDividend)
        Me.Controls.Add(Me.lblDifference)
        Me.Controls.Add(Me.lblExpression)
        Me.Controls.Add(Me.lblDirectVariation)
        Me.Controls.Add(Me.lblInverseVariation)
        Me.Controls.Add(Me.lblDistanceFormula)
        Me.Controls.Add(Me.lblDenominator)
        Me.Controls.Add(Me.lblDependentEquations)
        Me.Controls.Add(Me.lblIndependentEquations)
        Me.Controls.Add(Me.lblFactoring)
        Me.Controls.Add(Me.lblDecimal)
        Me.Controls.Add(Me.lblFraction)
        Me.Controls.Add(Me.lblAddend)
        Me.Controls.Add(Me.lblImproperFraction)
        Me.Controls.Add(Me.lblComplexFraction)
        Me.Controls.Add(Me.lblCompletingTheSquare)
        Me.Controls.Add(Me.lblAbscissa)
        Me.Controls.Add(Me.lblExtraneousRoots)
        Me.Controls.Add(Me.lblInterestRate)
        Me.Controls.Add(Me.lblCurvature)
        Me.Controls.Add(Me.lblAsymptote)
        Me.Controls.Add(Me.lblLognormalDistribution)
        Me.Controls.Add(Me.lblAstroid)
        Me.Controls.Add(Me.lblDeltoid)
        Me.Controls.Add(Me.lblInverse)
        Me.Controls.Add(Me.lblLogarithmicSpiral)
        Me.Controls.Add(Me.lblCycloid)
        Me.Controls.Add(Me.lblCissoidOfDiocles)
        Me.Controls.Add(Me.lblFoliumOfDescartes)
        Me.Controls.Add(Me.lblCatenary)
        Me.Controls.Add(Me.lblEpicycloid)
        Me.Controls.Add(Me.lblHypocycloid)
        Me.Controls.Add(Me.lblLimaconOfPascal)
        Me.Controls.Add(Me.lblInterceptForm)
        Me.Controls.Add(Me.lblCylindricalCoordinates)
        Me.Controls.Add(Me.lblCardioid)
        Me.Controls.Add(Me.lblLemniscate)
        Me.Controls.Add(Me.lblCartesianCoordinates)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblBinomial)
        Me.Controls.Add(Me.lblInflectionPoint)
        Me.Controls.Add(Me.lblLocalMinimum)
        Me.Controls.Add(Me.lblLocalMaximum)
        Me.Controls.Add(Me.lblGrowth)
        Me.Controls.Add(Me.lblDecay)
        Me.Controls.Add(Me.lblFutureValue)
        Me.Controls.Add(Me.lblFocalAxis)
        Me.Controls.Add(Me.lblCompressionStretch)
        Me.Controls.Add(Me.lblLinearCombination)
        Me.Controls.Add(Me.lblLinearlyIndependent)
        Me.Controls.Add(Me.lblDegreePolynomial)
        Me.Controls.Add(Me.lblEvenFunction)
        Me.Controls.Add(Me.lblDomain)
        Me.Controls.Add(Me.lblGeneralFormCubic)
        Me.Controls.Add(Me.lblContinuous)
        Me.Controls.Add(Me.lblDiscontinuity)
        Me.Controls.Add(Me.lblCurve)
        Me.Controls.Add(Me.lblIndependentVariable)
        Me.Controls.Add(Me.lblDependentVariable)
        Me.Controls.Add(Me.lblCommonLog)
        Me.Controls.Add(Me.lblFibonacci)
        Me.Controls.Add(Me.lblAlgorithm)
        Me.Controls.Add(Me.lblLatinHypercube)
        Me.Controls.Add(Me.lblCoefficient)
        Me.Controls.Add(Me.lblFactorial)
        Me.Controls.Add(Me.lblArithmeticMean)
        Me.Controls.Add(Me.lblGeometricMean)
        Me.Controls.Add(Me.lblHarmonicMean)
        Me.Controls.Add(Me.lblEquidistant)
        Me.Controls.Add(Me.lblDirectrix)
        Me.Controls.Add(Me.lblEuclideanSpace)
        Me.Controls.Add(Me.lblFunction)
        Me.Controls.Add(Me.lblArithmetricSequence)
        Me.Controls.Add(Me.lblGeometricSequence)
        Me.Controls.Add(Me.lblHarmonicSequence)
        Me.Controls.Add(Me.lblExperimentalProbability)
        Me.Controls.Add(Me.lblGCF)
        Me.Controls.Add(Me.lblLCM)
        Me.Controls.Add(Me.lblInterest)
        Me.Controls.Add(Me.lblElimination)
        Me.Controls.Add(Me.lblGeneralConic)
        Me.Controls.Add(Me.lblConicSection)
        Me.Controls.Add(Me.lblHyperbola)
        Me.Controls.Add(Me.lblCircle)
        Me.Controls.Add(Me.lblEllipse)
        Me.Controls.Add(Me.lblCartesianPlane)
        Me.Controls.Add(Me.lblComplexPlane)
        Me.Controls.Add(Me.lblCombination)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lblCenter)
        Me.Controls.Add(Me.lblEccentricity)
        Me.Controls.Add(Me.lblDiameter)
        Me.Controls.Add(Me.lblLogarithmicFunction)
        Me.Controls.Add(Me.lblLogarithmicEquation)
        Me.Controls.Add(Me.lblLogarithm)
        Me.Controls.Add(Me.lblExponentialFunction)
        Me.Controls.Add(Me.lblExponentialEquation)
        Me.Controls.Add(Me.lblExponent)
        Me.Controls.Add(Me.lblFocus)
        Me.Controls.Add(Me.lblConjugate)
        Me.Controls.Add(Me.lblEquation)
        Me.Controls.Add(Me.lblInequality)
        Me.Controls.Add(Me.lblAbsoluteValue)
        Me.Controls.Add(Me.lblCubeRoot)
        Me.Controls.Add(Me.lblAlgebra)
        Me.Controls.Add(Me.lblAlgebraicNumber)
        Me.Controls.Add(Me.lblIrrationalNumber)
        Me.Controls.Add(Me.lblImaginaryNumber)
        Me.Controls.Add(Me.lblInteger)
        Me.Controls.Add(Me.lblCountingNumber)
        Me.Controls.Add(Me.lblComplexNumber)
        Me.Controls.Add(Me.lblAxisOfSymmetry)
        Me.Controls.Add(Me.lblAxis)
        Me.Controls.Add(Me.lblE)
        Me.Controls.Add(Me.lblI)
        Me.Controls.Add(Me.lblGamma)
        Me.Controls.Add(Me.lblConstant)
        Me.Controls.Add(Me.lblGeneralFormQuadratic)
        Me.Controls.Add(Me.lblFactor)
        Me.Controls.Add(Me.lblDiscriminant)
        Me.Controls.Add(Me.lblCosine)
        Me.Controls.Add(Me.lblCubicFunction)
        Me.Controls.Add(Me.rtbDefinition)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.Label6)
        Me.Name = "Glossary_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Glossary A to L"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
