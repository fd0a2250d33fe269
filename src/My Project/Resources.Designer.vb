Namespace My.Resources

    ''' <summary>
    ''' The speaker-data texts of Resources.resx, read by the Models loaders.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Direct.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property GO2_8CX() As String
            Get
                Return ResourceManager.GetString("GO2_8CX")
            End Get
        End Property

        Friend ReadOnly Property J2a() As String
            Get
                Return ResourceManager.GetString("J2a")
            End Get
        End Property

        Friend ReadOnly Property J2c() As String
            Get
                Return ResourceManager.GetString("J2c")
            End Get
        End Property

        Friend ReadOnly Property J6b() As String
            Get
                Return ResourceManager.GetString("J6b")
            End Get
        End Property

        Friend ReadOnly Property THmini115() As String
            Get
                Return ResourceManager.GetString("THmini115")
            End Get
        End Property

        Friend ReadOnly Property bc218() As String
            Get
                Return ResourceManager.GetString("bc218")
            End Get
        End Property

        Friend ReadOnly Property bc412() As String
            Get
                Return ResourceManager.GetString("bc412")
            End Get
        End Property

        Friend ReadOnly Property bc418() As String
            Get
                Return ResourceManager.GetString("bc418")
            End Get
        End Property

        Friend ReadOnly Property dbh218() As String
            Get
                Return ResourceManager.GetString("dbh218")
            End Get
        End Property

        Friend ReadOnly Property DBH218LC() As String
            Get
                Return ResourceManager.GetString("DBH218LC")
            End Get
        End Property

        Friend ReadOnly Property gh60() As String
            Get
                Return ResourceManager.GetString("gh60")
            End Get
        End Property

        Friend ReadOnly Property ixdezo_1202() As String
            Get
                Return ResourceManager.GetString("ixdezo_1202")
            End Get
        End Property

        Friend ReadOnly Property ixdezo_602() As String
            Get
                Return ResourceManager.GetString("ixdezo_602")
            End Get
        End Property

        Friend ReadOnly Property ixdezo_opsb3500() As String
            Get
                Return ResourceManager.GetString("ixdezo_opsb3500")
            End Get
        End Property

        Friend ReadOnly Property j3_94() As String
            Get
                Return ResourceManager.GetString("j3_94")
            End Get
        End Property

        Friend ReadOnly Property jblvla901() As String
            Get
                Return ResourceManager.GetString("jblvla901")
            End Get
        End Property

        Friend ReadOnly Property kendo2() As String
            Get
                Return ResourceManager.GetString("kendo2")
            End Get
        End Property

        Friend ReadOnly Property oneal_OLA2600() As String
            Get
                Return ResourceManager.GetString("oneal_OLA2600")
            End Get
        End Property

        Friend ReadOnly Property oneal_OLA2800() As String
            Get
                Return ResourceManager.GetString("oneal_OLA2800")
            End Get
        End Property

        Friend ReadOnly Property oneal_OPB2600L() As String
            Get
                Return ResourceManager.GetString("oneal_OPB2600L")
            End Get
        End Property

        Friend ReadOnly Property oneal_OPB3800L() As String
            Get
                Return ResourceManager.GetString("oneal_OPB3800L")
            End Get
        End Property

        Friend ReadOnly Property os100() As String
            Get
                Return ResourceManager.GetString("os100")
            End Get
        End Property

        Friend ReadOnly Property os115() As String
            Get
                Return ResourceManager.GetString("os115")
            End Get
        End Property

        Friend ReadOnly Property os80() As String
            Get
                Return ResourceManager.GetString("os80")
            End Get
        End Property

        Friend ReadOnly Property os90() As String
            Get
                Return ResourceManager.GetString("os90")
            End Get
        End Property

        Friend ReadOnly Property sh25_2() As String
            Get
                Return ResourceManager.GetString("sh25_2")
            End Get
        End Property

        Friend ReadOnly Property sh25_3() As String
            Get
                Return ResourceManager.GetString("sh25_3")
            End Get
        End Property

        Friend ReadOnly Property sh46() As String
            Get
                Return ResourceManager.GetString("sh46")
            End Get
        End Property

        Friend ReadOnly Property sh46_2() As String
            Get
                Return ResourceManager.GetString("sh46_2")
            End Get
        End Property

        Friend ReadOnly Property sh46_3() As String
            Get
                Return ResourceManager.GetString("sh46_3")
            End Get
        End Property

        Friend ReadOnly Property sh50() As String
            Get
                Return ResourceManager.GetString("sh50")
            End Get
        End Property

        Friend ReadOnly Property sh50_2() As String
            Get
                Return ResourceManager.GetString("sh50_2")
            End Get
        End Property

        Friend ReadOnly Property sh50_3() As String
            Get
                Return ResourceManager.GetString("sh50_3")
            End Get
        End Property

        Friend ReadOnly Property sh50dfa() As String
            Get
                Return ResourceManager.GetString("sh50dfa")
            End Get
        End Property

        Friend ReadOnly Property sh50shdfa_2() As String
            Get
                Return ResourceManager.GetString("sh50shdfa_2")
            End Get
        End Property

        Friend ReadOnly Property sh50shdfa_3() As String
            Get
                Return ResourceManager.GetString("sh50shdfa_3")
            End Get
        End Property

        Friend ReadOnly Property sh60() As String
            Get
                Return ResourceManager.GetString("sh60")
            End Get
        End Property

        Friend ReadOnly Property sh60_2() As String
            Get
                Return ResourceManager.GetString("sh60_2")
            End Get
        End Property

        Friend ReadOnly Property sh60_3() As String
            Get
                Return ResourceManager.GetString("sh60_3")
            End Get
        End Property

        Friend ReadOnly Property sh64() As String
            Get
                Return ResourceManager.GetString("sh64")
            End Get
        End Property

        Friend ReadOnly Property sh69() As String
            Get
                Return ResourceManager.GetString("sh69")
            End Get
        End Property

        Friend ReadOnly Property sh69_2() As String
            Get
                Return ResourceManager.GetString("sh69_2")
            End Get
        End Property

        Friend ReadOnly Property sh69_3() As String
            Get
                Return ResourceManager.GetString("sh69_3")
            End Get
        End Property

        Friend ReadOnly Property sh9040() As String
            Get
                Return ResourceManager.GetString("sh9040")
            End Get
        End Property

        Friend ReadOnly Property sh95() As String
            Get
                Return ResourceManager.GetString("sh95")
            End Get
        End Property

        Friend ReadOnly Property sh95ho() As String
            Get
                Return ResourceManager.GetString("sh95ho")
            End Get
        End Property

        Friend ReadOnly Property sh96() As String
            Get
                Return ResourceManager.GetString("sh96")
            End Get
        End Property

        Friend ReadOnly Property shdfa() As String
            Get
                Return ResourceManager.GetString("shdfa")
            End Get
        End Property

        Friend ReadOnly Property shmicro() As String
            Get
                Return ResourceManager.GetString("shmicro")
            End Get
        End Property

        Friend ReadOnly Property shmini() As String
            Get
                Return ResourceManager.GetString("shmini")
            End Get
        End Property

        Friend ReadOnly Property sm100() As String
            Get
                Return ResourceManager.GetString("sm100")
            End Get
        End Property

        Friend ReadOnly Property sm100b() As String
            Get
                Return ResourceManager.GetString("sm100b")
            End Get
        End Property

        Friend ReadOnly Property sm60() As String
            Get
                Return ResourceManager.GetString("sm60")
            End Get
        End Property

        Friend ReadOnly Property sm60_2() As String
            Get
                Return ResourceManager.GetString("sm60_2")
            End Get
        End Property

        Friend ReadOnly Property sm60_3() As String
            Get
                Return ResourceManager.GetString("sm60_3")
            End Get
        End Property

        Friend ReadOnly Property sm60m() As String
            Get
                Return ResourceManager.GetString("sm60m")
            End Get
        End Property

        Friend ReadOnly Property sm80() As String
            Get
                Return ResourceManager.GetString("sm80")
            End Get
        End Property

        Friend ReadOnly Property sm80f() As String
            Get
                Return ResourceManager.GetString("sm80f")
            End Get
        End Property

        Friend ReadOnly Property sm96() As String
            Get
                Return ResourceManager.GetString("sm96")
            End Get
        End Property

        Friend ReadOnly Property th118() As String
            Get
                Return ResourceManager.GetString("th118")
            End Get
        End Property

        Friend ReadOnly Property th812() As String
            Get
                Return ResourceManager.GetString("th812")
            End Get
        End Property

        Friend ReadOnly Property xd62() As String
            Get
                Return ResourceManager.GetString("xd62")
            End Get
        End Property

        Friend ReadOnly Property xd96() As String
            Get
                Return ResourceManager.GetString("xd96")
            End Get
        End Property
    End Module
End Namespace
