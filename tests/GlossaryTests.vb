''' <summary>
''' Checks that clicking a term's label on either glossary page fills that page's definition box.
''' Each page is shown before its label's click is raised, and only the start or end of the box's
''' text is asserted.
''' </summary>
Public Class GlossaryTests
    <Fact>
    Public Sub TermsShowTheirDefinitions()
        Using glossary As New Glossary
            glossary.frmGlossary_1.Show()
            RaiseClick(glossary.frmGlossary_1.lblAbsoluteValue)
            Assert.StartsWith("Absolute Value", glossary.frmGlossary_1.rtbDefinition.Text)
            ' The second page is shown only after the first page's check, so each assertion reads
            ' a box filled by its own click.
            glossary.frmGlossary_2.Show()
            RaiseClick(glossary.frmGlossary_2.lblSeries)
            Assert.StartsWith("Series", glossary.frmGlossary_2.rtbDefinition.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EvenFunctionAndSeriesStateTheRightMathematics()
        Using glossary As New Glossary
            glossary.frmGlossary_1.Show()
            RaiseClick(glossary.frmGlossary_1.lblEvenFunction)
            Assert.EndsWith("y = cos x", glossary.frmGlossary_1.rtbDefinition.Text)
            glossary.frmGlossary_2.Show()
            RaiseClick(glossary.frmGlossary_2.lblSeries)
            ' The double spaces around the signs are part of the expected text, so the match
            ' depends on that spacing.
            Assert.Contains("1/8  +  ...  =  2 ", glossary.frmGlossary_2.rtbDefinition.Text)
        End Using
    End Sub
End Class
