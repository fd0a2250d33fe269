''' <summary>
''' A speaker model of the catalogue: its ratings, its radiation pattern and its cabinet's shape.
''' </summary>
Public Class Model
    Public Const TIPO_RADIADOR_SUBBAJO As Integer = 1
    Public Const TIPO_RADIADOR_LINEARRAY As Integer = 2

    Public Const CLUSTER_2 As Integer = 2
    Public Const CLUSTER_3 As Integer = 3
    Public Const CLUSTER_SHDFA As Integer = 4
    Public Const CLUSTER_SHDFA2 As Integer = 5
    Public Const CLUSTER_SHDFA3 As Integer = 6

    Private nombre As String
    Private maxSpl As Double
    Private pesoKg As Double
    Private powerRating As Double
    Private precio As Double
    Private urlInfo As String
    Private tipoRadiador As Integer
    Private tipoCluster As Integer

    Public nombreModeloBaseDeCluster As String
    Public marca As String
    Public numeroDeListaEnDirect As Integer
    ''' <summary>
    ''' Level change in dB for each ISO third-octave band, 1 to 31.
    ''' </summary>
    Public reduccion_frecuencia(31) As Double
    ''' <summary>
    ''' Level in dB by band (1 to 31), elevation step (0 to 36) and azimuth step (0 to 72).
    ''' </summary>
    Public patron(31, 36, 72) As Double
    Public forma As New Wireframe
    ''' <summary>
    ''' The splay angles a line-array box may take, 1 to numeroDeAngulamientos, in degrees.
    ''' </summary>
    Public numeroDeAngulamientos As Integer
    Public angulacionLineArray(8) As Double

    Public Sub New(nombre_ As String)
        nombre = nombre_
    End Sub

    Public Function getName() As String
        Return nombre
    End Function

    Public Sub setMaxSpl(valor As Double)
        maxSpl = valor
    End Sub

    Public Function getMaxSpl() As Double
        Return maxSpl
    End Function

    Public Sub setPesoKg(valor As Double)
        pesoKg = valor
    End Sub

    Public Sub setPowerRating(valor As Double)
        powerRating = valor
    End Sub

    Public Sub setPrecio(valor As Double)
        precio = valor
    End Sub

    Public Sub setUrlInfo(valor As String)
        urlInfo = valor
    End Sub

    Public Sub setTipoRadiador(valor As Integer)
        tipoRadiador = valor
    End Sub

    Public Sub setTipoCluster(valor As Integer)
        tipoCluster = valor
    End Sub

    ''' <summary>
    ''' Writes into forma a six-face box: the front in the plane x = 0, alto high; the rear at
    ''' x = -profundidad, altoTrasero high; ancho wide along y. Both are centred on z = 0 and y = 0.
    ''' </summary>
    Public Sub autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero(ancho As Double, alto As Double, profundidad As Double, altoTrasero As Double)
        Dim y As Double = ancho / 2
        Dim zf As Double = alto / 2
        Dim zt As Double = altoTrasero / 2
        Dim x As Double = -profundidad
        forma.numero_de_caras = 6
        ponerCara(1, 0, -y, zf, 0, y, zf, 0, y, -zf, 0, -y, -zf)
        ponerCara(2, x, y, zt, x, -y, zt, x, -y, -zt, x, y, -zt)
        ponerCara(3, 0, y, zf, 0, -y, zf, x, -y, zt, x, y, zt)
        ponerCara(4, 0, -y, -zf, 0, y, -zf, x, y, -zt, x, -y, -zt)
        ponerCara(5, 0, y, zf, x, y, zt, x, y, -zt, 0, y, -zf)
        ponerCara(6, 0, -y, -zf, x, -y, -zt, x, -y, zt, 0, -y, zf)
    End Sub

    Private Sub ponerCara(n As Integer, ParamArray v() As Double)
        forma.cara(n).numero_de_vertices = 4
        For j As Integer = 1 To 4
            forma.cara(n).vertice(j).x = v(3 * j - 3)
            forma.cara(n).vertice(j).y = v(3 * j - 2)
            forma.cara(n).vertice(j).z = v(3 * j - 1)
        Next
    End Sub
End Class
