''' <summary>
''' Boxes of one model hung one under the other from a bumper at ubicacion.
''' </summary>
Public Class Line_array
    Public nombre As String
    Public numeroMaximoDeCajas As Integer
    Public numeroDeCajas As Integer
    Public caja() As Speaker
    ''' <summary>
    ''' The bumper's point, where box 1's top hinge hangs.
    ''' </summary>
    Public ubicacion As punto3d
    Public inclinacionBumper As Double
    Public rotacionBumper As Double
    Private encendido As Boolean = True

    ''' <summary>
    ''' numeroMaximoDeCajas_ is at most 40, the rows the editors hold.
    ''' </summary>
    Public Sub New(nombre_ As String, modelo As Model, numeroMaximoDeCajas_ As Integer, numeroDeCajas_ As Integer)
        nombre = nombre_
        numeroMaximoDeCajas = numeroMaximoDeCajas_
        numeroDeCajas = numeroDeCajas_
        ReDim caja(numeroMaximoDeCajas)
        For i As Integer = 1 To numeroMaximoDeCajas
            caja(i) = New Speaker(modelo)
        Next
    End Sub

    Public Function isOn() As Boolean
        Return encendido
    End Function

    Public Sub setOn(b As Boolean)
        encendido = b
    End Sub

    ''' <summary>
    ''' Places boxes 1 to numeroDeCajas: each is its model's shape tilted by the bumper's and the
    ''' splay angles of the boxes down to it, hung from the bottom hinge of the box above (box 1
    ''' from ubicacion); then the whole array turns by rotacionBumper about the vertical through
    ''' ubicacion.
    ''' </summary>
    Public Sub actualizarPuntos()
        Dim inclinacion As Double = inclinacionBumper
        Dim colgadero As punto3d = ubicacion
        For k As Integer = 1 To numeroDeCajas
            Dim origen As Wireframe = caja(k).modelo.forma
            Dim destino As Wireframe = caja(k).forma
            inclinacion = inclinacion + destino.inclinacionDeCajaLineArray
            Dim superior As punto3d = rotar_en_y(origen.verticeSuperiorDeVolado, inclinacion)
            Dim desplazamiento As punto3d
            desplazamiento.x = colgadero.x - superior.x
            desplazamiento.y = colgadero.y - superior.y
            desplazamiento.z = colgadero.z - superior.z
            destino.numero_de_caras = origen.numero_de_caras
            For i As Integer = 1 To origen.numero_de_caras
                destino.cara(i).numero_de_vertices = origen.cara(i).numero_de_vertices
                For j As Integer = 1 To origen.cara(i).numero_de_vertices
                    destino.cara(i).vertice(j) = colocar(origen.cara(i).vertice(j), inclinacion, desplazamiento)
                Next
            Next
            destino.verticeSuperiorDeVolado = colocar(origen.verticeSuperiorDeVolado, inclinacion, desplazamiento)
            destino.verticeInferiorDeVolado = colocar(origen.verticeInferiorDeVolado, inclinacion, desplazamiento)
            colgadero = inclinarYMover(origen.verticeInferiorDeVolado, inclinacion, desplazamiento)
        Next
    End Sub

    ''' <summary>
    ''' Tilts p by inclinacion, moves it by desplazamiento, then turns it by rotacionBumper about
    ''' the vertical through ubicacion.
    ''' </summary>
    Private Function colocar(p As punto3d, inclinacion As Double, desplazamiento As punto3d) As punto3d
        Dim q As punto3d = inclinarYMover(p, inclinacion, desplazamiento)
        q.x = q.x - ubicacion.x
        q.y = q.y - ubicacion.y
        q = Calculador.rotar_en_z(q, rotacionBumper)
        q.x = q.x + ubicacion.x
        q.y = q.y + ubicacion.y
        Return q
    End Function

    Private Shared Function inclinarYMover(p As punto3d, inclinacion As Double, desplazamiento As punto3d) As punto3d
        Dim q As punto3d = rotar_en_y(p, inclinacion)
        q.x = q.x + desplazamiento.x
        q.y = q.y + desplazamiento.y
        q.z = q.z + desplazamiento.z
        Return q
    End Function

    ''' <summary>
    ''' Turns p about the y axis so that the front (1,0,0) goes to (cos t, 0, sin t).
    ''' </summary>
    Private Shared Function rotar_en_y(p As punto3d, grados As Double) As punto3d
        Dim t As Double = grados * Math.PI / 180
        Dim r As punto3d
        r.x = p.x * Math.Cos(t) - p.z * Math.Sin(t)
        r.y = p.y
        r.z = p.x * Math.Sin(t) + p.z * Math.Cos(t)
        Return r
    End Function
End Class
