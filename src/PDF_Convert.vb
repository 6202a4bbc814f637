' Declares the designer half of a Windows Forms form: the constructor builds the form through
' InitializeComponent, Dispose releases the component container before the base form, and the
' fields hold its text boxes, labels, group boxes, panel and buttons. The numeric fields are
' Shared, so every instance of the form reads and writes the same values.
Imports System.Media
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PDF_Convert
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each new PDF_Convert creates its own Glossary instance when its fields initialize.
    ''' </summary>
    Public frmGlossary As New Glossary

    Public Shared a, b As Double

    Public Shared aNum, bNum As Long
    Public Shared aDenom, bDenom As Long
    Public Shared cNum, cDenom As Long
    Public Shared cSign As Long

    ''' <summary>
    ''' Calls InitializeComponent first, because the WithEvents control fields below stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit dispose, not from a finalizer, and
            ' only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This is in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind handlers to these controls, and reassigning a field
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents txtAbottom3 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents grpA As System.Windows.Forms.GroupBox
    Friend WithEvents txtAtop3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBbottom1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBtop1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBstart As System.Windows.Forms.TextBox
    Friend WithEvents grpB As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtBbottom3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBtop3 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtBbottom2 As System.Windows.Forms.TextBox
    Friend WithEvents pnlMixed As System.Windows.Forms.Panel
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
    Friend WithEvents txtTest As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button

End Class
