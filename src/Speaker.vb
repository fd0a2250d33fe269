''' <summary>
''' A speaker of the project, or a box of a line array.
''' </summary>
Public Class Speaker
    Public modelo As Model
    ''' <summary>
    ''' The box's own placed shape; its inclinacionDeCajaLineArray is the box's splay angle.
    ''' </summary>
    Public forma As New Wireframe
    Public encendido As Boolean = True
    Public solo As Boolean
    Public polaridadInvertida As Boolean
    Public ubicacion As punto3d
    ''' <summary>
    ''' Angles in degrees: horizontal about Z, inclinacion about Y, giro (spin) about X.
    ''' </summary>
    Public anguloHorizontal As Double
    Public inclinacion As Double
    Public giro As Double
    Public gananciaDb As Double
    Public retardoMs As Double

    Public Sub New(modelo_ As Model)
        modelo = modelo_
    End Sub
End Class
