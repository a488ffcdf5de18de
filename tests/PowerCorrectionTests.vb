''' <summary>
''' Checks the weather correction factor of two standards at their reference conditions, where it is
''' 1, and at a worked case: DIN at 990 mbar and 30 °C gives (1013/990) × √(303/293) ≈ 1.041.
''' </summary>
Public Class PowerCorrectionTests

    <Fact>
    Public Sub EachStandardUsesItsReferenceConditions()
        Using form As New Main()
            ' Before Load chooses a standard none is selected, and no branch matches: no factor.
            Assert.Equal(0.0, form.PowerCorrection(990, 30))

            form.ComboBoxStandardSel.SelectedItem = "DIN 70020"
            Assert.Equal(1.0, form.PowerCorrection(1013, 20), 9)
            Assert.Equal((1013 / 990) * Math.Sqrt(303 / 293), form.PowerCorrection(990, 30), 9)

            form.ComboBoxStandardSel.SelectedItem = "EWG 80/1269 - Gasoline naturally aspirated"
            Assert.Equal(1.0, form.PowerCorrection(990, 25), 9)
            Assert.Equal((990 / 1000) * Math.Sqrt(303 / 298), form.PowerCorrection(1000, 30), 9)
        End Using
    End Sub
End Class
