' Declares the controls and fields of a Windows Forms window whose text boxes come in top and
' bottom pairs, grouped by subtraction, division and multiplication, each group with its own
' integer box. The class is partial and marked as designer-generated, so the controls declared
' here are set up through the constructor's call to InitializeComponent. The Shared fields below
' are one copy for the whole type, so every instance of the form and any other code reading them
' share the same values.
Imports System.Windows.Forms.DataVisualization.Charting


Imports System.ComponentModel
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PDF_FractionOperations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's component container; the designer pattern disposes of it along with the
    ''' form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler with a Handles clause for a
    ''' control attaches when a control is assigned to that field and detaches when the field is
    ''' reassigned.
    ''' </summary>
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtSubBottom2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTop2 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtSubInteger As System.Windows.Forms.TextBox
    Friend WithEvents txtSubBottom1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTop1 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents pnlDiv As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblDotDiv As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop3 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop4 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lblDivEqual As System.Windows.Forms.Label
    Friend WithEvents lblDivLine As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom7 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop7 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom6 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop6 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivInteger As System.Windows.Forms.TextBox
    Friend WithEvents lblSlash As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom5 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop5 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop2 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtDivBottom1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDivTop1 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtMultTop5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultBottom4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultTop4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultInteger As System.Windows.Forms.TextBox
    Friend WithEvents txtMultBottom3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultTop3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultBottom2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultTop2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultBottom1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMultTop1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents like the controls above, so a Handles clause can wire its Click handler
    ''' automatically.
    ''' </summary>
    Friend WithEvents btnCheckBoxes As System.Windows.Forms.Button

    ''' <summary>
    ''' Field initializers run before the constructor body, so this Glossary instance exists before
    ''' InitializeComponent is called, and each form instance gets its own Glossary.
    ''' </summary>
    Public frmGlossary As New Glossary
    Public Shared a, b As Double
    ''' <summary>
    ''' Long is 64-bit, so these shared values hold whole numbers only; any fractional part must be
    ''' carried separately or rounded before assignment.
    ''' </summary>
    Public Shared aNum As Long
    Public Shared bNum As Long
    Public Shared cNum As Long
    Public Shared aDenom As Long
    Public Shared bDenom As Long
    Public Shared cDenom As Long
    Public Shared cSign As Long

    ''' <summary>
    ''' InitializeComponent must run here before any control field is used; until then the
    ''' WithEvents fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
