''' <summary>
''' Holds one player's state (antenna, dynamics and modulation objects, position arrays, coordinates
''' and role flags), and the constructor sizes the arrays and sets starting coordinates.
''' </summary>
Public Class PlayerCls

    ''' <summary>
    ''' The constructor does not create these objects, so they stay Nothing until assigned.
    ''' </summary>
    Public AntennaObj As AntennaCls
    Public DynamicsObj As DynamicsCls
    Public ModulationObj As ModulationCls
    Public Position As Double()
    Public PositionPrev As Double()
    Public PositionFDP As Double(,)
    Public Longitude As Double
    Public Latitude As Double
    Public Altitude As Double
    Public MinimumElevation As Double
    Public PlayerID As String
    Public PlayerType As String
    Public isVictim As Boolean
    Public isReceiver As Boolean
    Public IFICflag As Boolean

    Sub New()
        ' Upper bound 2 gives three elements, indices 0 to 2.
        Position = New Double(2) {}
        PositionPrev = New Double(2) {}
        ' Bounds 1,1 give a 2 by 2 array.
        PositionFDP = New Double(1, 1) {}
        Longitude = 0.0
        Latitude = 0.0
        Altitude = 0.0
        ' Starts at -90, the lowest elevation angle in degrees.
        MinimumElevation = -90.0
        IFICflag = False

    End Sub

End Class
