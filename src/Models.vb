Partial Public Class Models

    Public Shared NUMERO_DE_SPEAKERS_OCULTOS = 12

    Public Shared numero_de_modelos_speaker As Integer

    ''' <summary>
    ''' A declared bound of 100 gives 101 slots, indices 0 to 100.
    ''' </summary>
    Public Shared speakerModel(100) As Model
    Public Shared modeloUtilitario As New Model("util")

    Public Shared Sub _Inicializar()


        ' The count is zeroed on every call before any brand loader runs, so calling this again
        ' starts from zero rather than adding to the previous total.
        numero_de_modelos_speaker = 0
        ' Brand strings are compared exactly as written; a value matching neither brand loads the
        ' full catalogue.
        If Config.marca = "ixdezo" Then
            oneal_ola2800()
            ixdezo_olb602()
            ixdezo_olb1202()
            ixdezo_opsb3500()
            oneal_opb3600l()
            oneal_opb3800l()

        ElseIf Config.marca = "dalnomex" Then
            kendo()
            bajoBrataro1()

        Else
            sh46_3()
            sh50()
            omni()
            sh60()
            gh60()
            j2a()
            j2()
            sh62()
            j3_94()
            sm100b()
            j6()
            sm80f()
            evtetix()
            oneal_ola2600()
            oneal_ola2800()
            oneal_opb3600l()
            oneal_opb3800l()
            ixdezo_olb1202()
            ixdezo_olb602()
            ixdezo_opsb3500()
            jblvla901()
            sh25_3()
            sh46()
            sh46_2()
            os80()
            os90()
            kendo()
            bajoBrataro1()
            os115()
            sh50_2()
            sh50_3()
            sh50shdfa()
            sh50shdfa_2()
            sh50shdfa_3()
            sh60_2()
            sh60_3()
            sh64()
            sh69()
            sh69_2()
            sh69_3()
            sh95()
            sh95HO()
            sh96()
            xd96()
            th115mini()
            os100()
            go2_8cx()
            sh96HO()
            sh9040()
            shdfa()
            shmicro()
            shmini()
            sm100()
            sm60m()
            sm60f()
            sm60_2()
            sm60_3()
            sm80()
            sm96()
            j1max()
            dbh218lc()
            dbh218()
            th812()
            bc418()
            bc218()
            bc412()
            sh25_2()
            omni_bass(100)

        End If


        ' Runs after the brand loaders for every brand, including an unmatched one.
        tirar_cajas_para_atras()
    End Sub

    ''' <summary>
    ''' Many names are set more than once in this method, and the calls run top to bottom; before
    ''' editing a value, look for a later call on the same name, which runs after it.
    ''' </summary>
    Public Shared Sub subePorotos()

        'BC218 x 2 Sub tela Phase Invert x 5
        'BC415 x 2 PA Main x 5
        'BC412 x 2 PA Controlee x 5
        'DBH218 x 2 Sub tela  x 5
        'TH MINI x 4 PA facho  x 5
        'TH212 Side x 3 Puntales  x  5
        'TH412 x 4 Principal tela  x 5
        'TH118 x 3 Line Flabia   x 5
        'TH115 x 3 Puntales arriba  x 5
        'TH50 x 2 PFC Video  x 5
        'SM80 x 8 Lateral  x 5
        'SM60M x 18 Lateral  x 5
        'OS115 x 2 Sub peques  x 5
        'SH DFA x 12 PFC Laterales  x 5
        'SH25 x 12 Lateral principal  x 5
        'SH60 x 12 PFC Video  x 5
        'J3-94 x 2 PA Main x 6
        'SH50 x 2 PA Video x 6
        'SV60 x 2 Side fill x 6
        'SH69 x 2 ?? x 6
        'SH46 x 2 Line PA ?? x 6
        'SH25 x 1 ?? x 6
        'SM60 x 4 Side fill x 6


        getModelByName("BC218").setMaxSpl(146.6)
        getModelByName("BC218").setMaxSpl(146.6)
        getModelByName("BC415").setMaxSpl(151)
        getModelByName("BC412").setMaxSpl(147)
        getModelByName("DBH218").setMaxSpl(145.3)
        getModelByName("TH MINI").setMaxSpl(133)
        getModelByName("TH212 Side").setMaxSpl(140.7)
        getModelByName("TH412").setMaxSpl(141.3)
        getModelByName("TH118").setMaxSpl(142)
        getModelByName("TH115").setMaxSpl(139)
        getModelByName("TH50").setMaxSpl(126.5)
        getModelByName("SM80").setMaxSpl(122)
        getModelByName("SM60M").setMaxSpl(119.3)
        getModelByName("OS115").setMaxSpl(130)
        getModelByName("SH DFA").setMaxSpl(110)
        getModelByName("SH25").setMaxSpl(131)
        getModelByName("SH60").setMaxSpl(127)

        getModelByName("J3-94").setMaxSpl(141.5)
        ' Each string must match a model name exactly; "SH50 2", "SH50 3" and "SH50" are three
        ' separate lookups.
        getModelByName("SH50 2").setMaxSpl(126)
        getModelByName("SH50 3").setMaxSpl(126.5)
        getModelByName("SH60 2").setMaxSpl(131)
        getModelByName("SH60 3").setMaxSpl(130)
        getModelByName("SH69 2").setMaxSpl(128)
        getModelByName("SH69 3").setMaxSpl(129)
        getModelByName("SH46 2").setMaxSpl(136)
        getModelByName("SH46 3").setMaxSpl(136)

        getModelByName("SH25 2").setMaxSpl(145)
        getModelByName("SH25 3").setMaxSpl(130)



        ' These names use an underscore, unlike the spaced suffixes above, and must stay as
        ' written to match.
        getModelByName("SM60_2").setMaxSpl(140)
        getModelByName("SM60_3").setMaxSpl(125.5)
        getModelByName("SH50").setMaxSpl(128)
        getModelByName("SH60").setMaxSpl(127)
        getModelByName("SH64").setMaxSpl(135)
        getModelByName("SH25").setMaxSpl(137)
        getModelByName("SH MICRO").setMaxSpl(114)
        getModelByName("SH DFA").setMaxSpl(114)

        ''2 x JBL J1 Push left field 
        getModelByName("J1").setMaxSpl(148)

        '4 x JBL J2 Push center stage 
        getModelByName("J2").setMaxSpl(138.5)

        '2 x JBL J4 Push right field 
        getModelByName("J4").setMaxSpl(152.1)

        '1 x JBL J5 Push for audience mix 
        getModelByName("J5 Marco").setMaxSpl(155)

        '2 x JBL J6 Push center stage 
        getModelByName("J6").setMaxSpl(147.9)

        '1 x JBL SBH20LF Push sub 
        getModelByName("SBH20LF").setMaxSpl(127.6)

        '2 x JBL Control112 IPCI Marching Out fills 
        '8 x JBL Control1 IPC 
        getModelByName("OS115").setMaxSpl(133)
        'Monitors: 
        getModelByName("SM100").setMaxSpl(119)
        getModelByName("SM100B").setMaxSpl(122)
        'PA side fills: 
        getModelByName("SM60F").setMaxSpl(125)
        'PA fronts: 
        getModelByName("SM80").setMaxSpl(128)
        'Push side cluster: 
        getModelByName("TH50").setMaxSpl(124.5)
        'PA side/front: 
        getModelByName("TH115 MINI").setMaxSpl(129.6)
        ' TH115, TH118 and TH412 were already given values earlier in this method; these calls
        ' come later.
        getModelByName("TH115").setMaxSpl(134)
        getModelByName("TH118").setMaxSpl(137)
        getModelByName("TH812").setMaxSpl(143)
        getModelByName("TH412").setMaxSpl(135.3)
        getModelByName("TH112").setMaxSpl(130)

        '4 x JBL EON1500 PA arsenal last row 
        getModelByName("TH212 End").setMaxSpl(136.2)

        '2 x JBL EON 1500 Side fills 
        getModelByName("TH212 Side").setMaxSpl(136.7)

        '2 x JBL Crown III subwoofer wing floor loaded monitors 
        getModelByName("DBH218").setMaxSpl(141.3)

        '4 x JBL BC412 front fills 
        getModelByName("BC412").setMaxSpl(140)

        '8 x JBL BC415 (SP9,10,15,18,&19) PA & PA front fills, bleachers & push field 
        getModelByName("BC415").setMaxSpl(147)

        '4 x JBL BC218 subs 
        getModelByName("BC218").setMaxSpl(141.6)
        getModelByName("BC418").setMaxSpl(148.1)

        '2 JBL SH60 Front/side fills (SP2,3) 
        '1 JBL SH25 push front fills 
        getModelByName("SH60 2").setMaxSpl(130)

        ' SH25 2, SH25 3, SM60_2 and SM60_3 repeat earlier calls; these are the last ones for
        ' those names in the method.
        getModelByName("SH25 2").setMaxSpl(151)
        getModelByName("SH25 3").setMaxSpl(136)
        getModelByName("SM60_2").setMaxSpl(139)
        getModelByName("SM60_3").setMaxSpl(124.5)

    End Sub
End Class
