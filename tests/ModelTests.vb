Imports Xunit

Public Class ModelTests

    ''' <summary>
    ''' The seven values match the form's default boxes, and 0.65 is the zo the form shows for
    ''' Suburban. The exit diameter is not passed, because it is derived.
    ''' </summary>
    Private Shared Function Defaults() As DilutionInputs
        Return New DilutionInputs(49.2F, 3740, 1771, 20.0F, 0.65F, 15.66F, 6.56F, 46.25F)
    End Function

    <Fact>
    Sub ExitDiameter_IsDerivedFromFlowAndVelocity_AndSetsVelocityBack()
        ' A flow of 1000 and a velocity of 2000 give an area of 0.5 and a diameter of √(2/π) =
        ' 0.798 ft, which is 9.57 in.
        Dim inputs = New DilutionInputs(49.2F, 1000, 2000, 20, 0.65F, 15.66F, 6.56F, 46.25F)
        Assert.Equal(9.57F, inputs.ExitDiameter)

        Dim changed As New List(Of String)
        AddHandler inputs.PropertyChanged, Sub(s, e) changed.Add(e.PropertyName)
        ' Setting the diameter keeps the flow and solves for the velocity: 12 in is 1 ft, so the
        ' area is 0.7854 and 1000 ÷ 0.7854 = 1273.24.
        inputs.ExitDiameter = 12
        Assert.Equal(1273.24F, inputs.ExitVelocity, 2)
        Assert.Equal(12.0F, inputs.ExitDiameter)
        Assert.Equal(1000.0F, inputs.VolumeFlowRate)
        Assert.Contains("ExitVelocity", changed)
        Assert.Contains("ExitDiameterSi", changed)
    End Sub

    <Fact>
    Sub Hd_IsClampedAtZeroOnceExitVelocityReachesThreeTimesTheWind()
        Dim outputs = New DilutionOutputs(Defaults())
        ' A velocity of 30 is exactly three times a wind of 5, so the clamp must already hold at
        ' equality.
        outputs.ExitVelocity = 30
        outputs.StackHeightWindSpeed = 5
        Assert.Equal(0.0F, outputs.Hd)
    End Sub

    <Fact>
    Sub Rise_GrowsWithDistanceUpToTheFinalRise()
        Dim outputs = New DilutionOutputs(Defaults())
        ' With the defaults, Hx exceeds HfLower, so both receptor rises equal their final rises.
        ' At distance 0 both rises are 0.
        Assert.True(outputs.Hx > outputs.HfLower)
        Assert.Equal(outputs.HfLower, outputs.HrLower)
        Assert.Equal(outputs.HfUpper, outputs.HrUpper)

        outputs.DownwindDistance = 0
        Assert.Equal(0.0F, outputs.HrLower)
        Assert.Equal(0.0F, outputs.HrUpper)
    End Sub

    <Fact>
    Sub Dilution_AndCm_TakeTheWorstOfTheTwoRoughnessBounds()
        Dim outputs = New DilutionOutputs(Defaults())
        ' The bounds must differ, or the test could not tell whether the minimum for Dilution and
        ' the maximum for Cm were taken.
        Assert.NotEqual(outputs.DilutionLower, outputs.DilutionUpper)
        Assert.Equal(Math.Min(outputs.DilutionLower, outputs.DilutionUpper), outputs.Dilution)
        Assert.Equal(Math.Max(outputs.CmLower, outputs.CmUpper), outputs.Cm)
        Assert.Equal("1 : 463.3", outputs.DilutionRatio)
    End Sub
End Class
