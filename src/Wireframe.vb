Public Class Cara
    Public numero_de_vertices As Integer
    ''' <summary>
    ''' Vertices run from 1 to numero_de_vertices; slot 0 exists but loaders leave it unused.
    ''' </summary>
    Public vertice(16) As punto3d
End Class

''' <summary>
''' The faces of a cabinet, 1 to numero_de_caras, each given by its vertices.
''' </summary>
Public Class Wireframe
    Public numero_de_caras As Integer
    Public cara(165) As Cara
    Public vertice_radiante As punto3d
    Public vector_laser As punto3d
    ''' <summary>
    ''' The top and bottom hinge points a line-array box hangs by.
    ''' </summary>
    Public verticeSuperiorDeVolado As punto3d
    Public verticeInferiorDeVolado As punto3d
    ''' <summary>
    ''' A box's splay angle in a line array, in degrees; a negative angle aims lower.
    ''' </summary>
    Public inclinacionDeCajaLineArray As Double

    Public Sub New()
        For i As Integer = 0 To 165
            cara(i) = New Cara
        Next
    End Sub

    Public Sub invertirCajaEnX()
        For i As Integer = 1 To numero_de_caras
            For j As Integer = 1 To cara(i).numero_de_vertices
                cara(i).vertice(j).x = -cara(i).vertice(j).x
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shifts every vertex in y so that the y range is centred on 0.
    ''' </summary>
    Public Sub centrar_caja_en_Y()
        Dim minimo As Double = Double.MaxValue
        Dim maximo As Double = Double.MinValue
        For i As Integer = 1 To numero_de_caras
            For j As Integer = 1 To cara(i).numero_de_vertices
                minimo = Math.Min(minimo, cara(i).vertice(j).y)
                maximo = Math.Max(maximo, cara(i).vertice(j).y)
            Next
        Next
        Dim centro As Double = (minimo + maximo) / 2
        For i As Integer = 1 To numero_de_caras
            For j As Integer = 1 To cara(i).numero_de_vertices
                cara(i).vertice(j).y = cara(i).vertice(j).y - centro
            Next
        Next
    End Sub
End Class
