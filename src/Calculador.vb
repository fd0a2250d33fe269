''' <summary>
''' Rotates a point about the vertical z axis by degrees, and scales a vector to unit length; both
''' take and return punto3d by value.
''' </summary>
Public Module Calculador
    ''' <summary>
    ''' Turns p about the z axis by grados degrees, right-handed.
    ''' </summary>
    Public Function rotar_en_z(p As punto3d, grados As Double) As punto3d
        ' Degrees become radians, so 90 gives π/2 and (1,0,0) turns to about (0,1,0).
        Dim a As Double = grados * Math.PI / 180
        Dim r As punto3d
        r.x = p.x * Math.Cos(a) - p.y * Math.Sin(a)
        r.y = p.x * Math.Sin(a) + p.y * Math.Cos(a)
        r.z = p.z
        Return r
    End Function

    Public Function normalizaVector(p As punto3d) As punto3d
        ' A zero vector has length 0, so every component comes out NaN.
        Dim largo As Double = Math.Sqrt(p.x * p.x + p.y * p.y + p.z * p.z)
        Dim r As punto3d
        r.x = p.x / largo
        r.y = p.y / largo
        r.z = p.z / largo
        Return r
    End Function
End Module
