Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz02197() As String
            Get
                Return ResourceManager.GetString("sz02197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02198() As String
            Get
                Return ResourceManager.GetString("sz02198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02199() As String
            Get
                Return ResourceManager.GetString("sz02199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02200() As String
            Get
                Return ResourceManager.GetString("sz02200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02201() As String
            Get
                Return ResourceManager.GetString("sz02201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02202() As String
            Get
                Return ResourceManager.GetString("sz02202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02203() As String
            Get
                Return ResourceManager.GetString("sz02203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02204() As String
            Get
                Return ResourceManager.GetString("sz02204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02205() As String
            Get
                Return ResourceManager.GetString("sz02205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02206() As String
            Get
                Return ResourceManager.GetString("sz02206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02207() As String
            Get
                Return ResourceManager.GetString("sz02207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02208() As String
            Get
                Return ResourceManager.GetString("sz02208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02209() As String
            Get
                Return ResourceManager.GetString("sz02209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02210() As String
            Get
                Return ResourceManager.GetString("sz02210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02211() As String
            Get
                Return ResourceManager.GetString("sz02211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02212() As String
            Get
                Return ResourceManager.GetString("sz02212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02213() As String
            Get
                Return ResourceManager.GetString("sz02213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02214() As String
            Get
                Return ResourceManager.GetString("sz02214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02215() As String
            Get
                Return ResourceManager.GetString("sz02215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02216() As String
            Get
                Return ResourceManager.GetString("sz02216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02217() As String
            Get
                Return ResourceManager.GetString("sz02217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02218() As String
            Get
                Return ResourceManager.GetString("sz02218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02219() As String
            Get
                Return ResourceManager.GetString("sz02219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02220() As String
            Get
                Return ResourceManager.GetString("sz02220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02221() As String
            Get
                Return ResourceManager.GetString("sz02221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02222() As String
            Get
                Return ResourceManager.GetString("sz02222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02223() As String
            Get
                Return ResourceManager.GetString("sz02223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02224() As String
            Get
                Return ResourceManager.GetString("sz02224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02225() As String
            Get
                Return ResourceManager.GetString("sz02225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02226() As String
            Get
                Return ResourceManager.GetString("sz02226", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02227() As String
            Get
                Return ResourceManager.GetString("sz02227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02228() As String
            Get
                Return ResourceManager.GetString("sz02228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02229() As String
            Get
                Return ResourceManager.GetString("sz02229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02230() As String
            Get
                Return ResourceManager.GetString("sz02230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02231() As String
            Get
                Return ResourceManager.GetString("sz02231", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02232() As String
            Get
                Return ResourceManager.GetString("sz02232", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02233() As String
            Get
                Return ResourceManager.GetString("sz02233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02234() As String
            Get
                Return ResourceManager.GetString("sz02234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02235() As String
            Get
                Return ResourceManager.GetString("sz02235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02236() As String
            Get
                Return ResourceManager.GetString("sz02236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02237() As String
            Get
                Return ResourceManager.GetString("sz02237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02238() As String
            Get
                Return ResourceManager.GetString("sz02238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02239() As String
            Get
                Return ResourceManager.GetString("sz02239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02240() As String
            Get
                Return ResourceManager.GetString("sz02240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02241() As String
            Get
                Return ResourceManager.GetString("sz02241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02242() As String
            Get
                Return ResourceManager.GetString("sz02242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02243() As String
            Get
                Return ResourceManager.GetString("sz02243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02244() As String
            Get
                Return ResourceManager.GetString("sz02244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02245() As String
            Get
                Return ResourceManager.GetString("sz02245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02246() As String
            Get
                Return ResourceManager.GetString("sz02246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02247() As String
            Get
                Return ResourceManager.GetString("sz02247", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02248() As String
            Get
                Return ResourceManager.GetString("sz02248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02249() As String
            Get
                Return ResourceManager.GetString("sz02249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02250() As String
            Get
                Return ResourceManager.GetString("sz02250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02251() As String
            Get
                Return ResourceManager.GetString("sz02251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02252() As String
            Get
                Return ResourceManager.GetString("sz02252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02253() As String
            Get
                Return ResourceManager.GetString("sz02253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02254() As String
            Get
                Return ResourceManager.GetString("sz02254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02255() As String
            Get
                Return ResourceManager.GetString("sz02255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02256() As String
            Get
                Return ResourceManager.GetString("sz02256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02257() As String
            Get
                Return ResourceManager.GetString("sz02257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02258() As String
            Get
                Return ResourceManager.GetString("sz02258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02259() As String
            Get
                Return ResourceManager.GetString("sz02259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02260() As String
            Get
                Return ResourceManager.GetString("sz02260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02261() As String
            Get
                Return ResourceManager.GetString("sz02261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02262() As String
            Get
                Return ResourceManager.GetString("sz02262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02263() As String
            Get
                Return ResourceManager.GetString("sz02263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02264() As String
            Get
                Return ResourceManager.GetString("sz02264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02265() As String
            Get
                Return ResourceManager.GetString("sz02265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02266() As String
            Get
                Return ResourceManager.GetString("sz02266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02267() As String
            Get
                Return ResourceManager.GetString("sz02267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02268() As String
            Get
                Return ResourceManager.GetString("sz02268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02269() As String
            Get
                Return ResourceManager.GetString("sz02269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02270() As String
            Get
                Return ResourceManager.GetString("sz02270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02271() As String
            Get
                Return ResourceManager.GetString("sz02271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02272() As String
            Get
                Return ResourceManager.GetString("sz02272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02273() As String
            Get
                Return ResourceManager.GetString("sz02273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02274() As String
            Get
                Return ResourceManager.GetString("sz02274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02275() As String
            Get
                Return ResourceManager.GetString("sz02275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02276() As String
            Get
                Return ResourceManager.GetString("sz02276", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02277() As String
            Get
                Return ResourceManager.GetString("sz02277", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02278() As String
            Get
                Return ResourceManager.GetString("sz02278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02279() As String
            Get
                Return ResourceManager.GetString("sz02279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02280() As String
            Get
                Return ResourceManager.GetString("sz02280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02281() As String
            Get
                Return ResourceManager.GetString("sz02281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02282() As String
            Get
                Return ResourceManager.GetString("sz02282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02283() As String
            Get
                Return ResourceManager.GetString("sz02283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02284() As String
            Get
                Return ResourceManager.GetString("sz02284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02285() As String
            Get
                Return ResourceManager.GetString("sz02285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02286() As String
            Get
                Return ResourceManager.GetString("sz02286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02287() As String
            Get
                Return ResourceManager.GetString("sz02287", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02288() As String
            Get
                Return ResourceManager.GetString("sz02288", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02289() As String
            Get
                Return ResourceManager.GetString("sz02289", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02290() As String
            Get
                Return ResourceManager.GetString("sz02290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02291() As String
            Get
                Return ResourceManager.GetString("sz02291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02292() As String
            Get
                Return ResourceManager.GetString("sz02292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02293() As String
            Get
                Return ResourceManager.GetString("sz02293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02294() As String
            Get
                Return ResourceManager.GetString("sz02294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02295() As String
            Get
                Return ResourceManager.GetString("sz02295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02296() As String
            Get
                Return ResourceManager.GetString("sz02296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02297() As String
            Get
                Return ResourceManager.GetString("sz02297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02298() As String
            Get
                Return ResourceManager.GetString("sz02298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02299() As String
            Get
                Return ResourceManager.GetString("sz02299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02300() As String
            Get
                Return ResourceManager.GetString("sz02300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02301() As String
            Get
                Return ResourceManager.GetString("sz02301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02302() As String
            Get
                Return ResourceManager.GetString("sz02302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02303() As String
            Get
                Return ResourceManager.GetString("sz02303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02304() As String
            Get
                Return ResourceManager.GetString("sz02304", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02305() As String
            Get
                Return ResourceManager.GetString("sz02305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02306() As String
            Get
                Return ResourceManager.GetString("sz02306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02307() As String
            Get
                Return ResourceManager.GetString("sz02307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02308() As String
            Get
                Return ResourceManager.GetString("sz02308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02309() As String
            Get
                Return ResourceManager.GetString("sz02309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02310() As String
            Get
                Return ResourceManager.GetString("sz02310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02311() As String
            Get
                Return ResourceManager.GetString("sz02311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02312() As String
            Get
                Return ResourceManager.GetString("sz02312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02313() As String
            Get
                Return ResourceManager.GetString("sz02313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02314() As String
            Get
                Return ResourceManager.GetString("sz02314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02315() As String
            Get
                Return ResourceManager.GetString("sz02315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02316() As String
            Get
                Return ResourceManager.GetString("sz02316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02317() As String
            Get
                Return ResourceManager.GetString("sz02317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02318() As String
            Get
                Return ResourceManager.GetString("sz02318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02319() As String
            Get
                Return ResourceManager.GetString("sz02319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02320() As String
            Get
                Return ResourceManager.GetString("sz02320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02321() As String
            Get
                Return ResourceManager.GetString("sz02321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02322() As String
            Get
                Return ResourceManager.GetString("sz02322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02323() As String
            Get
                Return ResourceManager.GetString("sz02323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02324() As String
            Get
                Return ResourceManager.GetString("sz02324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02325() As String
            Get
                Return ResourceManager.GetString("sz02325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02326() As String
            Get
                Return ResourceManager.GetString("sz02326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02327() As String
            Get
                Return ResourceManager.GetString("sz02327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02328() As String
            Get
                Return ResourceManager.GetString("sz02328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02329() As String
            Get
                Return ResourceManager.GetString("sz02329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02330() As String
            Get
                Return ResourceManager.GetString("sz02330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02331() As String
            Get
                Return ResourceManager.GetString("sz02331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02332() As String
            Get
                Return ResourceManager.GetString("sz02332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02333() As String
            Get
                Return ResourceManager.GetString("sz02333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02334() As String
            Get
                Return ResourceManager.GetString("sz02334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02335() As String
            Get
                Return ResourceManager.GetString("sz02335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02336() As String
            Get
                Return ResourceManager.GetString("sz02336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02337() As String
            Get
                Return ResourceManager.GetString("sz02337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02338() As String
            Get
                Return ResourceManager.GetString("sz02338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02339() As String
            Get
                Return ResourceManager.GetString("sz02339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02340() As String
            Get
                Return ResourceManager.GetString("sz02340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02341() As String
            Get
                Return ResourceManager.GetString("sz02341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02342() As String
            Get
                Return ResourceManager.GetString("sz02342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02343() As String
            Get
                Return ResourceManager.GetString("sz02343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02344() As String
            Get
                Return ResourceManager.GetString("sz02344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02345() As String
            Get
                Return ResourceManager.GetString("sz02345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02346() As String
            Get
                Return ResourceManager.GetString("sz02346", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02347() As String
            Get
                Return ResourceManager.GetString("sz02347", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02348() As String
            Get
                Return ResourceManager.GetString("sz02348", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02349() As String
            Get
                Return ResourceManager.GetString("sz02349", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02350() As String
            Get
                Return ResourceManager.GetString("sz02350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02351() As String
            Get
                Return ResourceManager.GetString("sz02351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02352() As String
            Get
                Return ResourceManager.GetString("sz02352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02353() As String
            Get
                Return ResourceManager.GetString("sz02353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02354() As String
            Get
                Return ResourceManager.GetString("sz02354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02355() As String
            Get
                Return ResourceManager.GetString("sz02355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02356() As String
            Get
                Return ResourceManager.GetString("sz02356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02357() As String
            Get
                Return ResourceManager.GetString("sz02357", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02358() As String
            Get
                Return ResourceManager.GetString("sz02358", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02359() As String
            Get
                Return ResourceManager.GetString("sz02359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02360() As String
            Get
                Return ResourceManager.GetString("sz02360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02361() As String
            Get
                Return ResourceManager.GetString("sz02361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02362() As String
            Get
                Return ResourceManager.GetString("sz02362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02363() As String
            Get
                Return ResourceManager.GetString("sz02363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02364() As String
            Get
                Return ResourceManager.GetString("sz02364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02365() As String
            Get
                Return ResourceManager.GetString("sz02365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02366() As String
            Get
                Return ResourceManager.GetString("sz02366", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02367() As String
            Get
                Return ResourceManager.GetString("sz02367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02368() As String
            Get
                Return ResourceManager.GetString("sz02368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02369() As String
            Get
                Return ResourceManager.GetString("sz02369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02370() As String
            Get
                Return ResourceManager.GetString("sz02370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02371() As String
            Get
                Return ResourceManager.GetString("sz02371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02372() As String
            Get
                Return ResourceManager.GetString("sz02372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02373() As String
            Get
                Return ResourceManager.GetString("sz02373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02374() As String
            Get
                Return ResourceManager.GetString("sz02374", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02375() As String
            Get
                Return ResourceManager.GetString("sz02375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02376() As String
            Get
                Return ResourceManager.GetString("sz02376", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02377() As String
            Get
                Return ResourceManager.GetString("sz02377", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02378() As String
            Get
                Return ResourceManager.GetString("sz02378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02379() As String
            Get
                Return ResourceManager.GetString("sz02379", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02380() As String
            Get
                Return ResourceManager.GetString("sz02380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02381() As String
            Get
                Return ResourceManager.GetString("sz02381", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02382() As String
            Get
                Return ResourceManager.GetString("sz02382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02383() As String
            Get
                Return ResourceManager.GetString("sz02383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02384() As String
            Get
                Return ResourceManager.GetString("sz02384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02385() As String
            Get
                Return ResourceManager.GetString("sz02385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02386() As String
            Get
                Return ResourceManager.GetString("sz02386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02387() As String
            Get
                Return ResourceManager.GetString("sz02387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02388() As String
            Get
                Return ResourceManager.GetString("sz02388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02389() As String
            Get
                Return ResourceManager.GetString("sz02389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02390() As String
            Get
                Return ResourceManager.GetString("sz02390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02391() As String
            Get
                Return ResourceManager.GetString("sz02391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02392() As String
            Get
                Return ResourceManager.GetString("sz02392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02393() As String
            Get
                Return ResourceManager.GetString("sz02393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02394() As String
            Get
                Return ResourceManager.GetString("sz02394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02395() As String
            Get
                Return ResourceManager.GetString("sz02395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02396() As String
            Get
                Return ResourceManager.GetString("sz02396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02397() As String
            Get
                Return ResourceManager.GetString("sz02397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02398() As String
            Get
                Return ResourceManager.GetString("sz02398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02399() As String
            Get
                Return ResourceManager.GetString("sz02399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02400() As String
            Get
                Return ResourceManager.GetString("sz02400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02401() As String
            Get
                Return ResourceManager.GetString("sz02401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02402() As String
            Get
                Return ResourceManager.GetString("sz02402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02403() As String
            Get
                Return ResourceManager.GetString("sz02403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02404() As String
            Get
                Return ResourceManager.GetString("sz02404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02405() As String
            Get
                Return ResourceManager.GetString("sz02405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02406() As String
            Get
                Return ResourceManager.GetString("sz02406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02407() As String
            Get
                Return ResourceManager.GetString("sz02407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02408() As String
            Get
                Return ResourceManager.GetString("sz02408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02409() As String
            Get
                Return ResourceManager.GetString("sz02409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02417() As String
            Get
                Return ResourceManager.GetString("sz02417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02418() As String
            Get
                Return ResourceManager.GetString("sz02418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02419() As String
            Get
                Return ResourceManager.GetString("sz02419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02433() As String
            Get
                Return ResourceManager.GetString("sz02433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02434() As String
            Get
                Return ResourceManager.GetString("sz02434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02435() As String
            Get
                Return ResourceManager.GetString("sz02435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02436() As String
            Get
                Return ResourceManager.GetString("sz02436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02437() As String
            Get
                Return ResourceManager.GetString("sz02437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02438() As String
            Get
                Return ResourceManager.GetString("sz02438", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02439() As String
            Get
                Return ResourceManager.GetString("sz02439", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02440() As String
            Get
                Return ResourceManager.GetString("sz02440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02441() As String
            Get
                Return ResourceManager.GetString("sz02441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02442() As String
            Get
                Return ResourceManager.GetString("sz02442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02443() As String
            Get
                Return ResourceManager.GetString("sz02443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02444() As String
            Get
                Return ResourceManager.GetString("sz02444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02445() As String
            Get
                Return ResourceManager.GetString("sz02445", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02446() As String
            Get
                Return ResourceManager.GetString("sz02446", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02447() As String
            Get
                Return ResourceManager.GetString("sz02447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02448() As String
            Get
                Return ResourceManager.GetString("sz02448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02449() As String
            Get
                Return ResourceManager.GetString("sz02449", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02450() As String
            Get
                Return ResourceManager.GetString("sz02450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02451() As String
            Get
                Return ResourceManager.GetString("sz02451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02452() As String
            Get
                Return ResourceManager.GetString("sz02452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02453() As String
            Get
                Return ResourceManager.GetString("sz02453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02454() As String
            Get
                Return ResourceManager.GetString("sz02454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02455() As String
            Get
                Return ResourceManager.GetString("sz02455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02456() As String
            Get
                Return ResourceManager.GetString("sz02456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02457() As String
            Get
                Return ResourceManager.GetString("sz02457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02458() As String
            Get
                Return ResourceManager.GetString("sz02458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02459() As String
            Get
                Return ResourceManager.GetString("sz02459", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02460() As String
            Get
                Return ResourceManager.GetString("sz02460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02461() As String
            Get
                Return ResourceManager.GetString("sz02461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02462() As String
            Get
                Return ResourceManager.GetString("sz02462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02463() As String
            Get
                Return ResourceManager.GetString("sz02463", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02464() As String
            Get
                Return ResourceManager.GetString("sz02464", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02465() As String
            Get
                Return ResourceManager.GetString("sz02465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02466() As String
            Get
                Return ResourceManager.GetString("sz02466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02467() As String
            Get
                Return ResourceManager.GetString("sz02467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02468() As String
            Get
                Return ResourceManager.GetString("sz02468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02469() As String
            Get
                Return ResourceManager.GetString("sz02469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02470() As String
            Get
                Return ResourceManager.GetString("sz02470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02471() As String
            Get
                Return ResourceManager.GetString("sz02471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02472() As String
            Get
                Return ResourceManager.GetString("sz02472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02473() As String
            Get
                Return ResourceManager.GetString("sz02473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02474() As String
            Get
                Return ResourceManager.GetString("sz02474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02475() As String
            Get
                Return ResourceManager.GetString("sz02475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02476() As String
            Get
                Return ResourceManager.GetString("sz02476", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02477() As String
            Get
                Return ResourceManager.GetString("sz02477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02478() As String
            Get
                Return ResourceManager.GetString("sz02478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02479() As String
            Get
                Return ResourceManager.GetString("sz02479", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02480() As String
            Get
                Return ResourceManager.GetString("sz02480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02481() As String
            Get
                Return ResourceManager.GetString("sz02481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02482() As String
            Get
                Return ResourceManager.GetString("sz02482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02483() As String
            Get
                Return ResourceManager.GetString("sz02483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02484() As String
            Get
                Return ResourceManager.GetString("sz02484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02485() As String
            Get
                Return ResourceManager.GetString("sz02485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02486() As String
            Get
                Return ResourceManager.GetString("sz02486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02487() As String
            Get
                Return ResourceManager.GetString("sz02487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02488() As String
            Get
                Return ResourceManager.GetString("sz02488", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02489() As String
            Get
                Return ResourceManager.GetString("sz02489", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
