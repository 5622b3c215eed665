' Holds the stack and site inputs in feet, inches, cfm, fpm and mph, and exposes each one again in
' metric units through a read-only Si property. Each setter stores its field and then raises
' PropertyChanged for its own name and for every property computed from it, because computed
' properties have no field or event of their own. Exit diameter is never stored: it is derived
' from flow and velocity, and setting it rewrites the velocity instead. DilutionOutputs reads the
' Si properties and SurfaceClassification once, when it is built.
Imports System.ComponentModel

Public Class DilutionInputs

    Implements INotifyPropertyChanged
    Private mBuildingHeight As Single
    Private mVolumeFlowRate As Single
    Private mExitVelocity As Single
    Private mStackHeight As Single
    Private mStackHeightWindSpeed As Single
    Private mReceptorHeight As Single
    Private mDownwindDistance As Single
    ''' <summary>
    ''' Backing field for SurfaceClassification; it has no metric counterpart and is handed to
    ''' DilutionOutputs unchanged as Zo.
    ''' </summary>
    Private SurfaceValue As Single

    Public Property BuildingHeight As Single
        Get
            Return mBuildingHeight
        End Get
        Set(ByVal value As Single)
            mBuildingHeight = value
            NotifyPropertyChanged("BuildingHeight")
            NotifyPropertyChanged("BuildingHeightSi")
        End Set
    End Property

    ''' <summary>
    ''' Writes the backing fields directly, so they raise no notifications. SurfaceClassification
    ''' goes through its setter, but no handler can be attached before construction ends, so that
    ''' event reaches no one. Values are stored as given, with no range checks.
    ''' </summary>
    Public Sub New(buildingHeightValue As Single, volumeFlowRateValue As Single, exitVelocityValue As Single, stackHeightValue As Single, surfaceClassificationValue As Single, stackHeightWindSpeedValue As Single, receptorHeightValue As Single, downwindDistanceValue As Single)
        Me.mBuildingHeight = buildingHeightValue
        Me.mVolumeFlowRate = volumeFlowRateValue
        Me.mExitVelocity = exitVelocityValue
        Me.mStackHeight = stackHeightValue
        Me.SurfaceClassification = surfaceClassificationValue
        Me.mStackHeightWindSpeed = stackHeightWindSpeedValue
        Me.mReceptorHeight = receptorHeightValue
        Me.mDownwindDistance = downwindDistanceValue
    End Sub

    Public Property VolumeFlowRate As Single
        Get
            Return mVolumeFlowRate
        End Get
        Set(ByVal value As Single)
            mVolumeFlowRate = value
            NotifyPropertyChanged("VolumeFlowRate")
            NotifyPropertyChanged("VolumeFlowRateSi")
            ' ExitDiameter is computed from this flow and the velocity, so its listeners are told
            ' it changed too.
            NotifyPropertyChanged("ExitDiameter")
            NotifyPropertyChanged("ExitDiameterSi")
        End Set
    End Property

    Public Property ExitVelocity As Single
        Get
            Return mExitVelocity
        End Get
        Set(ByVal value As Single)
            mExitVelocity = value
            NotifyPropertyChanged("ExitVelocity")
            NotifyPropertyChanged("ExitVelocitySi")
            NotifyPropertyChanged("ExitDiameter")
            NotifyPropertyChanged("ExitDiameterSi")
        End Set
    End Property

    Public Property ExitDiameter As Single
        Get
            Return calcExitDiameter(VolumeFlowRate, ExitVelocity)
        End Get
        Set(ByVal value As Single)
            ' Setting the diameter stores a new ExitVelocity at the current flow. Example: 12 in
            ' and 1000 cfm give 1000 / 0.785 ≈ 1273 fpm. Going through ExitVelocity means its own
            ' notifications fire as well, so some names are raised twice. The diameter already shown,
            ' e.g. written back by a box that is only passed through, keeps the stored velocity.
            If value = ExitDiameter Then Exit Property
            ' Dividing by 12 turns inches into feet, so cfm over square feet gives fpm. A zero
            ' diameter gives a zero area, and the Single division yields infinity. Reading
            ' ExitDiameter afterwards returns the two-decimal value from calcExitDiameter, which
            ' can differ slightly from what was set.
            ExitVelocity = VolumeFlowRate / (Math.Pow(value / 12, 2) * 3.14159 / 4)
            NotifyPropertyChanged("ExitDiameter")
            NotifyPropertyChanged("ExitVelocity")
            NotifyPropertyChanged("ExitDiameterSi")
            NotifyPropertyChanged("ExitVelocitySi")
        End Set
    End Property

    Public Property StackHeight As Single
        Get
            Return mStackHeight
        End Get
        Set(ByVal value As Single)
            mStackHeight = value
            NotifyPropertyChanged("StackHeight")
            NotifyPropertyChanged("StackHeightSi")
        End Set
    End Property

    Public Property StackHeightWindSpeed As Single
        Get
            Return mStackHeightWindSpeed
        End Get
        Set(ByVal value As Single)
            mStackHeightWindSpeed = value
            NotifyPropertyChanged("StackHeightWindSpeed")
            NotifyPropertyChanged("StackHeightWindSpeedSi")
        End Set
    End Property

    Public Property ReceptorHeight As Single
        Get
            Return mReceptorHeight
        End Get
        Set(ByVal value As Single)
            mReceptorHeight = value
            NotifyPropertyChanged("ReceptorHeight")
            NotifyPropertyChanged("ReceptorHeightSi")
        End Set
    End Property

    Public Property DownwindDistance As Single
        Get
            Return mDownwindDistance
        End Get
        Set(ByVal value As Single)
            mDownwindDistance = value
            NotifyPropertyChanged("DownwindDistance")
            NotifyPropertyChanged("DownwindDistanceSi")
        End Set
    End Property

    ''' <summary>
    ''' Passed on without unit conversion; DilutionOutputs takes logarithms of it, so it must be
    ''' positive there.
    ''' </summary>
    Public Property SurfaceClassification As Single
        Get
            Return SurfaceValue
        End Get
        Set(ByVal value As Single)
            SurfaceValue = value
            NotifyPropertyChanged("SurfaceClassification")
        End Set
    End Property

    ' Metric Values
    Public ReadOnly Property BuildingHeightSi As Single
        Get
            Return FtToM(BuildingHeight)
        End Get
    End Property

    Public ReadOnly Property VolumeFlowRateSi As Single
        Get
            Return CfmToM3S(VolumeFlowRate)
        End Get
    End Property

    Public ReadOnly Property ExitVelocitySi As Single
        Get
            Return FpmToMs(ExitVelocity)
        End Get
    End Property

    Public ReadOnly Property ExitDiameterSi As Single
        Get
            ' Diameter is held in inches, so it is taken to feet before the metre step: 12 in
            ' becomes 1 ft, then about 0.305 m.
            Return FtToM(ExitDiameter / 12)
        End Get
    End Property


    Public ReadOnly Property StackHeightSi As Single
        Get
            Return FtToM(StackHeight)
        End Get
    End Property

    Public ReadOnly Property StackHeightWindSpeedSi As Single
        Get
            Return MphToMs(StackHeightWindSpeed)
        End Get
    End Property

    Public ReadOnly Property ReceptorHeightSi As Single
        Get
            Return FtToM(ReceptorHeight)
        End Get
    End Property

    Public ReadOnly Property DownwindDistanceSi As Single
        Get
            Return FtToM(DownwindDistance)
        End Get
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    Private Sub NotifyPropertyChanged(ByVal info As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
    End Sub

    ''' <summary>
    ''' Uses 3.28 feet per metre, so 30 ft gives about 9.15 m. The untyped parameter is an Object,
    ''' so the arithmetic is late-bound and the result is converted to Single.
    ''' </summary>
    Private Function FtToM(ByVal inFeet) As Single
        Return inFeet / 3.28
    End Function

    ''' <summary>
    ''' 1000 cfm gives about 0.472 m³/s.
    ''' </summary>
    Private Function CfmToM3S(ByVal inCfm) As Single
        Return inCfm * 0.00047195
    End Function

    ''' <summary>
    ''' 1000 fpm gives 5.08 m/s.
    ''' </summary>
    Private Function FpmToMs(ByVal inFpm) As Single
        Return inFpm * 0.00508
    End Function

    ''' <summary>
    ''' 10 mph gives 4.47 m/s.
    ''' </summary>
    Private Function MphToMs(inMph) As Single
        Return inMph * 0.447
    End Function

    ''' <summary>
    ''' Solves flow = velocity × π d² / 4 for d in feet, then multiplies by 12 to get inches. For
    ''' example, 1000 cfm at 1273 fpm gives √(0.7855 × 4 / 3.14159) ≈ 1.000 ft, which is 12.00 in.
    ''' FormatNumber rounds to two decimals and returns a string, which is converted back to Single
    ''' on return.
    ''' </summary>
    Private Function calcExitDiameter(flowRate, exitVel) As Single
        Return FormatNumber((flowRate / exitVel * 4 / 3.14159) ^ 0.5 * 12, 2)
    End Function

End Class
