' Declares the designer half of a Windows Forms window. The form holds a long set of labels named
' after glossary terms, a rich text box named for a definition, and print and close buttons.
' Construction runs InitializeComponent, which creates and lays out these controls. Disposal
' releases the components container before handing off to the base form. Every control is a Friend
' WithEvents field, so other code in the project can reach it and handler methods can bind to its
' events with Handles clauses, while Partial lets another declaration of the same class add
' members.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any use of the control fields, since until then each of
    ''' them is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally ensures the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' Managed components are released only when disposing is True, meaning an explicit
            ' Dispose call rather than finalization, and the Nothing check covers the case where
            ' components was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' MyBase.Dispose runs on both the disposing and the finalizer path, so the base Form
            ' can free its window handle and child controls either way.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each label field is declared WithEvents, so a method can handle one of its events, such as
    ''' Click, with a Handles clause naming the field.
    ''' </summary>
    Friend WithEvents lblCartesianPlane As System.Windows.Forms.Label
    Friend WithEvents lblComplexPlane As System.Windows.Forms.Label
    Friend WithEvents lblCombination As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblCenter As System.Windows.Forms.Label
    Friend WithEvents lblEccentricity As System.Windows.Forms.Label
    Friend WithEvents lblDiameter As System.Windows.Forms.Label
    Friend WithEvents lblLogarithmicFunction As System.Windows.Forms.Label
    Friend WithEvents lblLogarithmicEquation As System.Windows.Forms.Label
    Friend WithEvents lblLogarithm As System.Windows.Forms.Label
    Friend WithEvents lblExponentialFunction As System.Windows.Forms.Label
    Friend WithEvents lblExponentialEquation As System.Windows.Forms.Label
    Friend WithEvents lblExponent As System.Windows.Forms.Label
    Friend WithEvents lblFocus As System.Windows.Forms.Label
    Friend WithEvents lblConjugate As System.Windows.Forms.Label
    Friend WithEvents lblEquation As System.Windows.Forms.Label
    Friend WithEvents lblInequality As System.Windows.Forms.Label
    Friend WithEvents lblAbsoluteValue As System.Windows.Forms.Label
    Friend WithEvents lblCubeRoot As System.Windows.Forms.Label
    Friend WithEvents lblAlgebra As System.Windows.Forms.Label
    Friend WithEvents lblAlgebraicNumber As System.Windows.Forms.Label
    Friend WithEvents lblIrrationalNumber As System.Windows.Forms.Label
    Friend WithEvents lblImaginaryNumber As System.Windows.Forms.Label
    Friend WithEvents lblInteger As System.Windows.Forms.Label
    Friend WithEvents lblCountingNumber As System.Windows.Forms.Label
    Friend WithEvents lblComplexNumber As System.Windows.Forms.Label
    Friend WithEvents lblAxisOfSymmetry As System.Windows.Forms.Label
    Friend WithEvents lblAxis As System.Windows.Forms.Label
    Friend WithEvents lblE As System.Windows.Forms.Label
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents lblGamma As System.Windows.Forms.Label
    Friend WithEvents lblConstant As System.Windows.Forms.Label
    Friend WithEvents lblGeneralFormQuadratic As System.Windows.Forms.Label
    Friend WithEvents lblFactor As System.Windows.Forms.Label
    Friend WithEvents lblDiscriminant As System.Windows.Forms.Label
    Friend WithEvents lblCosine As System.Windows.Forms.Label
    Friend WithEvents lblCubicFunction As System.Windows.Forms.Label
    ''' <summary>
    ''' The form's only rich text control; as a RichTextBox it can hold formatted text rather than
    ''' the single plain string a Label shows.
    ''' </summary>
    Friend WithEvents rtbDefinition As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Label1, Label8, Label6, Label4, Label3 and Label9 keep default numbered names, unlike the
    ''' labels named after terms, so their role is not evident from the name.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' btnPrint and btnCloseForm are the form's two buttons, and WithEvents lets their Click events
    ''' be handled by naming the field in a Handles clause.
    ''' </summary>
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblCartesianCoordinates As System.Windows.Forms.Label
    Friend WithEvents lblLemniscate As System.Windows.Forms.Label
    Friend WithEvents lblCardioid As System.Windows.Forms.Label
    Friend WithEvents lblCylindricalCoordinates As System.Windows.Forms.Label
    Friend WithEvents lblInterceptForm As System.Windows.Forms.Label
    Friend WithEvents lblHorizontalLineTest As System.Windows.Forms.Label
    Friend WithEvents lblCompoundInterest As System.Windows.Forms.Label
    Friend WithEvents lblDeMoivresTheorem As System.Windows.Forms.Label
    Friend WithEvents lblDescartesRuleOfSigns As System.Windows.Forms.Label
    Friend WithEvents lblFactorTheorem As System.Windows.Forms.Label
    Friend WithEvents lblFOILmethod As System.Windows.Forms.Label
    Friend WithEvents lblCompositeFunction As System.Windows.Forms.Label
    Friend WithEvents lblFundamentalTheorem As System.Windows.Forms.Label
    Friend WithEvents lblIntermediateValueTheorem As System.Windows.Forms.Label
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents lblDivisor As System.Windows.Forms.Label
    Friend WithEvents lblImage As System.Windows.Forms.Label
    Friend WithEvents lblGlobalMinimum As System.Windows.Forms.Label
    Friend WithEvents lblGlobalMaximum As System.Windows.Forms.Label
    Friend WithEvents lblBinomialDistribution As System.Windows.Forms.Label
    Friend WithEvents lblBernoulliDistribution As System.Windows.Forms.Label
    Friend WithEvents lblCrossMultiplication As System.Windows.Forms.Label
    Friend WithEvents lblCentralLimitTheorem As System.Windows.Forms.Label
    Friend WithEvents lblEpitrochoid As System.Windows.Forms.Label
    Friend WithEvents lblGammaFunction As System.Windows.Forms.Label
    Friend WithEvents lblHyperbolicFunctions As System.Windows.Forms.Label
    Friend WithEvents lblCorollary As System.Windows.Forms.Label
End Class
