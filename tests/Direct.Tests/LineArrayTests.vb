''' <summary>
''' Builds a three-box test array and checks how actualizarPuntos lays it out. Each box hangs from
''' the bottom front hinge of the box above, tilts add up down the stack, and rotacionBumper turns
''' the whole array about a vertical axis through ubicacion. Every test starts from nuevoLineArray
''' and calls actualizarPuntos before reading any vertex.
''' </summary>
Public Class LineArrayTests
    ''' <summary>
    ''' A line array of boxes 0.29 high, hung by hinges on the top and bottom of their fronts.
    ''' </summary>
    Private Shared Function nuevoLineArray() As Line_array
        Dim m As New Model("prueba")
        m.autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero(0.86, 0.29, 0.49, 0.17)
        ' The hinges sit at plus and minus half the 0.29 height, on the top and bottom edges of
        ' the front.
        m.forma.verticeSuperiorDeVolado.z = 0.145
        m.forma.verticeInferiorDeVolado.z = -0.145
        ' Box 4 is read later and is expected to have no faces, so only three boxes get a shape.
        Dim l As New Line_array("prueba", m, 40, 3)
        l.ubicacion = New punto3d With {.x = 1, .y = 2, .z = 10}
        Return l
    End Function

    Private Shared Sub igual(esperado As punto3d, real As punto3d)
        ' Coordinates are compared to 9 decimal places, which absorbs rounding from the
        ' trigonometry.
        Assert.Equal(esperado.x, real.x, 9)
        Assert.Equal(esperado.y, real.y, 9)
        Assert.Equal(esperado.z, real.z, 9)
    End Sub

    ''' <summary>
    ''' The box's tilt in degrees, read from its front edge, bottom hinge to top.
    ''' </summary>
    Private Shared Function inclinacion(caja As Speaker) As Double
        Dim a As punto3d = caja.forma.verticeInferiorDeVolado
        Dim b As punto3d = caja.forma.verticeSuperiorDeVolado
        ' With +x pointing forward (the front is at x = 0, the back at -0.49), a top hinge ahead
        ' of the bottom one gives a negative angle, so a box aimed down reads negative; hinges
        ' stacked straight up give 0.
        Return Math.Atan2(-(b.x - a.x), b.z - a.z) * 180 / Math.PI
    End Function

    <Fact>
    Sub LasCajasCuelganUnaDeOtra()
        Dim l As Line_array = nuevoLineArray()
        l.actualizarPuntos()
        igual(l.ubicacion, l.caja(1).forma.verticeSuperiorDeVolado)
        igual(l.caja(1).forma.verticeInferiorDeVolado, l.caja(2).forma.verticeSuperiorDeVolado)
        igual(l.caja(2).forma.verticeInferiorDeVolado, l.caja(3).forma.verticeSuperiorDeVolado)
        ' With no tilt, box 1's bottom hinge lies exactly one box height, 0.29, below the hang
        ' point.
        Assert.Equal(l.ubicacion.z - 0.29, l.caja(1).forma.verticeInferiorDeVolado.z, 9)
        Assert.Equal(6, l.caja(1).forma.numero_de_caras)
        Assert.Equal(0, l.caja(4).forma.numero_de_caras)
    End Sub

    <Fact>
    Sub LosAngulosSeSumanHaciaAbajo()
        Dim l As Line_array = nuevoLineArray()
        ' The absolute tilts are cumulative: 1 - 2 = -1 for box 1, -1 - 3 = -4 for box 2, and -4 -
        ' 4 = -8 for box 3.
        l.inclinacionBumper = 1
        l.caja(1).forma.inclinacionDeCajaLineArray = -2
        l.caja(2).forma.inclinacionDeCajaLineArray = -3
        l.caja(3).forma.inclinacionDeCajaLineArray = -4
        l.actualizarPuntos()
        Assert.Equal(-1, inclinacion(l.caja(1)), 6)
        Assert.Equal(-4, inclinacion(l.caja(2)), 6)
        Assert.Equal(-8, inclinacion(l.caja(3)), 6)
        ' The stored per-box angle stays relative to the box above and is not replaced by the
        ' accumulated value.
        Assert.Equal(-3, l.caja(2).forma.inclinacionDeCajaLineArray)
        igual(l.caja(2).forma.verticeInferiorDeVolado, l.caja(3).forma.verticeSuperiorDeVolado)
        ' Boxes aimed lower curl the array back, its front concave towards the audience.
        Assert.True(l.caja(3).forma.verticeInferiorDeVolado.x < l.ubicacion.x)
    End Sub

    <Fact>
    Sub LaRotacionGiraElArregloEnZ()
        Dim l As Line_array = nuevoLineArray()
        ' Tilting box 1 moves box 3 off the vertical axis, so the rotation really changes its x
        ' and y.
        l.caja(1).forma.inclinacionDeCajaLineArray = -5
        l.actualizarPuntos()
        Dim sinRotar As punto3d = l.caja(3).forma.cara(2).vertice(1)
        l.rotacionBumper = 30
        l.actualizarPuntos()
        ' Expected: the offset from the hang point in x and y, rotated 30 degrees, then shifted
        ' back; z is left as it was.
        Dim d As New punto3d With {.x = sinRotar.x - l.ubicacion.x, .y = sinRotar.y - l.ubicacion.y, .z = sinRotar.z}
        Dim esperado As punto3d = Calculador.rotar_en_z(d, 30)
        esperado.x += l.ubicacion.x
        esperado.y += l.ubicacion.y
        igual(esperado, l.caja(3).forma.cara(2).vertice(1))
        ' The hang point itself must not move under the rotation.
        igual(l.ubicacion, l.caja(1).forma.verticeSuperiorDeVolado)
    End Sub
End Class
