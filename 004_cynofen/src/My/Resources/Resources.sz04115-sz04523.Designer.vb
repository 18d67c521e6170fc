Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz04115() As String
            Get
                Return ResourceManager.GetString("sz04115", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04116() As String
            Get
                Return ResourceManager.GetString("sz04116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04117() As String
            Get
                Return ResourceManager.GetString("sz04117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04118() As String
            Get
                Return ResourceManager.GetString("sz04118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04119() As String
            Get
                Return ResourceManager.GetString("sz04119", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04120() As String
            Get
                Return ResourceManager.GetString("sz04120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04121() As String
            Get
                Return ResourceManager.GetString("sz04121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04122() As String
            Get
                Return ResourceManager.GetString("sz04122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04123() As String
            Get
                Return ResourceManager.GetString("sz04123", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04124() As String
            Get
                Return ResourceManager.GetString("sz04124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04125() As String
            Get
                Return ResourceManager.GetString("sz04125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04126() As String
            Get
                Return ResourceManager.GetString("sz04126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04127() As String
            Get
                Return ResourceManager.GetString("sz04127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04128() As String
            Get
                Return ResourceManager.GetString("sz04128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04129() As String
            Get
                Return ResourceManager.GetString("sz04129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04161() As String
            Get
                Return ResourceManager.GetString("sz04161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04162() As String
            Get
                Return ResourceManager.GetString("sz04162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04163() As String
            Get
                Return ResourceManager.GetString("sz04163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04164() As String
            Get
                Return ResourceManager.GetString("sz04164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04165() As String
            Get
                Return ResourceManager.GetString("sz04165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04166() As String
            Get
                Return ResourceManager.GetString("sz04166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04167() As String
            Get
                Return ResourceManager.GetString("sz04167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04168() As String
            Get
                Return ResourceManager.GetString("sz04168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04169() As String
            Get
                Return ResourceManager.GetString("sz04169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04170() As String
            Get
                Return ResourceManager.GetString("sz04170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04171() As String
            Get
                Return ResourceManager.GetString("sz04171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04172() As String
            Get
                Return ResourceManager.GetString("sz04172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04173() As String
            Get
                Return ResourceManager.GetString("sz04173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04174() As String
            Get
                Return ResourceManager.GetString("sz04174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04175() As String
            Get
                Return ResourceManager.GetString("sz04175", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04176() As String
            Get
                Return ResourceManager.GetString("sz04176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04177() As String
            Get
                Return ResourceManager.GetString("sz04177", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04178() As String
            Get
                Return ResourceManager.GetString("sz04178", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04179() As String
            Get
                Return ResourceManager.GetString("sz04179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04180() As String
            Get
                Return ResourceManager.GetString("sz04180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04181() As String
            Get
                Return ResourceManager.GetString("sz04181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04182() As String
            Get
                Return ResourceManager.GetString("sz04182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04183() As String
            Get
                Return ResourceManager.GetString("sz04183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04184() As String
            Get
                Return ResourceManager.GetString("sz04184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04185() As String
            Get
                Return ResourceManager.GetString("sz04185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04186() As String
            Get
                Return ResourceManager.GetString("sz04186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04187() As String
            Get
                Return ResourceManager.GetString("sz04187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04188() As String
            Get
                Return ResourceManager.GetString("sz04188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04189() As String
            Get
                Return ResourceManager.GetString("sz04189", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04190() As String
            Get
                Return ResourceManager.GetString("sz04190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04191() As String
            Get
                Return ResourceManager.GetString("sz04191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04192() As String
            Get
                Return ResourceManager.GetString("sz04192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04193() As String
            Get
                Return ResourceManager.GetString("sz04193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04194() As String
            Get
                Return ResourceManager.GetString("sz04194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04195() As String
            Get
                Return ResourceManager.GetString("sz04195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04196() As String
            Get
                Return ResourceManager.GetString("sz04196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04197() As String
            Get
                Return ResourceManager.GetString("sz04197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04198() As String
            Get
                Return ResourceManager.GetString("sz04198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04199() As String
            Get
                Return ResourceManager.GetString("sz04199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04200() As String
            Get
                Return ResourceManager.GetString("sz04200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04201() As String
            Get
                Return ResourceManager.GetString("sz04201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04202() As String
            Get
                Return ResourceManager.GetString("sz04202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04209() As String
            Get
                Return ResourceManager.GetString("sz04209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04210() As String
            Get
                Return ResourceManager.GetString("sz04210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04211() As String
            Get
                Return ResourceManager.GetString("sz04211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04212() As String
            Get
                Return ResourceManager.GetString("sz04212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04213() As String
            Get
                Return ResourceManager.GetString("sz04213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04214() As String
            Get
                Return ResourceManager.GetString("sz04214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04215() As String
            Get
                Return ResourceManager.GetString("sz04215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04216() As String
            Get
                Return ResourceManager.GetString("sz04216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04217() As String
            Get
                Return ResourceManager.GetString("sz04217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04218() As String
            Get
                Return ResourceManager.GetString("sz04218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04219() As String
            Get
                Return ResourceManager.GetString("sz04219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04220() As String
            Get
                Return ResourceManager.GetString("sz04220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04221() As String
            Get
                Return ResourceManager.GetString("sz04221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04222() As String
            Get
                Return ResourceManager.GetString("sz04222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04223() As String
            Get
                Return ResourceManager.GetString("sz04223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04224() As String
            Get
                Return ResourceManager.GetString("sz04224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04225() As String
            Get
                Return ResourceManager.GetString("sz04225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04226() As String
            Get
                Return ResourceManager.GetString("sz04226", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04227() As String
            Get
                Return ResourceManager.GetString("sz04227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04228() As String
            Get
                Return ResourceManager.GetString("sz04228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04229() As String
            Get
                Return ResourceManager.GetString("sz04229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04230() As String
            Get
                Return ResourceManager.GetString("sz04230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04231() As String
            Get
                Return ResourceManager.GetString("sz04231", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04232() As String
            Get
                Return ResourceManager.GetString("sz04232", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04233() As String
            Get
                Return ResourceManager.GetString("sz04233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04234() As String
            Get
                Return ResourceManager.GetString("sz04234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04235() As String
            Get
                Return ResourceManager.GetString("sz04235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04236() As String
            Get
                Return ResourceManager.GetString("sz04236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04237() As String
            Get
                Return ResourceManager.GetString("sz04237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04238() As String
            Get
                Return ResourceManager.GetString("sz04238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04239() As String
            Get
                Return ResourceManager.GetString("sz04239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04240() As String
            Get
                Return ResourceManager.GetString("sz04240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04241() As String
            Get
                Return ResourceManager.GetString("sz04241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04242() As String
            Get
                Return ResourceManager.GetString("sz04242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04243() As String
            Get
                Return ResourceManager.GetString("sz04243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04244() As String
            Get
                Return ResourceManager.GetString("sz04244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04245() As String
            Get
                Return ResourceManager.GetString("sz04245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04289() As String
            Get
                Return ResourceManager.GetString("sz04289", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04305() As String
            Get
                Return ResourceManager.GetString("sz04305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04306() As String
            Get
                Return ResourceManager.GetString("sz04306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04307() As String
            Get
                Return ResourceManager.GetString("sz04307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04308() As String
            Get
                Return ResourceManager.GetString("sz04308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04309() As String
            Get
                Return ResourceManager.GetString("sz04309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04310() As String
            Get
                Return ResourceManager.GetString("sz04310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04311() As String
            Get
                Return ResourceManager.GetString("sz04311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04312() As String
            Get
                Return ResourceManager.GetString("sz04312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04313() As String
            Get
                Return ResourceManager.GetString("sz04313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04314() As String
            Get
                Return ResourceManager.GetString("sz04314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04315() As String
            Get
                Return ResourceManager.GetString("sz04315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04316() As String
            Get
                Return ResourceManager.GetString("sz04316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04317() As String
            Get
                Return ResourceManager.GetString("sz04317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04318() As String
            Get
                Return ResourceManager.GetString("sz04318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04319() As String
            Get
                Return ResourceManager.GetString("sz04319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04320() As String
            Get
                Return ResourceManager.GetString("sz04320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04321() As String
            Get
                Return ResourceManager.GetString("sz04321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04322() As String
            Get
                Return ResourceManager.GetString("sz04322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04323() As String
            Get
                Return ResourceManager.GetString("sz04323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04324() As String
            Get
                Return ResourceManager.GetString("sz04324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04325() As String
            Get
                Return ResourceManager.GetString("sz04325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04326() As String
            Get
                Return ResourceManager.GetString("sz04326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04327() As String
            Get
                Return ResourceManager.GetString("sz04327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04328() As String
            Get
                Return ResourceManager.GetString("sz04328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04329() As String
            Get
                Return ResourceManager.GetString("sz04329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04330() As String
            Get
                Return ResourceManager.GetString("sz04330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04331() As String
            Get
                Return ResourceManager.GetString("sz04331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04332() As String
            Get
                Return ResourceManager.GetString("sz04332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04333() As String
            Get
                Return ResourceManager.GetString("sz04333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04334() As String
            Get
                Return ResourceManager.GetString("sz04334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04335() As String
            Get
                Return ResourceManager.GetString("sz04335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04336() As String
            Get
                Return ResourceManager.GetString("sz04336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04337() As String
            Get
                Return ResourceManager.GetString("sz04337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04338() As String
            Get
                Return ResourceManager.GetString("sz04338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04339() As String
            Get
                Return ResourceManager.GetString("sz04339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04340() As String
            Get
                Return ResourceManager.GetString("sz04340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04369() As String
            Get
                Return ResourceManager.GetString("sz04369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04370() As String
            Get
                Return ResourceManager.GetString("sz04370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04371() As String
            Get
                Return ResourceManager.GetString("sz04371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04372() As String
            Get
                Return ResourceManager.GetString("sz04372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04373() As String
            Get
                Return ResourceManager.GetString("sz04373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04385() As String
            Get
                Return ResourceManager.GetString("sz04385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04386() As String
            Get
                Return ResourceManager.GetString("sz04386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04387() As String
            Get
                Return ResourceManager.GetString("sz04387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04388() As String
            Get
                Return ResourceManager.GetString("sz04388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04390() As String
            Get
                Return ResourceManager.GetString("sz04390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04391() As String
            Get
                Return ResourceManager.GetString("sz04391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04392() As String
            Get
                Return ResourceManager.GetString("sz04392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04393() As String
            Get
                Return ResourceManager.GetString("sz04393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04394() As String
            Get
                Return ResourceManager.GetString("sz04394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04395() As String
            Get
                Return ResourceManager.GetString("sz04395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04396() As String
            Get
                Return ResourceManager.GetString("sz04396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04397() As String
            Get
                Return ResourceManager.GetString("sz04397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04398() As String
            Get
                Return ResourceManager.GetString("sz04398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04399() As String
            Get
                Return ResourceManager.GetString("sz04399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04400() As String
            Get
                Return ResourceManager.GetString("sz04400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04401() As String
            Get
                Return ResourceManager.GetString("sz04401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04402() As String
            Get
                Return ResourceManager.GetString("sz04402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04403() As String
            Get
                Return ResourceManager.GetString("sz04403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04404() As String
            Get
                Return ResourceManager.GetString("sz04404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04405() As String
            Get
                Return ResourceManager.GetString("sz04405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04406() As String
            Get
                Return ResourceManager.GetString("sz04406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04407() As String
            Get
                Return ResourceManager.GetString("sz04407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04408() As String
            Get
                Return ResourceManager.GetString("sz04408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04409() As String
            Get
                Return ResourceManager.GetString("sz04409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04410() As String
            Get
                Return ResourceManager.GetString("sz04410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04411() As String
            Get
                Return ResourceManager.GetString("sz04411", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04412() As String
            Get
                Return ResourceManager.GetString("sz04412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04413() As String
            Get
                Return ResourceManager.GetString("sz04413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04414() As String
            Get
                Return ResourceManager.GetString("sz04414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04415() As String
            Get
                Return ResourceManager.GetString("sz04415", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04416() As String
            Get
                Return ResourceManager.GetString("sz04416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04417() As String
            Get
                Return ResourceManager.GetString("sz04417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04418() As String
            Get
                Return ResourceManager.GetString("sz04418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04419() As String
            Get
                Return ResourceManager.GetString("sz04419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04420() As String
            Get
                Return ResourceManager.GetString("sz04420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04421() As String
            Get
                Return ResourceManager.GetString("sz04421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04422() As String
            Get
                Return ResourceManager.GetString("sz04422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04423() As String
            Get
                Return ResourceManager.GetString("sz04423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04424() As String
            Get
                Return ResourceManager.GetString("sz04424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04425() As String
            Get
                Return ResourceManager.GetString("sz04425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04426() As String
            Get
                Return ResourceManager.GetString("sz04426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04427() As String
            Get
                Return ResourceManager.GetString("sz04427", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04428() As String
            Get
                Return ResourceManager.GetString("sz04428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04429() As String
            Get
                Return ResourceManager.GetString("sz04429", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04430() As String
            Get
                Return ResourceManager.GetString("sz04430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04431() As String
            Get
                Return ResourceManager.GetString("sz04431", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04432() As String
            Get
                Return ResourceManager.GetString("sz04432", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04433() As String
            Get
                Return ResourceManager.GetString("sz04433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04434() As String
            Get
                Return ResourceManager.GetString("sz04434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04435() As String
            Get
                Return ResourceManager.GetString("sz04435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04436() As String
            Get
                Return ResourceManager.GetString("sz04436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04437() As String
            Get
                Return ResourceManager.GetString("sz04437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04438() As String
            Get
                Return ResourceManager.GetString("sz04438", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04439() As String
            Get
                Return ResourceManager.GetString("sz04439", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04440() As String
            Get
                Return ResourceManager.GetString("sz04440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04441() As String
            Get
                Return ResourceManager.GetString("sz04441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04442() As String
            Get
                Return ResourceManager.GetString("sz04442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04443() As String
            Get
                Return ResourceManager.GetString("sz04443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04444() As String
            Get
                Return ResourceManager.GetString("sz04444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04446() As String
            Get
                Return ResourceManager.GetString("sz04446", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04447() As String
            Get
                Return ResourceManager.GetString("sz04447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04448() As String
            Get
                Return ResourceManager.GetString("sz04448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04449() As String
            Get
                Return ResourceManager.GetString("sz04449", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04450() As String
            Get
                Return ResourceManager.GetString("sz04450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04451() As String
            Get
                Return ResourceManager.GetString("sz04451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04452() As String
            Get
                Return ResourceManager.GetString("sz04452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04453() As String
            Get
                Return ResourceManager.GetString("sz04453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04454() As String
            Get
                Return ResourceManager.GetString("sz04454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04455() As String
            Get
                Return ResourceManager.GetString("sz04455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04456() As String
            Get
                Return ResourceManager.GetString("sz04456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04457() As String
            Get
                Return ResourceManager.GetString("sz04457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04458() As String
            Get
                Return ResourceManager.GetString("sz04458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04459() As String
            Get
                Return ResourceManager.GetString("sz04459", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04460() As String
            Get
                Return ResourceManager.GetString("sz04460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04461() As String
            Get
                Return ResourceManager.GetString("sz04461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04462() As String
            Get
                Return ResourceManager.GetString("sz04462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04463() As String
            Get
                Return ResourceManager.GetString("sz04463", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04464() As String
            Get
                Return ResourceManager.GetString("sz04464", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04465() As String
            Get
                Return ResourceManager.GetString("sz04465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04466() As String
            Get
                Return ResourceManager.GetString("sz04466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04467() As String
            Get
                Return ResourceManager.GetString("sz04467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04468() As String
            Get
                Return ResourceManager.GetString("sz04468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04469() As String
            Get
                Return ResourceManager.GetString("sz04469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04470() As String
            Get
                Return ResourceManager.GetString("sz04470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04471() As String
            Get
                Return ResourceManager.GetString("sz04471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04472() As String
            Get
                Return ResourceManager.GetString("sz04472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04473() As String
            Get
                Return ResourceManager.GetString("sz04473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04474() As String
            Get
                Return ResourceManager.GetString("sz04474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04475() As String
            Get
                Return ResourceManager.GetString("sz04475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04476() As String
            Get
                Return ResourceManager.GetString("sz04476", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04477() As String
            Get
                Return ResourceManager.GetString("sz04477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04478() As String
            Get
                Return ResourceManager.GetString("sz04478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04479() As String
            Get
                Return ResourceManager.GetString("sz04479", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04480() As String
            Get
                Return ResourceManager.GetString("sz04480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04481() As String
            Get
                Return ResourceManager.GetString("sz04481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04482() As String
            Get
                Return ResourceManager.GetString("sz04482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04483() As String
            Get
                Return ResourceManager.GetString("sz04483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04484() As String
            Get
                Return ResourceManager.GetString("sz04484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04485() As String
            Get
                Return ResourceManager.GetString("sz04485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04486() As String
            Get
                Return ResourceManager.GetString("sz04486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04487() As String
            Get
                Return ResourceManager.GetString("sz04487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04488() As String
            Get
                Return ResourceManager.GetString("sz04488", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04489() As String
            Get
                Return ResourceManager.GetString("sz04489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04490() As String
            Get
                Return ResourceManager.GetString("sz04490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04491() As String
            Get
                Return ResourceManager.GetString("sz04491", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04492() As String
            Get
                Return ResourceManager.GetString("sz04492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04493() As String
            Get
                Return ResourceManager.GetString("sz04493", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04494() As String
            Get
                Return ResourceManager.GetString("sz04494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04495() As String
            Get
                Return ResourceManager.GetString("sz04495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04496() As String
            Get
                Return ResourceManager.GetString("sz04496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04497() As String
            Get
                Return ResourceManager.GetString("sz04497", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04498() As String
            Get
                Return ResourceManager.GetString("sz04498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04499() As String
            Get
                Return ResourceManager.GetString("sz04499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04500() As String
            Get
                Return ResourceManager.GetString("sz04500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04501() As String
            Get
                Return ResourceManager.GetString("sz04501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04502() As String
            Get
                Return ResourceManager.GetString("sz04502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04503() As String
            Get
                Return ResourceManager.GetString("sz04503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04504() As String
            Get
                Return ResourceManager.GetString("sz04504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04505() As String
            Get
                Return ResourceManager.GetString("sz04505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04506() As String
            Get
                Return ResourceManager.GetString("sz04506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04507() As String
            Get
                Return ResourceManager.GetString("sz04507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04508() As String
            Get
                Return ResourceManager.GetString("sz04508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04509() As String
            Get
                Return ResourceManager.GetString("sz04509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04510() As String
            Get
                Return ResourceManager.GetString("sz04510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04511() As String
            Get
                Return ResourceManager.GetString("sz04511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04512() As String
            Get
                Return ResourceManager.GetString("sz04512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04513() As String
            Get
                Return ResourceManager.GetString("sz04513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04514() As String
            Get
                Return ResourceManager.GetString("sz04514", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04515() As String
            Get
                Return ResourceManager.GetString("sz04515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04516() As String
            Get
                Return ResourceManager.GetString("sz04516", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04517() As String
            Get
                Return ResourceManager.GetString("sz04517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04518() As String
            Get
                Return ResourceManager.GetString("sz04518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04519() As String
            Get
                Return ResourceManager.GetString("sz04519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04520() As String
            Get
                Return ResourceManager.GetString("sz04520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04521() As String
            Get
                Return ResourceManager.GetString("sz04521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04522() As String
            Get
                Return ResourceManager.GetString("sz04522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04523() As String
            Get
                Return ResourceManager.GetString("sz04523", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
