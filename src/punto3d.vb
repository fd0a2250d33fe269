''' <summary>
''' A point or vector in metres: x forward, y sideways, z up.
''' </summary>
Public Structure punto3d
    Public x As Double
    Public y As Double
    Public z As Double
End Structure
