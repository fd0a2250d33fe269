''' <summary>
''' Checks the speaker-model catalog in Models, which is shared state rebuilt for one brand by
''' cargar: it sets Config.marca and then calls Models._Inicializar. Every test that reads the
''' catalog calls cargar first, because other tests change the catalog, for example the max SPL
''' values. The tests cover which models each brand gets and in what order, name lookup with aliases
''' and the fallback for unknown names, default models, shape geometry, and the bulk max-SPL
''' changes.
''' </summary>
Public Class ModelsTests
    Private Shared Sub cargar(marca As String)
        Config.marca = marca
        Models._Inicializar()
    End Sub

    Private Shared Function nombres() As String()
        ' Catalog indexes are 1-based, so the range runs from 1 to numero_de_modelos_speaker.
        Return Enumerable.Range(1, Models.numero_de_modelos_speaker).Select(Function(i) Models.speakerModel(i).getName()).ToArray()
    End Function

    <Fact>
    Sub CadaMarcaCargaSusModelos()
        cargar("ixdezo")
        Assert.Equal({"OLA2800", "OLB602", "OLB1202.5", "OPSB3500", "OPB3600", "OPB3800"}, nombres())
        cargar("dalnomex")
        Assert.Equal({"KENDO", "M-SUB28"}, nombres())
        cargar("")
        ' With no brand, all 67 models load; index 100 still returns a model, so the array reaches
        ' past the count.
        Assert.Equal(67, Models.numero_de_modelos_speaker)
        Assert.Equal("SH46 3", Models.speakerModel(1).getName())
        Assert.Equal("KENDO", Models.speakerModel(27).getName())
        Assert.Equal("SH25 2", Models.speakerModel(67).getName())
        Assert.Equal("Omnibass", Models.speakerModel(100).getName())
        Assert.Equal(67, nombres().Distinct().Count())
    End Sub

    <Fact>
    Sub LasCajasQuedanConSuFrenteEnXCero()
        cargar("")
        For i As Integer = 1 To Models.numero_de_modelos_speaker
            With Models.speakerModel(i).forma
                If .numero_de_caras = 0 Then Continue For
                ' Starting at MinValue lets any real vertex replace it, so maximo ends up as the
                ' frontmost x of the shape.
                Dim maximo As Double = Double.MinValue
                For c As Integer = 1 To .numero_de_caras
                    For v As Integer = 1 To .cara(c).numero_de_vertices
                        maximo = Math.Max(maximo, .cara(c).vertice(v).x)
                    Next
                Next
                ' Every shape that has faces must have its front within 1 mm of x = 0.
                Assert.InRange(maximo, -0.001, 0.001)
            End With
        Next
    End Sub

    <Fact>
    Sub GetModelByNameSigueAliasYAvisaDeNombresQueFaltan()
        cargar("")
        ' The lookup follows an alias: the name SM60 resolves to the model named SM60F.
        Assert.Equal("SM60F", Models.getModelByName("SM60").getName())
        Dim modelo As Model = Nothing
        ' An unknown name is expected to give exactly one contarCajas count and to fall back to
        ' catalog model 1.
        Assert.Equal(1, contarCajas(Sub() modelo = Models.getModelByName("NO EXISTE")))
        Assert.Same(Models.speakerModel(1), modelo)
    End Sub

    <Fact>
    Sub ElModeloPorDefectoDependeDeLaMarca()
        cargar("ixdezo")
        Assert.Equal("OLB602", Models.getDefaultModelBy_Marca().getName())
        cargar("dalnomex")
        Assert.Equal("M-SUB28", Models.getDefaultModelBy_Marca().getName())
        cargar("")
        ' Without a brand there is no default model, so callers get Nothing.
        Assert.Null(Models.getDefaultModelBy_Marca())
    End Sub

    <Fact>
    Sub BajonDePorotosBajaLosModelos1a65()
        cargar("")
        ' Slot 0 is filled with 0 so that antes(i) lines up with speakerModel(i) for i from 1 to
        ' 67.
        Dim antes() As Double = Enumerable.Range(0, 68).Select(Function(i) If(i = 0, 0, Models.speakerModel(i).getMaxSpl())).ToArray()
        ' bajonDePorotos applies a fixed amount to each model: model 1 goes down 1, model 4 down
        ' 14, model 56 up 2, model 65 down 10, and model 66 is left as it was.
        Models.bajonDePorotos()
        Assert.Equal(antes(1) - 1, Models.speakerModel(1).getMaxSpl())
        Assert.Equal(antes(4) - 14, Models.speakerModel(4).getMaxSpl())
        Assert.Equal(antes(56) + 2, Models.speakerModel(56).getMaxSpl())
        Assert.Equal(antes(65) - 10, Models.speakerModel(65).getMaxSpl())
        Assert.Equal(antes(66), Models.speakerModel(66).getMaxSpl())
    End Sub

    <Fact>
    Sub PreciosYMaximosRecorrenElCatalogoCompleto()
        cargar("")
        ' The SH50 and SM60_3 values are read after both calls, so they depend on having run
        ' ingresarPrecios and subePorotos in this order on a fresh catalog.
        Assert.Equal(17, contarCajas(AddressOf Models.ingresarPrecios))
        Assert.Equal(21, contarCajas(AddressOf Models.subePorotos))
        Assert.Equal(128, Models.getModelByName("SH50").getMaxSpl())
        Assert.Equal(124.5, Models.getModelByName("SM60_3").getMaxSpl())
    End Sub

    <Fact>
    Sub AutoCrearFormaHaceUnaCajaDeSeisCaras()
        Dim m As New Model("prueba")
        m.autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero(0.86, 0.29, 0.49, 0.17)
        Assert.Equal(6, m.forma.numero_de_caras)
        Dim puntos As New List(Of punto3d)
        For c As Integer = 1 To 6
            Assert.Equal(4, m.forma.cara(c).numero_de_vertices)
            For v As Integer = 1 To 4
                puntos.Add(m.forma.cara(c).vertice(v))
            Next
        Next
        ' Exact comparisons work here because the front is built at 0 and the back at 0 minus the
        ' 0.49 depth.
        Dim frente = puntos.Where(Function(p) p.x = 0).ToList()
        Dim fondo = puntos.Where(Function(p) p.x = -0.49).ToList()
        Assert.Equal(puntos.Count, frente.Count + fondo.Count)
        ' Each z extent is half the matching height, 0.29/2 = 0.145 at the front and 0.17/2 =
        ' 0.085 at the back, and the y extent is half the 0.86 width.
        Assert.Equal({-0.145, 0.145}, frente.Select(Function(p) p.z).Distinct().OrderBy(Function(z) z))
        Assert.Equal({-0.085, 0.085}, fondo.Select(Function(p) p.z).Distinct().OrderBy(Function(z) z))
        Assert.Equal({-0.43, 0.43}, puntos.Select(Function(p) p.y).Distinct().OrderBy(Function(y) y))
        ' Exactly four faces run from front to back; the other two lie flat at the front and at
        ' the back.
        Assert.Equal(4, Enumerable.Range(1, 6).Count(Function(c) Enumerable.Range(1, 4).Select(Function(v) m.forma.cara(c).vertice(v).x).Distinct().Count() = 2))
    End Sub

    <Fact>
    Sub BandasIsoYRotacionEnZ()
        ' The bands are third-octave ISO centres numbered from 20 Hz as 1, so 630 Hz is 16, 1000
        ' Hz is 18 and 20000 Hz is 31.
        Assert.Equal(1, Constantes.get_numero_de_frecuencia_iso(20))
        Assert.Equal(16, Constantes.get_numero_de_frecuencia_iso(630))
        Assert.Equal(18, Constantes.get_numero_de_frecuencia_iso(1000))
        Assert.Equal(31, Constantes.get_numero_de_frecuencia_iso(20000))
        Dim p As New punto3d With {.x = 1, .y = 2, .z = 5}
        ' The angle is in degrees and the turn is counterclockwise: (1, 2) turned by 90 degrees
        ' becomes (-2, 1), with z untouched.
        Dim r As punto3d = Calculador.rotar_en_z(p, 90)
        Assert.Equal(-2, r.x, 9)
        Assert.Equal(1, r.y, 9)
        Assert.Equal(5, r.z, 9)
    End Sub
End Class
