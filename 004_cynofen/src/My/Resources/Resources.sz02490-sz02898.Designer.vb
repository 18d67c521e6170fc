Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz02490() As String
            Get
                Return ResourceManager.GetString("sz02490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02491() As String
            Get
                Return ResourceManager.GetString("sz02491", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02492() As String
            Get
                Return ResourceManager.GetString("sz02492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02493() As String
            Get
                Return ResourceManager.GetString("sz02493", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02494() As String
            Get
                Return ResourceManager.GetString("sz02494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02495() As String
            Get
                Return ResourceManager.GetString("sz02495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02496() As String
            Get
                Return ResourceManager.GetString("sz02496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02497() As String
            Get
                Return ResourceManager.GetString("sz02497", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02498() As String
            Get
                Return ResourceManager.GetString("sz02498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02499() As String
            Get
                Return ResourceManager.GetString("sz02499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02500() As String
            Get
                Return ResourceManager.GetString("sz02500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02513() As String
            Get
                Return ResourceManager.GetString("sz02513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02529() As String
            Get
                Return ResourceManager.GetString("sz02529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02530() As String
            Get
                Return ResourceManager.GetString("sz02530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02531() As String
            Get
                Return ResourceManager.GetString("sz02531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02532() As String
            Get
                Return ResourceManager.GetString("sz02532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02533() As String
            Get
                Return ResourceManager.GetString("sz02533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02534() As String
            Get
                Return ResourceManager.GetString("sz02534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02535() As String
            Get
                Return ResourceManager.GetString("sz02535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02536() As String
            Get
                Return ResourceManager.GetString("sz02536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02537() As String
            Get
                Return ResourceManager.GetString("sz02537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02538() As String
            Get
                Return ResourceManager.GetString("sz02538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02539() As String
            Get
                Return ResourceManager.GetString("sz02539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02540() As String
            Get
                Return ResourceManager.GetString("sz02540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02541() As String
            Get
                Return ResourceManager.GetString("sz02541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02542() As String
            Get
                Return ResourceManager.GetString("sz02542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02543() As String
            Get
                Return ResourceManager.GetString("sz02543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02544() As String
            Get
                Return ResourceManager.GetString("sz02544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02545() As String
            Get
                Return ResourceManager.GetString("sz02545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02546() As String
            Get
                Return ResourceManager.GetString("sz02546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02547() As String
            Get
                Return ResourceManager.GetString("sz02547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02548() As String
            Get
                Return ResourceManager.GetString("sz02548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02549() As String
            Get
                Return ResourceManager.GetString("sz02549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02550() As String
            Get
                Return ResourceManager.GetString("sz02550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02551() As String
            Get
                Return ResourceManager.GetString("sz02551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02552() As String
            Get
                Return ResourceManager.GetString("sz02552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02553() As String
            Get
                Return ResourceManager.GetString("sz02553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02561() As String
            Get
                Return ResourceManager.GetString("sz02561", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02562() As String
            Get
                Return ResourceManager.GetString("sz02562", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02563() As String
            Get
                Return ResourceManager.GetString("sz02563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02564() As String
            Get
                Return ResourceManager.GetString("sz02564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02565() As String
            Get
                Return ResourceManager.GetString("sz02565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02566() As String
            Get
                Return ResourceManager.GetString("sz02566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02577() As String
            Get
                Return ResourceManager.GetString("sz02577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02578() As String
            Get
                Return ResourceManager.GetString("sz02578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02579() As String
            Get
                Return ResourceManager.GetString("sz02579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02580() As String
            Get
                Return ResourceManager.GetString("sz02580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02581() As String
            Get
                Return ResourceManager.GetString("sz02581", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02593() As String
            Get
                Return ResourceManager.GetString("sz02593", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02594() As String
            Get
                Return ResourceManager.GetString("sz02594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02609() As String
            Get
                Return ResourceManager.GetString("sz02609", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02610() As String
            Get
                Return ResourceManager.GetString("sz02610", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02611() As String
            Get
                Return ResourceManager.GetString("sz02611", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02612() As String
            Get
                Return ResourceManager.GetString("sz02612", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02641() As String
            Get
                Return ResourceManager.GetString("sz02641", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02642() As String
            Get
                Return ResourceManager.GetString("sz02642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02643() As String
            Get
                Return ResourceManager.GetString("sz02643", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02644() As String
            Get
                Return ResourceManager.GetString("sz02644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02645() As String
            Get
                Return ResourceManager.GetString("sz02645", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02657() As String
            Get
                Return ResourceManager.GetString("sz02657", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02658() As String
            Get
                Return ResourceManager.GetString("sz02658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02659() As String
            Get
                Return ResourceManager.GetString("sz02659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02660() As String
            Get
                Return ResourceManager.GetString("sz02660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02661() As String
            Get
                Return ResourceManager.GetString("sz02661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02662() As String
            Get
                Return ResourceManager.GetString("sz02662", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02663() As String
            Get
                Return ResourceManager.GetString("sz02663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02664() As String
            Get
                Return ResourceManager.GetString("sz02664", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02665() As String
            Get
                Return ResourceManager.GetString("sz02665", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02666() As String
            Get
                Return ResourceManager.GetString("sz02666", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02667() As String
            Get
                Return ResourceManager.GetString("sz02667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02668() As String
            Get
                Return ResourceManager.GetString("sz02668", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02669() As String
            Get
                Return ResourceManager.GetString("sz02669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02670() As String
            Get
                Return ResourceManager.GetString("sz02670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02671() As String
            Get
                Return ResourceManager.GetString("sz02671", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02672() As String
            Get
                Return ResourceManager.GetString("sz02672", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02673() As String
            Get
                Return ResourceManager.GetString("sz02673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02674() As String
            Get
                Return ResourceManager.GetString("sz02674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02675() As String
            Get
                Return ResourceManager.GetString("sz02675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02676() As String
            Get
                Return ResourceManager.GetString("sz02676", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02677() As String
            Get
                Return ResourceManager.GetString("sz02677", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02678() As String
            Get
                Return ResourceManager.GetString("sz02678", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02679() As String
            Get
                Return ResourceManager.GetString("sz02679", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02680() As String
            Get
                Return ResourceManager.GetString("sz02680", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02681() As String
            Get
                Return ResourceManager.GetString("sz02681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02682() As String
            Get
                Return ResourceManager.GetString("sz02682", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02683() As String
            Get
                Return ResourceManager.GetString("sz02683", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02684() As String
            Get
                Return ResourceManager.GetString("sz02684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02685() As String
            Get
                Return ResourceManager.GetString("sz02685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02686() As String
            Get
                Return ResourceManager.GetString("sz02686", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02687() As String
            Get
                Return ResourceManager.GetString("sz02687", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02688() As String
            Get
                Return ResourceManager.GetString("sz02688", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02689() As String
            Get
                Return ResourceManager.GetString("sz02689", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02690() As String
            Get
                Return ResourceManager.GetString("sz02690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02691() As String
            Get
                Return ResourceManager.GetString("sz02691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02692() As String
            Get
                Return ResourceManager.GetString("sz02692", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02693() As String
            Get
                Return ResourceManager.GetString("sz02693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02694() As String
            Get
                Return ResourceManager.GetString("sz02694", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02695() As String
            Get
                Return ResourceManager.GetString("sz02695", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02696() As String
            Get
                Return ResourceManager.GetString("sz02696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02697() As String
            Get
                Return ResourceManager.GetString("sz02697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02698() As String
            Get
                Return ResourceManager.GetString("sz02698", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02699() As String
            Get
                Return ResourceManager.GetString("sz02699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02700() As String
            Get
                Return ResourceManager.GetString("sz02700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02701() As String
            Get
                Return ResourceManager.GetString("sz02701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02702() As String
            Get
                Return ResourceManager.GetString("sz02702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02704() As String
            Get
                Return ResourceManager.GetString("sz02704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02705() As String
            Get
                Return ResourceManager.GetString("sz02705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02706() As String
            Get
                Return ResourceManager.GetString("sz02706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02707() As String
            Get
                Return ResourceManager.GetString("sz02707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02708() As String
            Get
                Return ResourceManager.GetString("sz02708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02709() As String
            Get
                Return ResourceManager.GetString("sz02709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02710() As String
            Get
                Return ResourceManager.GetString("sz02710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02711() As String
            Get
                Return ResourceManager.GetString("sz02711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02712() As String
            Get
                Return ResourceManager.GetString("sz02712", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02713() As String
            Get
                Return ResourceManager.GetString("sz02713", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02714() As String
            Get
                Return ResourceManager.GetString("sz02714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02715() As String
            Get
                Return ResourceManager.GetString("sz02715", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02716() As String
            Get
                Return ResourceManager.GetString("sz02716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02717() As String
            Get
                Return ResourceManager.GetString("sz02717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02718() As String
            Get
                Return ResourceManager.GetString("sz02718", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02719() As String
            Get
                Return ResourceManager.GetString("sz02719", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02720() As String
            Get
                Return ResourceManager.GetString("sz02720", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02721() As String
            Get
                Return ResourceManager.GetString("sz02721", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02722() As String
            Get
                Return ResourceManager.GetString("sz02722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02723() As String
            Get
                Return ResourceManager.GetString("sz02723", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02724() As String
            Get
                Return ResourceManager.GetString("sz02724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02725() As String
            Get
                Return ResourceManager.GetString("sz02725", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02726() As String
            Get
                Return ResourceManager.GetString("sz02726", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02727() As String
            Get
                Return ResourceManager.GetString("sz02727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02728() As String
            Get
                Return ResourceManager.GetString("sz02728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02729() As String
            Get
                Return ResourceManager.GetString("sz02729", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02730() As String
            Get
                Return ResourceManager.GetString("sz02730", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02731() As String
            Get
                Return ResourceManager.GetString("sz02731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02732() As String
            Get
                Return ResourceManager.GetString("sz02732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02733() As String
            Get
                Return ResourceManager.GetString("sz02733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02734() As String
            Get
                Return ResourceManager.GetString("sz02734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02735() As String
            Get
                Return ResourceManager.GetString("sz02735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02736() As String
            Get
                Return ResourceManager.GetString("sz02736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02737() As String
            Get
                Return ResourceManager.GetString("sz02737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02738() As String
            Get
                Return ResourceManager.GetString("sz02738", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02739() As String
            Get
                Return ResourceManager.GetString("sz02739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02740() As String
            Get
                Return ResourceManager.GetString("sz02740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02741() As String
            Get
                Return ResourceManager.GetString("sz02741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02742() As String
            Get
                Return ResourceManager.GetString("sz02742", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02743() As String
            Get
                Return ResourceManager.GetString("sz02743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02744() As String
            Get
                Return ResourceManager.GetString("sz02744", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02745() As String
            Get
                Return ResourceManager.GetString("sz02745", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02746() As String
            Get
                Return ResourceManager.GetString("sz02746", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02747() As String
            Get
                Return ResourceManager.GetString("sz02747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02748() As String
            Get
                Return ResourceManager.GetString("sz02748", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02749() As String
            Get
                Return ResourceManager.GetString("sz02749", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02750() As String
            Get
                Return ResourceManager.GetString("sz02750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02751() As String
            Get
                Return ResourceManager.GetString("sz02751", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02752() As String
            Get
                Return ResourceManager.GetString("sz02752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02769() As String
            Get
                Return ResourceManager.GetString("sz02769", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02770() As String
            Get
                Return ResourceManager.GetString("sz02770", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02771() As String
            Get
                Return ResourceManager.GetString("sz02771", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02772() As String
            Get
                Return ResourceManager.GetString("sz02772", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02773() As String
            Get
                Return ResourceManager.GetString("sz02773", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02774() As String
            Get
                Return ResourceManager.GetString("sz02774", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02775() As String
            Get
                Return ResourceManager.GetString("sz02775", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02776() As String
            Get
                Return ResourceManager.GetString("sz02776", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02777() As String
            Get
                Return ResourceManager.GetString("sz02777", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02778() As String
            Get
                Return ResourceManager.GetString("sz02778", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02779() As String
            Get
                Return ResourceManager.GetString("sz02779", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02780() As String
            Get
                Return ResourceManager.GetString("sz02780", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02781() As String
            Get
                Return ResourceManager.GetString("sz02781", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02782() As String
            Get
                Return ResourceManager.GetString("sz02782", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02783() As String
            Get
                Return ResourceManager.GetString("sz02783", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02784() As String
            Get
                Return ResourceManager.GetString("sz02784", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02785() As String
            Get
                Return ResourceManager.GetString("sz02785", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02786() As String
            Get
                Return ResourceManager.GetString("sz02786", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02787() As String
            Get
                Return ResourceManager.GetString("sz02787", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02788() As String
            Get
                Return ResourceManager.GetString("sz02788", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02789() As String
            Get
                Return ResourceManager.GetString("sz02789", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02790() As String
            Get
                Return ResourceManager.GetString("sz02790", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02791() As String
            Get
                Return ResourceManager.GetString("sz02791", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02792() As String
            Get
                Return ResourceManager.GetString("sz02792", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02793() As String
            Get
                Return ResourceManager.GetString("sz02793", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02794() As String
            Get
                Return ResourceManager.GetString("sz02794", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02795() As String
            Get
                Return ResourceManager.GetString("sz02795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02796() As String
            Get
                Return ResourceManager.GetString("sz02796", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02801() As String
            Get
                Return ResourceManager.GetString("sz02801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02802() As String
            Get
                Return ResourceManager.GetString("sz02802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02803() As String
            Get
                Return ResourceManager.GetString("sz02803", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02804() As String
            Get
                Return ResourceManager.GetString("sz02804", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02805() As String
            Get
                Return ResourceManager.GetString("sz02805", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02806() As String
            Get
                Return ResourceManager.GetString("sz02806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02807() As String
            Get
                Return ResourceManager.GetString("sz02807", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02808() As String
            Get
                Return ResourceManager.GetString("sz02808", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02809() As String
            Get
                Return ResourceManager.GetString("sz02809", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02810() As String
            Get
                Return ResourceManager.GetString("sz02810", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02811() As String
            Get
                Return ResourceManager.GetString("sz02811", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02812() As String
            Get
                Return ResourceManager.GetString("sz02812", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02813() As String
            Get
                Return ResourceManager.GetString("sz02813", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02814() As String
            Get
                Return ResourceManager.GetString("sz02814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02815() As String
            Get
                Return ResourceManager.GetString("sz02815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02816() As String
            Get
                Return ResourceManager.GetString("sz02816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02817() As String
            Get
                Return ResourceManager.GetString("sz02817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02818() As String
            Get
                Return ResourceManager.GetString("sz02818", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02819() As String
            Get
                Return ResourceManager.GetString("sz02819", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02820() As String
            Get
                Return ResourceManager.GetString("sz02820", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02821() As String
            Get
                Return ResourceManager.GetString("sz02821", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02822() As String
            Get
                Return ResourceManager.GetString("sz02822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02823() As String
            Get
                Return ResourceManager.GetString("sz02823", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02824() As String
            Get
                Return ResourceManager.GetString("sz02824", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02825() As String
            Get
                Return ResourceManager.GetString("sz02825", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02826() As String
            Get
                Return ResourceManager.GetString("sz02826", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02827() As String
            Get
                Return ResourceManager.GetString("sz02827", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02828() As String
            Get
                Return ResourceManager.GetString("sz02828", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02829() As String
            Get
                Return ResourceManager.GetString("sz02829", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02830() As String
            Get
                Return ResourceManager.GetString("sz02830", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02831() As String
            Get
                Return ResourceManager.GetString("sz02831", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02832() As String
            Get
                Return ResourceManager.GetString("sz02832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02833() As String
            Get
                Return ResourceManager.GetString("sz02833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02834() As String
            Get
                Return ResourceManager.GetString("sz02834", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02835() As String
            Get
                Return ResourceManager.GetString("sz02835", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02836() As String
            Get
                Return ResourceManager.GetString("sz02836", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02837() As String
            Get
                Return ResourceManager.GetString("sz02837", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02838() As String
            Get
                Return ResourceManager.GetString("sz02838", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02839() As String
            Get
                Return ResourceManager.GetString("sz02839", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02840() As String
            Get
                Return ResourceManager.GetString("sz02840", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02841() As String
            Get
                Return ResourceManager.GetString("sz02841", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02842() As String
            Get
                Return ResourceManager.GetString("sz02842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02843() As String
            Get
                Return ResourceManager.GetString("sz02843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02844() As String
            Get
                Return ResourceManager.GetString("sz02844", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02845() As String
            Get
                Return ResourceManager.GetString("sz02845", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02849() As String
            Get
                Return ResourceManager.GetString("sz02849", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02850() As String
            Get
                Return ResourceManager.GetString("sz02850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02851() As String
            Get
                Return ResourceManager.GetString("sz02851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02852() As String
            Get
                Return ResourceManager.GetString("sz02852", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02853() As String
            Get
                Return ResourceManager.GetString("sz02853", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02854() As String
            Get
                Return ResourceManager.GetString("sz02854", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02855() As String
            Get
                Return ResourceManager.GetString("sz02855", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02856() As String
            Get
                Return ResourceManager.GetString("sz02856", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02857() As String
            Get
                Return ResourceManager.GetString("sz02857", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02858() As String
            Get
                Return ResourceManager.GetString("sz02858", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02859() As String
            Get
                Return ResourceManager.GetString("sz02859", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02860() As String
            Get
                Return ResourceManager.GetString("sz02860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02861() As String
            Get
                Return ResourceManager.GetString("sz02861", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02862() As String
            Get
                Return ResourceManager.GetString("sz02862", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02863() As String
            Get
                Return ResourceManager.GetString("sz02863", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02864() As String
            Get
                Return ResourceManager.GetString("sz02864", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02865() As String
            Get
                Return ResourceManager.GetString("sz02865", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02866() As String
            Get
                Return ResourceManager.GetString("sz02866", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02867() As String
            Get
                Return ResourceManager.GetString("sz02867", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02868() As String
            Get
                Return ResourceManager.GetString("sz02868", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02869() As String
            Get
                Return ResourceManager.GetString("sz02869", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02870() As String
            Get
                Return ResourceManager.GetString("sz02870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02871() As String
            Get
                Return ResourceManager.GetString("sz02871", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02872() As String
            Get
                Return ResourceManager.GetString("sz02872", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02873() As String
            Get
                Return ResourceManager.GetString("sz02873", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02874() As String
            Get
                Return ResourceManager.GetString("sz02874", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02875() As String
            Get
                Return ResourceManager.GetString("sz02875", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02876() As String
            Get
                Return ResourceManager.GetString("sz02876", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02877() As String
            Get
                Return ResourceManager.GetString("sz02877", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02878() As String
            Get
                Return ResourceManager.GetString("sz02878", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02879() As String
            Get
                Return ResourceManager.GetString("sz02879", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02880() As String
            Get
                Return ResourceManager.GetString("sz02880", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02881() As String
            Get
                Return ResourceManager.GetString("sz02881", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02882() As String
            Get
                Return ResourceManager.GetString("sz02882", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02883() As String
            Get
                Return ResourceManager.GetString("sz02883", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02884() As String
            Get
                Return ResourceManager.GetString("sz02884", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02885() As String
            Get
                Return ResourceManager.GetString("sz02885", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02886() As String
            Get
                Return ResourceManager.GetString("sz02886", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02887() As String
            Get
                Return ResourceManager.GetString("sz02887", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02888() As String
            Get
                Return ResourceManager.GetString("sz02888", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02889() As String
            Get
                Return ResourceManager.GetString("sz02889", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02890() As String
            Get
                Return ResourceManager.GetString("sz02890", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02891() As String
            Get
                Return ResourceManager.GetString("sz02891", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02892() As String
            Get
                Return ResourceManager.GetString("sz02892", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02897() As String
            Get
                Return ResourceManager.GetString("sz02897", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02898() As String
            Get
                Return ResourceManager.GetString("sz02898", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
