' Copies a DilutionInputs into metric values at construction, then derives a dilution and a
' concentration through a chain of read-only properties that recompute on every read. The formulas
' that depend on Zo come in Lower and Upper pairs, evaluated with Zo halved and with Zo times 1.5.
' The pairs are combined so that the smaller dilution and the larger concentration are reported.
' Because the values are copied, later edits to the inputs need a new DilutionOutputs; this class
' raises no change events.
Imports System.ComponentModel

Public Class DilutionOutputs

    Private _BuildingHeight As Single
    Private _VolumeFlowRate As Single
    Private _ExitVelocity As Single
    Private _ExitDiameter As Single
    Private _StackHeight As Single
    Private _StackHeightWindSpeed As Single
    Private _ReceptorHeight As Single
    Private _DownwindDistance As Single
    ''' <summary>
    ''' Taken unchanged from SurfaceClassification; all the other fields hold metric values.
    ''' </summary>
    Private _Zo As Single

    Public Property BuildingHeight As Single
        Get
            Return _BuildingHeight
        End Get
        Set(ByVal value As Single)
            _BuildingHeight = value
        End Set
    End Property

    Public Property VolumeFlowRate As Single
        Get
            Return _VolumeFlowRate
        End Get
        Set(ByVal value As Single)
            _VolumeFlowRate = value
        End Set
    End Property

    Public Property ExitVelocity As Single
        Get
            Return _ExitVelocity
        End Get
        Set(ByVal value As Single)
            _ExitVelocity = value
        End Set
    End Property

    Public Property ExitDiameter As Single
        Get
            Return _ExitDiameter
        End Get
        Set(ByVal value As Single)
            _ExitDiameter = value
        End Set
    End Property

    Public Property StackHeight As Single
        Get
            Return _StackHeight
        End Get
        Set(ByVal value As Single)
            _StackHeight = value
        End Set
    End Property

    Public Property StackHeightWindSpeed As Single
        Get
            Return _StackHeightWindSpeed
        End Get
        Set(ByVal value As Single)
            _StackHeightWindSpeed = value
        End Set
    End Property

    Public Property ReceptorHeight As Single
        Get
            Return _ReceptorHeight
        End Get
        Set(ByVal value As Single)
            _ReceptorHeight = value
        End Set
    End Property

    Public Property DownwindDistance As Single
        Get
            Return _DownwindDistance
        End Get
        Set(ByVal value As Single)
            _DownwindDistance = value
        End Set
    End Property

    Public Property Zo As Single
        Get
            Return _Zo
        End Get
        Set(ByVal value As Single)
            _Zo = value
        End Set
    End Property

    ''' <summary>
    ''' Each Single is copied by value, so this object keeps a snapshot of the inputs at
    ''' construction time.
    ''' </summary>
    Public Sub New(inputs As DilutionInputs)
        BuildingHeight = inputs.BuildingHeightSi
        VolumeFlowRate = inputs.VolumeFlowRateSi
        ExitVelocity = inputs.ExitVelocitySi
        ExitDiameter = inputs.ExitDiameterSi
        StackHeight = inputs.StackHeightSi
        StackHeightWindSpeed = inputs.StackHeightWindSpeedSi
        ReceptorHeight = inputs.ReceptorHeightSi
        DownwindDistance = inputs.DownwindDistanceSi
        Zo = inputs.SurfaceClassification
    End Sub

    ''' <summary>
    ''' With 1273 fpm and 12 in, which are about 6.47 m/s and 0.305 m, this gives 6.47² × 0.305² / 4
    ''' ≈ 0.97.
    ''' </summary>
    ReadOnly Property Fm As Single
        Get
            Return (ExitVelocity ^ 2 * ExitDiameter ^ 2) / 4
        End Get
    End Property

    ReadOnly Property Bj As Single
        Get
            ' With a 4.47 m/s wind and 6.47 m/s exit velocity this is 0.333 + 0.691 ≈ 1.02. A zero
            ' exit velocity divides by zero.
            Return 1 / 3 + StackHeightWindSpeed / ExitVelocity
        End Get
    End Property

    ReadOnly Property ZoLower As Single
        Get
            ' ZoLower and ZoUpper bracket the given value, and each Lower/Upper pair below repeats
            ' one formula with one of them.
            Return Zo / 2
        End Get
    End Property

    ReadOnly Property ZoUpper As Single
        Get
            Return Zo * 1.5
        End Get
    End Property

    ReadOnly Property NLower As Single
        Get
            ' Zo must be positive: Log10 of zero is negative infinity and of a negative number is
            ' NaN, and either spreads through every dependent value. With Zo = 1, ZoLower = 0.5
            ' gives 0.24 − 0.0289 + 0.0015 ≈ 0.213.
            Return 0.24 + 0.096 * Math.Log10(ZoLower) + 0.016 * Math.Pow(Math.Log10(ZoLower), 2)
        End Get
    End Property

    ReadOnly Property NUpper As Single
        Get
            Return 0.24 + 0.096 * Math.Log10(ZoUpper) + 0.016 * Math.Pow(Math.Log10(ZoUpper), 2)
        End Get
    End Property

    ReadOnly Property UhuLower As Single
        Get
            ' A 9.15 m building with ZoLower 0.5 gives 2.5 × ln 18.3 ≈ 7.27. If BuildingHeight is
            ' below ZoLower the log is negative, and the square root in HfLower gives NaN.
            Return 2.5 * Math.Log(BuildingHeight / ZoLower)
        End Get
    End Property

    ReadOnly Property UhuUpper As Single
        Get
            Return 2.5 * Math.Log(BuildingHeight / ZoUpper)
        End Get
    End Property

    ReadOnly Property HfLower As Single
        Get
            ' Does not depend on DownwindDistance; HrLower uses it as the cap on Hx.
            Return (0.9 * (Fm * UhuLower) ^ 0.5) / (StackHeightWindSpeed * Bj)
        End Get
    End Property

    ReadOnly Property HfUpper As Single
        Get
            Return (0.9 * (Fm * UhuUpper) ^ 0.5) / (StackHeightWindSpeed * Bj)
        End Get
    End Property

    ReadOnly Property Hd As Single
        Get
            ' Clamped at zero, so it vanishes once exit velocity reaches three times the wind
            ' speed. With 6.47 and 4.47 m/s it is 0.305 × (3 − 1.45) ≈ 0.47 m.
            Return Math.Max(0, ExitDiameter * (3 - ExitVelocity / StackHeightWindSpeed))
        End Get
    End Property

    ReadOnly Property Hx As Single
        Get
            ' Grows with the cube root of DownwindDistance: it is zero at zero distance, and eight
            ' times the distance only doubles it.
            Return Math.Pow(3 * Fm * DownwindDistance / Bj ^ 2 / StackHeightWindSpeed ^ 2, 1 / 3)
        End Get
    End Property

    ReadOnly Property HrLower As Single
        Get
            ' Hx governs near the source until it grows past HfLower.
            Return Math.Min(Hx, HfLower)
        End Get
    End Property

    ReadOnly Property HrUpper As Single
        Get
            Return Math.Min(Hx, HfUpper)
        End Get
    End Property

    ReadOnly Property ZetaLower As Single
        Get
            ' BuildingHeight is added and then subtracted, so this equals StackHeight + HrLower −
            ' Hd − ReceptorHeight. For example, 3 + 1.2 − 0.47 − 2 ≈ 1.73 m. It may be negative,
            ' since only its square is used.
            Return StackHeight + BuildingHeight + HrLower - Hd - (BuildingHeight + ReceptorHeight)
        End Get
    End Property

    ReadOnly Property ZetaUpper As Single
        Get
            Return StackHeight + BuildingHeight + HrUpper - Hd - (BuildingHeight + ReceptorHeight)
        End Get
    End Property


    ReadOnly Property IxLower As Single
        Get
            ' If BuildingHeight equals ZoLower, the denominator is zero and the result is infinite
            ' or NaN.
            Return NLower * Math.Log(30 / ZoLower) / Math.Log(BuildingHeight / ZoLower)
        End Get
    End Property

    ReadOnly Property IxUpper As Single
        Get
            Return NUpper * Math.Log(30 / ZoUpper) / Math.Log(BuildingHeight / ZoUpper)
        End Get
    End Property

    ReadOnly Property IyLower As Single
        Get
            ' The y and z values are fixed fractions, 0.75 and 0.5, of the x value.
            Return 0.75 * IxLower
        End Get
    End Property

    ReadOnly Property IyUpper As Single
        Get
            Return 0.75 * IxUpper
        End Get
    End Property

    ReadOnly Property IzLower As Single
        Get
            Return 0.5 * IxLower
        End Get
    End Property

    ReadOnly Property IzUpper As Single
        Get
            Return 0.5 * IxUpper
        End Get
    End Property

    ''' <summary>
    ''' Keeps SyLower and SzLower at 0.35 × diameter at zero distance instead of zero.
    ''' </summary>
    ReadOnly Property So As Single
        Get
            Return 0.35 * ExitDiameter
        End Get
    End Property

    ReadOnly Property SyLower As Single
        Get
            ' Combines the distance term and So as a root sum of squares: Iy 0.16, 30 m and So
            ' 0.107 give √(4.8² + 0.107²) ≈ 4.80.
            Return (IyLower ^ 2 * DownwindDistance ^ 2 + So ^ 2) ^ 0.5
        End Get
    End Property

    ReadOnly Property SyUpper As Single
        Get
            Return (IyUpper ^ 2 * DownwindDistance ^ 2 + So ^ 2) ^ 0.5
        End Get
    End Property

    ReadOnly Property SzLower As Single
        Get
            Return (IzLower ^ 2 * DownwindDistance ^ 2 + So ^ 2) ^ 0.5
        End Get
    End Property

    ReadOnly Property SzUpper As Single
        Get
            Return (IzUpper ^ 2 * DownwindDistance ^ 2 + So ^ 2) ^ 0.5
        End Get
    End Property

    ReadOnly Property DilutionLower As Single
        Get
            ' The exponential factor is 1 when ZetaLower is zero and climbs steeply once ZetaLower
            ' exceeds SzLower.
            Return (4 * StackHeightWindSpeed * SyLower * SzLower) / (ExitVelocity * ExitDiameter ^ 2) * Math.Exp(ZetaLower ^ 2 / (2 * SzLower ^ 2))
        End Get
    End Property


    ReadOnly Property DilutionUpper As Single
        Get
            Return (4 * StackHeightWindSpeed * SyUpper * SzUpper) / (ExitVelocity * ExitDiameter ^ 2) * Math.Exp(ZetaUpper ^ 2 / (2 * SzUpper ^ 2))
        End Get
    End Property

    ReadOnly Property Dilution As Single
        Get
            ' Reports the smaller bracket result, so 150 and 220 give 150.
            Return Math.Min(DilutionLower, DilutionUpper)
        End Get
    End Property

    ReadOnly Property DilutionRatio As String
        Get
            ' Formats one decimal in the current culture, so 150.04 shows as "1 : 150.0".
            Return "1 : " & Dilution.ToString("f1")
        End Get
    End Property

    ReadOnly Property CmLower As Single
        Get
            ' VolumeFlowRate is in m³/s; a dilution of 100 at 0.472 m³/s gives 1,000,000 / 47.2 ≈
            ' 21,186.
            Return 1000000.0 / (DilutionLower * VolumeFlowRate)
        End Get
    End Property

    ReadOnly Property CmUpper As Single
        Get
            Return 1000000.0 / (DilutionUpper * VolumeFlowRate)
        End Get
    End Property

    ReadOnly Property Cm As Single
        Get
            ' For a positive flow the larger value comes from the bracket with the smaller
            ' dilution, which matches the choice made in Dilution.
            Return Math.Max(CmLower, CmUpper)
        End Get
    End Property

End Class
