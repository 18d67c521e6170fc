Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz04524() As String
            Get
                Return ResourceManager.GetString("sz04524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04525() As String
            Get
                Return ResourceManager.GetString("sz04525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04526() As String
            Get
                Return ResourceManager.GetString("sz04526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04527() As String
            Get
                Return ResourceManager.GetString("sz04527", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04528() As String
            Get
                Return ResourceManager.GetString("sz04528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04529() As String
            Get
                Return ResourceManager.GetString("sz04529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04530() As String
            Get
                Return ResourceManager.GetString("sz04530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04531() As String
            Get
                Return ResourceManager.GetString("sz04531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04532() As String
            Get
                Return ResourceManager.GetString("sz04532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04533() As String
            Get
                Return ResourceManager.GetString("sz04533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04534() As String
            Get
                Return ResourceManager.GetString("sz04534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04535() As String
            Get
                Return ResourceManager.GetString("sz04535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04536() As String
            Get
                Return ResourceManager.GetString("sz04536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04537() As String
            Get
                Return ResourceManager.GetString("sz04537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04538() As String
            Get
                Return ResourceManager.GetString("sz04538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04539() As String
            Get
                Return ResourceManager.GetString("sz04539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04540() As String
            Get
                Return ResourceManager.GetString("sz04540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04541() As String
            Get
                Return ResourceManager.GetString("sz04541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04542() As String
            Get
                Return ResourceManager.GetString("sz04542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04543() As String
            Get
                Return ResourceManager.GetString("sz04543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04544() As String
            Get
                Return ResourceManager.GetString("sz04544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04545() As String
            Get
                Return ResourceManager.GetString("sz04545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04546() As String
            Get
                Return ResourceManager.GetString("sz04546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04547() As String
            Get
                Return ResourceManager.GetString("sz04547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04548() As String
            Get
                Return ResourceManager.GetString("sz04548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04549() As String
            Get
                Return ResourceManager.GetString("sz04549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04550() As String
            Get
                Return ResourceManager.GetString("sz04550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04551() As String
            Get
                Return ResourceManager.GetString("sz04551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04552() As String
            Get
                Return ResourceManager.GetString("sz04552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04553() As String
            Get
                Return ResourceManager.GetString("sz04553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04554() As String
            Get
                Return ResourceManager.GetString("sz04554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04555() As String
            Get
                Return ResourceManager.GetString("sz04555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04557() As String
            Get
                Return ResourceManager.GetString("sz04557", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04560() As String
            Get
                Return ResourceManager.GetString("sz04560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04563() As String
            Get
                Return ResourceManager.GetString("sz04563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04564() As String
            Get
                Return ResourceManager.GetString("sz04564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04565() As String
            Get
                Return ResourceManager.GetString("sz04565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04566() As String
            Get
                Return ResourceManager.GetString("sz04566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04567() As String
            Get
                Return ResourceManager.GetString("sz04567", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04568() As String
            Get
                Return ResourceManager.GetString("sz04568", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04569() As String
            Get
                Return ResourceManager.GetString("sz04569", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04570() As String
            Get
                Return ResourceManager.GetString("sz04570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04571() As String
            Get
                Return ResourceManager.GetString("sz04571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04572() As String
            Get
                Return ResourceManager.GetString("sz04572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04573() As String
            Get
                Return ResourceManager.GetString("sz04573", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04574() As String
            Get
                Return ResourceManager.GetString("sz04574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04575() As String
            Get
                Return ResourceManager.GetString("sz04575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04576() As String
            Get
                Return ResourceManager.GetString("sz04576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04577() As String
            Get
                Return ResourceManager.GetString("sz04577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04578() As String
            Get
                Return ResourceManager.GetString("sz04578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04579() As String
            Get
                Return ResourceManager.GetString("sz04579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04580() As String
            Get
                Return ResourceManager.GetString("sz04580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04581() As String
            Get
                Return ResourceManager.GetString("sz04581", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04582() As String
            Get
                Return ResourceManager.GetString("sz04582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04583() As String
            Get
                Return ResourceManager.GetString("sz04583", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04584() As String
            Get
                Return ResourceManager.GetString("sz04584", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04585() As String
            Get
                Return ResourceManager.GetString("sz04585", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04586() As String
            Get
                Return ResourceManager.GetString("sz04586", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04587() As String
            Get
                Return ResourceManager.GetString("sz04587", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04588() As String
            Get
                Return ResourceManager.GetString("sz04588", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04589() As String
            Get
                Return ResourceManager.GetString("sz04589", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04590() As String
            Get
                Return ResourceManager.GetString("sz04590", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04591() As String
            Get
                Return ResourceManager.GetString("sz04591", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04592() As String
            Get
                Return ResourceManager.GetString("sz04592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04593() As String
            Get
                Return ResourceManager.GetString("sz04593", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04594() As String
            Get
                Return ResourceManager.GetString("sz04594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04595() As String
            Get
                Return ResourceManager.GetString("sz04595", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04596() As String
            Get
                Return ResourceManager.GetString("sz04596", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04597() As String
            Get
                Return ResourceManager.GetString("sz04597", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04598() As String
            Get
                Return ResourceManager.GetString("sz04598", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04599() As String
            Get
                Return ResourceManager.GetString("sz04599", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04600() As String
            Get
                Return ResourceManager.GetString("sz04600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04601() As String
            Get
                Return ResourceManager.GetString("sz04601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04602() As String
            Get
                Return ResourceManager.GetString("sz04602", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04603() As String
            Get
                Return ResourceManager.GetString("sz04603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04604() As String
            Get
                Return ResourceManager.GetString("sz04604", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04605() As String
            Get
                Return ResourceManager.GetString("sz04605", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04606() As String
            Get
                Return ResourceManager.GetString("sz04606", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04607() As String
            Get
                Return ResourceManager.GetString("sz04607", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04608() As String
            Get
                Return ResourceManager.GetString("sz04608", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04609() As String
            Get
                Return ResourceManager.GetString("sz04609", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04610() As String
            Get
                Return ResourceManager.GetString("sz04610", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04611() As String
            Get
                Return ResourceManager.GetString("sz04611", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04612() As String
            Get
                Return ResourceManager.GetString("sz04612", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04613() As String
            Get
                Return ResourceManager.GetString("sz04613", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04614() As String
            Get
                Return ResourceManager.GetString("sz04614", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04615() As String
            Get
                Return ResourceManager.GetString("sz04615", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04616() As String
            Get
                Return ResourceManager.GetString("sz04616", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04617() As String
            Get
                Return ResourceManager.GetString("sz04617", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04618() As String
            Get
                Return ResourceManager.GetString("sz04618", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04619() As String
            Get
                Return ResourceManager.GetString("sz04619", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04620() As String
            Get
                Return ResourceManager.GetString("sz04620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04621() As String
            Get
                Return ResourceManager.GetString("sz04621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04622() As String
            Get
                Return ResourceManager.GetString("sz04622", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04623() As String
            Get
                Return ResourceManager.GetString("sz04623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04624() As String
            Get
                Return ResourceManager.GetString("sz04624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04625() As String
            Get
                Return ResourceManager.GetString("sz04625", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04626() As String
            Get
                Return ResourceManager.GetString("sz04626", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04627() As String
            Get
                Return ResourceManager.GetString("sz04627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04628() As String
            Get
                Return ResourceManager.GetString("sz04628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04629() As String
            Get
                Return ResourceManager.GetString("sz04629", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04630() As String
            Get
                Return ResourceManager.GetString("sz04630", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04631() As String
            Get
                Return ResourceManager.GetString("sz04631", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04632() As String
            Get
                Return ResourceManager.GetString("sz04632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04633() As String
            Get
                Return ResourceManager.GetString("sz04633", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04634() As String
            Get
                Return ResourceManager.GetString("sz04634", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04635() As String
            Get
                Return ResourceManager.GetString("sz04635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04636() As String
            Get
                Return ResourceManager.GetString("sz04636", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04637() As String
            Get
                Return ResourceManager.GetString("sz04637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04638() As String
            Get
                Return ResourceManager.GetString("sz04638", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04639() As String
            Get
                Return ResourceManager.GetString("sz04639", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04640() As String
            Get
                Return ResourceManager.GetString("sz04640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04641() As String
            Get
                Return ResourceManager.GetString("sz04641", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04642() As String
            Get
                Return ResourceManager.GetString("sz04642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04643() As String
            Get
                Return ResourceManager.GetString("sz04643", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04644() As String
            Get
                Return ResourceManager.GetString("sz04644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04645() As String
            Get
                Return ResourceManager.GetString("sz04645", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04646() As String
            Get
                Return ResourceManager.GetString("sz04646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04647() As String
            Get
                Return ResourceManager.GetString("sz04647", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04648() As String
            Get
                Return ResourceManager.GetString("sz04648", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04649() As String
            Get
                Return ResourceManager.GetString("sz04649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04650() As String
            Get
                Return ResourceManager.GetString("sz04650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04651() As String
            Get
                Return ResourceManager.GetString("sz04651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04652() As String
            Get
                Return ResourceManager.GetString("sz04652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04653() As String
            Get
                Return ResourceManager.GetString("sz04653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04654() As String
            Get
                Return ResourceManager.GetString("sz04654", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04655() As String
            Get
                Return ResourceManager.GetString("sz04655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04656() As String
            Get
                Return ResourceManager.GetString("sz04656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04657() As String
            Get
                Return ResourceManager.GetString("sz04657", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04658() As String
            Get
                Return ResourceManager.GetString("sz04658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04659() As String
            Get
                Return ResourceManager.GetString("sz04659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04660() As String
            Get
                Return ResourceManager.GetString("sz04660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04661() As String
            Get
                Return ResourceManager.GetString("sz04661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04662() As String
            Get
                Return ResourceManager.GetString("sz04662", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04663() As String
            Get
                Return ResourceManager.GetString("sz04663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04664() As String
            Get
                Return ResourceManager.GetString("sz04664", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04665() As String
            Get
                Return ResourceManager.GetString("sz04665", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04666() As String
            Get
                Return ResourceManager.GetString("sz04666", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04668() As String
            Get
                Return ResourceManager.GetString("sz04668", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04669() As String
            Get
                Return ResourceManager.GetString("sz04669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04670() As String
            Get
                Return ResourceManager.GetString("sz04670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04671() As String
            Get
                Return ResourceManager.GetString("sz04671", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04672() As String
            Get
                Return ResourceManager.GetString("sz04672", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04673() As String
            Get
                Return ResourceManager.GetString("sz04673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04674() As String
            Get
                Return ResourceManager.GetString("sz04674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04675() As String
            Get
                Return ResourceManager.GetString("sz04675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04676() As String
            Get
                Return ResourceManager.GetString("sz04676", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04677() As String
            Get
                Return ResourceManager.GetString("sz04677", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04678() As String
            Get
                Return ResourceManager.GetString("sz04678", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04679() As String
            Get
                Return ResourceManager.GetString("sz04679", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04680() As String
            Get
                Return ResourceManager.GetString("sz04680", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04681() As String
            Get
                Return ResourceManager.GetString("sz04681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04682() As String
            Get
                Return ResourceManager.GetString("sz04682", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04683() As String
            Get
                Return ResourceManager.GetString("sz04683", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04684() As String
            Get
                Return ResourceManager.GetString("sz04684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04685() As String
            Get
                Return ResourceManager.GetString("sz04685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04686() As String
            Get
                Return ResourceManager.GetString("sz04686", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04687() As String
            Get
                Return ResourceManager.GetString("sz04687", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04688() As String
            Get
                Return ResourceManager.GetString("sz04688", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04689() As String
            Get
                Return ResourceManager.GetString("sz04689", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04690() As String
            Get
                Return ResourceManager.GetString("sz04690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04691() As String
            Get
                Return ResourceManager.GetString("sz04691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04692() As String
            Get
                Return ResourceManager.GetString("sz04692", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04693() As String
            Get
                Return ResourceManager.GetString("sz04693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04694() As String
            Get
                Return ResourceManager.GetString("sz04694", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04695() As String
            Get
                Return ResourceManager.GetString("sz04695", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04696() As String
            Get
                Return ResourceManager.GetString("sz04696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04697() As String
            Get
                Return ResourceManager.GetString("sz04697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04698() As String
            Get
                Return ResourceManager.GetString("sz04698", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04699() As String
            Get
                Return ResourceManager.GetString("sz04699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04700() As String
            Get
                Return ResourceManager.GetString("sz04700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04701() As String
            Get
                Return ResourceManager.GetString("sz04701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04702() As String
            Get
                Return ResourceManager.GetString("sz04702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04703() As String
            Get
                Return ResourceManager.GetString("sz04703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04704() As String
            Get
                Return ResourceManager.GetString("sz04704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04705() As String
            Get
                Return ResourceManager.GetString("sz04705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04706() As String
            Get
                Return ResourceManager.GetString("sz04706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04707() As String
            Get
                Return ResourceManager.GetString("sz04707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04708() As String
            Get
                Return ResourceManager.GetString("sz04708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04709() As String
            Get
                Return ResourceManager.GetString("sz04709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04710() As String
            Get
                Return ResourceManager.GetString("sz04710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04711() As String
            Get
                Return ResourceManager.GetString("sz04711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04712() As String
            Get
                Return ResourceManager.GetString("sz04712", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04713() As String
            Get
                Return ResourceManager.GetString("sz04713", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04714() As String
            Get
                Return ResourceManager.GetString("sz04714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04715() As String
            Get
                Return ResourceManager.GetString("sz04715", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04716() As String
            Get
                Return ResourceManager.GetString("sz04716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04717() As String
            Get
                Return ResourceManager.GetString("sz04717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04718() As String
            Get
                Return ResourceManager.GetString("sz04718", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04719() As String
            Get
                Return ResourceManager.GetString("sz04719", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04720() As String
            Get
                Return ResourceManager.GetString("sz04720", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04721() As String
            Get
                Return ResourceManager.GetString("sz04721", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04722() As String
            Get
                Return ResourceManager.GetString("sz04722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04723() As String
            Get
                Return ResourceManager.GetString("sz04723", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04724() As String
            Get
                Return ResourceManager.GetString("sz04724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04725() As String
            Get
                Return ResourceManager.GetString("sz04725", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04726() As String
            Get
                Return ResourceManager.GetString("sz04726", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04727() As String
            Get
                Return ResourceManager.GetString("sz04727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04728() As String
            Get
                Return ResourceManager.GetString("sz04728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04729() As String
            Get
                Return ResourceManager.GetString("sz04729", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04730() As String
            Get
                Return ResourceManager.GetString("sz04730", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04731() As String
            Get
                Return ResourceManager.GetString("sz04731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04732() As String
            Get
                Return ResourceManager.GetString("sz04732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04733() As String
            Get
                Return ResourceManager.GetString("sz04733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04734() As String
            Get
                Return ResourceManager.GetString("sz04734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04735() As String
            Get
                Return ResourceManager.GetString("sz04735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04736() As String
            Get
                Return ResourceManager.GetString("sz04736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04817() As String
            Get
                Return ResourceManager.GetString("sz04817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04818() As String
            Get
                Return ResourceManager.GetString("sz04818", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04819() As String
            Get
                Return ResourceManager.GetString("sz04819", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04820() As String
            Get
                Return ResourceManager.GetString("sz04820", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04821() As String
            Get
                Return ResourceManager.GetString("sz04821", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04913() As String
            Get
                Return ResourceManager.GetString("sz04913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04914() As String
            Get
                Return ResourceManager.GetString("sz04914", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04915() As String
            Get
                Return ResourceManager.GetString("sz04915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04916() As String
            Get
                Return ResourceManager.GetString("sz04916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04917() As String
            Get
                Return ResourceManager.GetString("sz04917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04918() As String
            Get
                Return ResourceManager.GetString("sz04918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04919() As String
            Get
                Return ResourceManager.GetString("sz04919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04920() As String
            Get
                Return ResourceManager.GetString("sz04920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04924() As String
            Get
                Return ResourceManager.GetString("sz04924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04925() As String
            Get
                Return ResourceManager.GetString("sz04925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04926() As String
            Get
                Return ResourceManager.GetString("sz04926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04927() As String
            Get
                Return ResourceManager.GetString("sz04927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04928() As String
            Get
                Return ResourceManager.GetString("sz04928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04929() As String
            Get
                Return ResourceManager.GetString("sz04929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04945() As String
            Get
                Return ResourceManager.GetString("sz04945", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04946() As String
            Get
                Return ResourceManager.GetString("sz04946", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04947() As String
            Get
                Return ResourceManager.GetString("sz04947", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04948() As String
            Get
                Return ResourceManager.GetString("sz04948", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04949() As String
            Get
                Return ResourceManager.GetString("sz04949", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04950() As String
            Get
                Return ResourceManager.GetString("sz04950", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04951() As String
            Get
                Return ResourceManager.GetString("sz04951", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04952() As String
            Get
                Return ResourceManager.GetString("sz04952", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04953() As String
            Get
                Return ResourceManager.GetString("sz04953", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05009() As String
            Get
                Return ResourceManager.GetString("sz05009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05012() As String
            Get
                Return ResourceManager.GetString("sz05012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05025() As String
            Get
                Return ResourceManager.GetString("sz05025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05026() As String
            Get
                Return ResourceManager.GetString("sz05026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05027() As String
            Get
                Return ResourceManager.GetString("sz05027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05028() As String
            Get
                Return ResourceManager.GetString("sz05028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05029() As String
            Get
                Return ResourceManager.GetString("sz05029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05030() As String
            Get
                Return ResourceManager.GetString("sz05030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05031() As String
            Get
                Return ResourceManager.GetString("sz05031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05032() As String
            Get
                Return ResourceManager.GetString("sz05032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05033() As String
            Get
                Return ResourceManager.GetString("sz05033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05034() As String
            Get
                Return ResourceManager.GetString("sz05034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05035() As String
            Get
                Return ResourceManager.GetString("sz05035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05036() As String
            Get
                Return ResourceManager.GetString("sz05036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05037() As String
            Get
                Return ResourceManager.GetString("sz05037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05038() As String
            Get
                Return ResourceManager.GetString("sz05038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05039() As String
            Get
                Return ResourceManager.GetString("sz05039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05040() As String
            Get
                Return ResourceManager.GetString("sz05040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz05041() As String
            Get
                Return ResourceManager.GetString("sz05041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06000() As String
            Get
                Return ResourceManager.GetString("sz06000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06001() As String
            Get
                Return ResourceManager.GetString("sz06001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06002() As String
            Get
                Return ResourceManager.GetString("sz06002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06003() As String
            Get
                Return ResourceManager.GetString("sz06003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06004() As String
            Get
                Return ResourceManager.GetString("sz06004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06005() As String
            Get
                Return ResourceManager.GetString("sz06005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06006() As String
            Get
                Return ResourceManager.GetString("sz06006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06007() As String
            Get
                Return ResourceManager.GetString("sz06007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06008() As String
            Get
                Return ResourceManager.GetString("sz06008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06009() As String
            Get
                Return ResourceManager.GetString("sz06009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06010() As String
            Get
                Return ResourceManager.GetString("sz06010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06011() As String
            Get
                Return ResourceManager.GetString("sz06011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06012() As String
            Get
                Return ResourceManager.GetString("sz06012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06013() As String
            Get
                Return ResourceManager.GetString("sz06013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06014() As String
            Get
                Return ResourceManager.GetString("sz06014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06015() As String
            Get
                Return ResourceManager.GetString("sz06015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz06016() As String
            Get
                Return ResourceManager.GetString("sz06016", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
