''' <summary>
''' The 3D view's camera: where it stands and the point it aims at, and where it is to go.
''' </summary>
Public Module CamaraDeVideo
    Public ubicacion As punto3d
    Public apunta As punto3d
    Public ubicacionDestino As punto3d
    Public apuntaDestino As punto3d

    Public Sub setApunta_y_Ubicacion_a_la_que_hay_que_ir(apunta_ As punto3d, ubicacion_ As punto3d)
        apuntaDestino = apunta_
        ubicacionDestino = ubicacion_
    End Sub
End Module
