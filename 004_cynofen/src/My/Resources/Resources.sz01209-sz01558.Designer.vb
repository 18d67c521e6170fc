Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz01209() As String
            Get
                Return ResourceManager.GetString("sz01209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01210() As String
            Get
                Return ResourceManager.GetString("sz01210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01211() As String
            Get
                Return ResourceManager.GetString("sz01211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01212() As String
            Get
                Return ResourceManager.GetString("sz01212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01213() As String
            Get
                Return ResourceManager.GetString("sz01213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01214() As String
            Get
                Return ResourceManager.GetString("sz01214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01215() As String
            Get
                Return ResourceManager.GetString("sz01215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01216() As String
            Get
                Return ResourceManager.GetString("sz01216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01217() As String
            Get
                Return ResourceManager.GetString("sz01217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01218() As String
            Get
                Return ResourceManager.GetString("sz01218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01219() As String
            Get
                Return ResourceManager.GetString("sz01219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01220() As String
            Get
                Return ResourceManager.GetString("sz01220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01221() As String
            Get
                Return ResourceManager.GetString("sz01221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01222() As String
            Get
                Return ResourceManager.GetString("sz01222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01223() As String
            Get
                Return ResourceManager.GetString("sz01223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01224() As String
            Get
                Return ResourceManager.GetString("sz01224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01225() As String
            Get
                Return ResourceManager.GetString("sz01225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01233() As String
            Get
                Return ResourceManager.GetString("sz01233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01234() As String
            Get
                Return ResourceManager.GetString("sz01234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01235() As String
            Get
                Return ResourceManager.GetString("sz01235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01236() As String
            Get
                Return ResourceManager.GetString("sz01236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01237() As String
            Get
                Return ResourceManager.GetString("sz01237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01238() As String
            Get
                Return ResourceManager.GetString("sz01238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01239() As String
            Get
                Return ResourceManager.GetString("sz01239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01240() As String
            Get
                Return ResourceManager.GetString("sz01240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01241() As String
            Get
                Return ResourceManager.GetString("sz01241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01242() As String
            Get
                Return ResourceManager.GetString("sz01242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01243() As String
            Get
                Return ResourceManager.GetString("sz01243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01244() As String
            Get
                Return ResourceManager.GetString("sz01244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01245() As String
            Get
                Return ResourceManager.GetString("sz01245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01246() As String
            Get
                Return ResourceManager.GetString("sz01246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01247() As String
            Get
                Return ResourceManager.GetString("sz01247", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01248() As String
            Get
                Return ResourceManager.GetString("sz01248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01249() As String
            Get
                Return ResourceManager.GetString("sz01249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01250() As String
            Get
                Return ResourceManager.GetString("sz01250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01251() As String
            Get
                Return ResourceManager.GetString("sz01251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01252() As String
            Get
                Return ResourceManager.GetString("sz01252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01253() As String
            Get
                Return ResourceManager.GetString("sz01253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01254() As String
            Get
                Return ResourceManager.GetString("sz01254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01255() As String
            Get
                Return ResourceManager.GetString("sz01255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01256() As String
            Get
                Return ResourceManager.GetString("sz01256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01257() As String
            Get
                Return ResourceManager.GetString("sz01257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01258() As String
            Get
                Return ResourceManager.GetString("sz01258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01259() As String
            Get
                Return ResourceManager.GetString("sz01259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01260() As String
            Get
                Return ResourceManager.GetString("sz01260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01261() As String
            Get
                Return ResourceManager.GetString("sz01261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01262() As String
            Get
                Return ResourceManager.GetString("sz01262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01263() As String
            Get
                Return ResourceManager.GetString("sz01263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01264() As String
            Get
                Return ResourceManager.GetString("sz01264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01265() As String
            Get
                Return ResourceManager.GetString("sz01265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01266() As String
            Get
                Return ResourceManager.GetString("sz01266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01267() As String
            Get
                Return ResourceManager.GetString("sz01267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01268() As String
            Get
                Return ResourceManager.GetString("sz01268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01269() As String
            Get
                Return ResourceManager.GetString("sz01269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01270() As String
            Get
                Return ResourceManager.GetString("sz01270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01271() As String
            Get
                Return ResourceManager.GetString("sz01271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01272() As String
            Get
                Return ResourceManager.GetString("sz01272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01273() As String
            Get
                Return ResourceManager.GetString("sz01273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01274() As String
            Get
                Return ResourceManager.GetString("sz01274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01275() As String
            Get
                Return ResourceManager.GetString("sz01275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01276() As String
            Get
                Return ResourceManager.GetString("sz01276", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01277() As String
            Get
                Return ResourceManager.GetString("sz01277", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01281() As String
            Get
                Return ResourceManager.GetString("sz01281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01282() As String
            Get
                Return ResourceManager.GetString("sz01282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01283() As String
            Get
                Return ResourceManager.GetString("sz01283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01284() As String
            Get
                Return ResourceManager.GetString("sz01284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01285() As String
            Get
                Return ResourceManager.GetString("sz01285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01286() As String
            Get
                Return ResourceManager.GetString("sz01286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01297() As String
            Get
                Return ResourceManager.GetString("sz01297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01298() As String
            Get
                Return ResourceManager.GetString("sz01298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01299() As String
            Get
                Return ResourceManager.GetString("sz01299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01300() As String
            Get
                Return ResourceManager.GetString("sz01300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01301() As String
            Get
                Return ResourceManager.GetString("sz01301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01302() As String
            Get
                Return ResourceManager.GetString("sz01302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01303() As String
            Get
                Return ResourceManager.GetString("sz01303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01304() As String
            Get
                Return ResourceManager.GetString("sz01304", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01305() As String
            Get
                Return ResourceManager.GetString("sz01305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01306() As String
            Get
                Return ResourceManager.GetString("sz01306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01307() As String
            Get
                Return ResourceManager.GetString("sz01307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01308() As String
            Get
                Return ResourceManager.GetString("sz01308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01309() As String
            Get
                Return ResourceManager.GetString("sz01309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01310() As String
            Get
                Return ResourceManager.GetString("sz01310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01311() As String
            Get
                Return ResourceManager.GetString("sz01311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01312() As String
            Get
                Return ResourceManager.GetString("sz01312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01313() As String
            Get
                Return ResourceManager.GetString("sz01313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01314() As String
            Get
                Return ResourceManager.GetString("sz01314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01329() As String
            Get
                Return ResourceManager.GetString("sz01329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01330() As String
            Get
                Return ResourceManager.GetString("sz01330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01331() As String
            Get
                Return ResourceManager.GetString("sz01331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01332() As String
            Get
                Return ResourceManager.GetString("sz01332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01333() As String
            Get
                Return ResourceManager.GetString("sz01333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01334() As String
            Get
                Return ResourceManager.GetString("sz01334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01335() As String
            Get
                Return ResourceManager.GetString("sz01335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01336() As String
            Get
                Return ResourceManager.GetString("sz01336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01337() As String
            Get
                Return ResourceManager.GetString("sz01337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01338() As String
            Get
                Return ResourceManager.GetString("sz01338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01339() As String
            Get
                Return ResourceManager.GetString("sz01339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01340() As String
            Get
                Return ResourceManager.GetString("sz01340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01341() As String
            Get
                Return ResourceManager.GetString("sz01341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01342() As String
            Get
                Return ResourceManager.GetString("sz01342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01343() As String
            Get
                Return ResourceManager.GetString("sz01343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01344() As String
            Get
                Return ResourceManager.GetString("sz01344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01345() As String
            Get
                Return ResourceManager.GetString("sz01345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01346() As String
            Get
                Return ResourceManager.GetString("sz01346", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01347() As String
            Get
                Return ResourceManager.GetString("sz01347", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01348() As String
            Get
                Return ResourceManager.GetString("sz01348", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01349() As String
            Get
                Return ResourceManager.GetString("sz01349", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01350() As String
            Get
                Return ResourceManager.GetString("sz01350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01351() As String
            Get
                Return ResourceManager.GetString("sz01351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01352() As String
            Get
                Return ResourceManager.GetString("sz01352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01353() As String
            Get
                Return ResourceManager.GetString("sz01353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01354() As String
            Get
                Return ResourceManager.GetString("sz01354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01355() As String
            Get
                Return ResourceManager.GetString("sz01355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01356() As String
            Get
                Return ResourceManager.GetString("sz01356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01357() As String
            Get
                Return ResourceManager.GetString("sz01357", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01358() As String
            Get
                Return ResourceManager.GetString("sz01358", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01359() As String
            Get
                Return ResourceManager.GetString("sz01359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01360() As String
            Get
                Return ResourceManager.GetString("sz01360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01361() As String
            Get
                Return ResourceManager.GetString("sz01361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01362() As String
            Get
                Return ResourceManager.GetString("sz01362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01363() As String
            Get
                Return ResourceManager.GetString("sz01363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01364() As String
            Get
                Return ResourceManager.GetString("sz01364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01365() As String
            Get
                Return ResourceManager.GetString("sz01365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01366() As String
            Get
                Return ResourceManager.GetString("sz01366", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01367() As String
            Get
                Return ResourceManager.GetString("sz01367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01368() As String
            Get
                Return ResourceManager.GetString("sz01368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01369() As String
            Get
                Return ResourceManager.GetString("sz01369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01370() As String
            Get
                Return ResourceManager.GetString("sz01370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01371() As String
            Get
                Return ResourceManager.GetString("sz01371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01372() As String
            Get
                Return ResourceManager.GetString("sz01372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01373() As String
            Get
                Return ResourceManager.GetString("sz01373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01374() As String
            Get
                Return ResourceManager.GetString("sz01374", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01375() As String
            Get
                Return ResourceManager.GetString("sz01375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01376() As String
            Get
                Return ResourceManager.GetString("sz01376", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01377() As String
            Get
                Return ResourceManager.GetString("sz01377", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01378() As String
            Get
                Return ResourceManager.GetString("sz01378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01379() As String
            Get
                Return ResourceManager.GetString("sz01379", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01380() As String
            Get
                Return ResourceManager.GetString("sz01380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01381() As String
            Get
                Return ResourceManager.GetString("sz01381", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01382() As String
            Get
                Return ResourceManager.GetString("sz01382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01383() As String
            Get
                Return ResourceManager.GetString("sz01383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01384() As String
            Get
                Return ResourceManager.GetString("sz01384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01385() As String
            Get
                Return ResourceManager.GetString("sz01385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01386() As String
            Get
                Return ResourceManager.GetString("sz01386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01387() As String
            Get
                Return ResourceManager.GetString("sz01387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01388() As String
            Get
                Return ResourceManager.GetString("sz01388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01389() As String
            Get
                Return ResourceManager.GetString("sz01389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01390() As String
            Get
                Return ResourceManager.GetString("sz01390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01391() As String
            Get
                Return ResourceManager.GetString("sz01391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01392() As String
            Get
                Return ResourceManager.GetString("sz01392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01393() As String
            Get
                Return ResourceManager.GetString("sz01393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01394() As String
            Get
                Return ResourceManager.GetString("sz01394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01395() As String
            Get
                Return ResourceManager.GetString("sz01395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01396() As String
            Get
                Return ResourceManager.GetString("sz01396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01397() As String
            Get
                Return ResourceManager.GetString("sz01397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01398() As String
            Get
                Return ResourceManager.GetString("sz01398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01399() As String
            Get
                Return ResourceManager.GetString("sz01399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01400() As String
            Get
                Return ResourceManager.GetString("sz01400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01401() As String
            Get
                Return ResourceManager.GetString("sz01401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01402() As String
            Get
                Return ResourceManager.GetString("sz01402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01403() As String
            Get
                Return ResourceManager.GetString("sz01403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01404() As String
            Get
                Return ResourceManager.GetString("sz01404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01405() As String
            Get
                Return ResourceManager.GetString("sz01405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01406() As String
            Get
                Return ResourceManager.GetString("sz01406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01407() As String
            Get
                Return ResourceManager.GetString("sz01407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01408() As String
            Get
                Return ResourceManager.GetString("sz01408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01409() As String
            Get
                Return ResourceManager.GetString("sz01409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01410() As String
            Get
                Return ResourceManager.GetString("sz01410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01411() As String
            Get
                Return ResourceManager.GetString("sz01411", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01412() As String
            Get
                Return ResourceManager.GetString("sz01412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01413() As String
            Get
                Return ResourceManager.GetString("sz01413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01414() As String
            Get
                Return ResourceManager.GetString("sz01414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01415() As String
            Get
                Return ResourceManager.GetString("sz01415", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01416() As String
            Get
                Return ResourceManager.GetString("sz01416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01417() As String
            Get
                Return ResourceManager.GetString("sz01417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01418() As String
            Get
                Return ResourceManager.GetString("sz01418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01425() As String
            Get
                Return ResourceManager.GetString("sz01425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01426() As String
            Get
                Return ResourceManager.GetString("sz01426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01427() As String
            Get
                Return ResourceManager.GetString("sz01427", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01441() As String
            Get
                Return ResourceManager.GetString("sz01441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01442() As String
            Get
                Return ResourceManager.GetString("sz01442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01443() As String
            Get
                Return ResourceManager.GetString("sz01443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01444() As String
            Get
                Return ResourceManager.GetString("sz01444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01445() As String
            Get
                Return ResourceManager.GetString("sz01445", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01446() As String
            Get
                Return ResourceManager.GetString("sz01446", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01457() As String
            Get
                Return ResourceManager.GetString("sz01457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01458() As String
            Get
                Return ResourceManager.GetString("sz01458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01473() As String
            Get
                Return ResourceManager.GetString("sz01473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01474() As String
            Get
                Return ResourceManager.GetString("sz01474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01475() As String
            Get
                Return ResourceManager.GetString("sz01475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01476() As String
            Get
                Return ResourceManager.GetString("sz01476", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01477() As String
            Get
                Return ResourceManager.GetString("sz01477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01478() As String
            Get
                Return ResourceManager.GetString("sz01478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01479() As String
            Get
                Return ResourceManager.GetString("sz01479", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01480() As String
            Get
                Return ResourceManager.GetString("sz01480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01481() As String
            Get
                Return ResourceManager.GetString("sz01481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01482() As String
            Get
                Return ResourceManager.GetString("sz01482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01483() As String
            Get
                Return ResourceManager.GetString("sz01483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01484() As String
            Get
                Return ResourceManager.GetString("sz01484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01485() As String
            Get
                Return ResourceManager.GetString("sz01485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01486() As String
            Get
                Return ResourceManager.GetString("sz01486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01487() As String
            Get
                Return ResourceManager.GetString("sz01487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01488() As String
            Get
                Return ResourceManager.GetString("sz01488", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01489() As String
            Get
                Return ResourceManager.GetString("sz01489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01490() As String
            Get
                Return ResourceManager.GetString("sz01490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01491() As String
            Get
                Return ResourceManager.GetString("sz01491", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01492() As String
            Get
                Return ResourceManager.GetString("sz01492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01493() As String
            Get
                Return ResourceManager.GetString("sz01493", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01494() As String
            Get
                Return ResourceManager.GetString("sz01494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01495() As String
            Get
                Return ResourceManager.GetString("sz01495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01496() As String
            Get
                Return ResourceManager.GetString("sz01496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01497() As String
            Get
                Return ResourceManager.GetString("sz01497", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01498() As String
            Get
                Return ResourceManager.GetString("sz01498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01499() As String
            Get
                Return ResourceManager.GetString("sz01499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01500() As String
            Get
                Return ResourceManager.GetString("sz01500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01501() As String
            Get
                Return ResourceManager.GetString("sz01501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01502() As String
            Get
                Return ResourceManager.GetString("sz01502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01503() As String
            Get
                Return ResourceManager.GetString("sz01503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01504() As String
            Get
                Return ResourceManager.GetString("sz01504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01505() As String
            Get
                Return ResourceManager.GetString("sz01505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01506() As String
            Get
                Return ResourceManager.GetString("sz01506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01507() As String
            Get
                Return ResourceManager.GetString("sz01507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01508() As String
            Get
                Return ResourceManager.GetString("sz01508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01509() As String
            Get
                Return ResourceManager.GetString("sz01509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01510() As String
            Get
                Return ResourceManager.GetString("sz01510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01511() As String
            Get
                Return ResourceManager.GetString("sz01511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01512() As String
            Get
                Return ResourceManager.GetString("sz01512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01513() As String
            Get
                Return ResourceManager.GetString("sz01513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01514() As String
            Get
                Return ResourceManager.GetString("sz01514", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01515() As String
            Get
                Return ResourceManager.GetString("sz01515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01516() As String
            Get
                Return ResourceManager.GetString("sz01516", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01517() As String
            Get
                Return ResourceManager.GetString("sz01517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01518() As String
            Get
                Return ResourceManager.GetString("sz01518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01519() As String
            Get
                Return ResourceManager.GetString("sz01519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01520() As String
            Get
                Return ResourceManager.GetString("sz01520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01521() As String
            Get
                Return ResourceManager.GetString("sz01521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01522() As String
            Get
                Return ResourceManager.GetString("sz01522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01523() As String
            Get
                Return ResourceManager.GetString("sz01523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01524() As String
            Get
                Return ResourceManager.GetString("sz01524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01525() As String
            Get
                Return ResourceManager.GetString("sz01525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01526() As String
            Get
                Return ResourceManager.GetString("sz01526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01527() As String
            Get
                Return ResourceManager.GetString("sz01527", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01528() As String
            Get
                Return ResourceManager.GetString("sz01528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01529() As String
            Get
                Return ResourceManager.GetString("sz01529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01530() As String
            Get
                Return ResourceManager.GetString("sz01530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01531() As String
            Get
                Return ResourceManager.GetString("sz01531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01532() As String
            Get
                Return ResourceManager.GetString("sz01532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01533() As String
            Get
                Return ResourceManager.GetString("sz01533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01534() As String
            Get
                Return ResourceManager.GetString("sz01534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01535() As String
            Get
                Return ResourceManager.GetString("sz01535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01536() As String
            Get
                Return ResourceManager.GetString("sz01536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01537() As String
            Get
                Return ResourceManager.GetString("sz01537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01538() As String
            Get
                Return ResourceManager.GetString("sz01538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01539() As String
            Get
                Return ResourceManager.GetString("sz01539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01540() As String
            Get
                Return ResourceManager.GetString("sz01540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01541() As String
            Get
                Return ResourceManager.GetString("sz01541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01542() As String
            Get
                Return ResourceManager.GetString("sz01542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01543() As String
            Get
                Return ResourceManager.GetString("sz01543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01544() As String
            Get
                Return ResourceManager.GetString("sz01544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01545() As String
            Get
                Return ResourceManager.GetString("sz01545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01546() As String
            Get
                Return ResourceManager.GetString("sz01546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01547() As String
            Get
                Return ResourceManager.GetString("sz01547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01548() As String
            Get
                Return ResourceManager.GetString("sz01548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01549() As String
            Get
                Return ResourceManager.GetString("sz01549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01550() As String
            Get
                Return ResourceManager.GetString("sz01550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01551() As String
            Get
                Return ResourceManager.GetString("sz01551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01552() As String
            Get
                Return ResourceManager.GetString("sz01552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01553() As String
            Get
                Return ResourceManager.GetString("sz01553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01554() As String
            Get
                Return ResourceManager.GetString("sz01554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01555() As String
            Get
                Return ResourceManager.GetString("sz01555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01556() As String
            Get
                Return ResourceManager.GetString("sz01556", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01557() As String
            Get
                Return ResourceManager.GetString("sz01557", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01558() As String
            Get
                Return ResourceManager.GetString("sz01558", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
