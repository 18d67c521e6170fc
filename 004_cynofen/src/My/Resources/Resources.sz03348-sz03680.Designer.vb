Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz03348() As String
            Get
                Return ResourceManager.GetString("sz03348", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03349() As String
            Get
                Return ResourceManager.GetString("sz03349", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03350() As String
            Get
                Return ResourceManager.GetString("sz03350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03351() As String
            Get
                Return ResourceManager.GetString("sz03351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03352() As String
            Get
                Return ResourceManager.GetString("sz03352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03353() As String
            Get
                Return ResourceManager.GetString("sz03353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03354() As String
            Get
                Return ResourceManager.GetString("sz03354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03355() As String
            Get
                Return ResourceManager.GetString("sz03355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03356() As String
            Get
                Return ResourceManager.GetString("sz03356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03357() As String
            Get
                Return ResourceManager.GetString("sz03357", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03358() As String
            Get
                Return ResourceManager.GetString("sz03358", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03359() As String
            Get
                Return ResourceManager.GetString("sz03359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03360() As String
            Get
                Return ResourceManager.GetString("sz03360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03361() As String
            Get
                Return ResourceManager.GetString("sz03361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03362() As String
            Get
                Return ResourceManager.GetString("sz03362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03363() As String
            Get
                Return ResourceManager.GetString("sz03363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03364() As String
            Get
                Return ResourceManager.GetString("sz03364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03365() As String
            Get
                Return ResourceManager.GetString("sz03365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03366() As String
            Get
                Return ResourceManager.GetString("sz03366", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03367() As String
            Get
                Return ResourceManager.GetString("sz03367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03368() As String
            Get
                Return ResourceManager.GetString("sz03368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03369() As String
            Get
                Return ResourceManager.GetString("sz03369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03370() As String
            Get
                Return ResourceManager.GetString("sz03370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03371() As String
            Get
                Return ResourceManager.GetString("sz03371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03372() As String
            Get
                Return ResourceManager.GetString("sz03372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03373() As String
            Get
                Return ResourceManager.GetString("sz03373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03374() As String
            Get
                Return ResourceManager.GetString("sz03374", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03375() As String
            Get
                Return ResourceManager.GetString("sz03375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03377() As String
            Get
                Return ResourceManager.GetString("sz03377", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03378() As String
            Get
                Return ResourceManager.GetString("sz03378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03379() As String
            Get
                Return ResourceManager.GetString("sz03379", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03380() As String
            Get
                Return ResourceManager.GetString("sz03380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03381() As String
            Get
                Return ResourceManager.GetString("sz03381", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03382() As String
            Get
                Return ResourceManager.GetString("sz03382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03383() As String
            Get
                Return ResourceManager.GetString("sz03383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03384() As String
            Get
                Return ResourceManager.GetString("sz03384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03385() As String
            Get
                Return ResourceManager.GetString("sz03385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03386() As String
            Get
                Return ResourceManager.GetString("sz03386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03387() As String
            Get
                Return ResourceManager.GetString("sz03387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03388() As String
            Get
                Return ResourceManager.GetString("sz03388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03389() As String
            Get
                Return ResourceManager.GetString("sz03389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03390() As String
            Get
                Return ResourceManager.GetString("sz03390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03391() As String
            Get
                Return ResourceManager.GetString("sz03391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03392() As String
            Get
                Return ResourceManager.GetString("sz03392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03393() As String
            Get
                Return ResourceManager.GetString("sz03393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03394() As String
            Get
                Return ResourceManager.GetString("sz03394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03395() As String
            Get
                Return ResourceManager.GetString("sz03395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03396() As String
            Get
                Return ResourceManager.GetString("sz03396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03397() As String
            Get
                Return ResourceManager.GetString("sz03397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03398() As String
            Get
                Return ResourceManager.GetString("sz03398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03399() As String
            Get
                Return ResourceManager.GetString("sz03399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03400() As String
            Get
                Return ResourceManager.GetString("sz03400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03401() As String
            Get
                Return ResourceManager.GetString("sz03401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03402() As String
            Get
                Return ResourceManager.GetString("sz03402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03403() As String
            Get
                Return ResourceManager.GetString("sz03403", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03404() As String
            Get
                Return ResourceManager.GetString("sz03404", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03405() As String
            Get
                Return ResourceManager.GetString("sz03405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03406() As String
            Get
                Return ResourceManager.GetString("sz03406", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03407() As String
            Get
                Return ResourceManager.GetString("sz03407", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03408() As String
            Get
                Return ResourceManager.GetString("sz03408", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03409() As String
            Get
                Return ResourceManager.GetString("sz03409", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03410() As String
            Get
                Return ResourceManager.GetString("sz03410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03411() As String
            Get
                Return ResourceManager.GetString("sz03411", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03412() As String
            Get
                Return ResourceManager.GetString("sz03412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03413() As String
            Get
                Return ResourceManager.GetString("sz03413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03414() As String
            Get
                Return ResourceManager.GetString("sz03414", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03415() As String
            Get
                Return ResourceManager.GetString("sz03415", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03416() As String
            Get
                Return ResourceManager.GetString("sz03416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03417() As String
            Get
                Return ResourceManager.GetString("sz03417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03418() As String
            Get
                Return ResourceManager.GetString("sz03418", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03419() As String
            Get
                Return ResourceManager.GetString("sz03419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03420() As String
            Get
                Return ResourceManager.GetString("sz03420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03421() As String
            Get
                Return ResourceManager.GetString("sz03421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03422() As String
            Get
                Return ResourceManager.GetString("sz03422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03423() As String
            Get
                Return ResourceManager.GetString("sz03423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03424() As String
            Get
                Return ResourceManager.GetString("sz03424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03425() As String
            Get
                Return ResourceManager.GetString("sz03425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03426() As String
            Get
                Return ResourceManager.GetString("sz03426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03427() As String
            Get
                Return ResourceManager.GetString("sz03427", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03428() As String
            Get
                Return ResourceManager.GetString("sz03428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03429() As String
            Get
                Return ResourceManager.GetString("sz03429", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03430() As String
            Get
                Return ResourceManager.GetString("sz03430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03431() As String
            Get
                Return ResourceManager.GetString("sz03431", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03432() As String
            Get
                Return ResourceManager.GetString("sz03432", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03433() As String
            Get
                Return ResourceManager.GetString("sz03433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03434() As String
            Get
                Return ResourceManager.GetString("sz03434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03435() As String
            Get
                Return ResourceManager.GetString("sz03435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03436() As String
            Get
                Return ResourceManager.GetString("sz03436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03437() As String
            Get
                Return ResourceManager.GetString("sz03437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03441() As String
            Get
                Return ResourceManager.GetString("sz03441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03442() As String
            Get
                Return ResourceManager.GetString("sz03442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03443() As String
            Get
                Return ResourceManager.GetString("sz03443", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03444() As String
            Get
                Return ResourceManager.GetString("sz03444", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03445() As String
            Get
                Return ResourceManager.GetString("sz03445", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03446() As String
            Get
                Return ResourceManager.GetString("sz03446", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03447() As String
            Get
                Return ResourceManager.GetString("sz03447", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03448() As String
            Get
                Return ResourceManager.GetString("sz03448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03449() As String
            Get
                Return ResourceManager.GetString("sz03449", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03450() As String
            Get
                Return ResourceManager.GetString("sz03450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03451() As String
            Get
                Return ResourceManager.GetString("sz03451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03452() As String
            Get
                Return ResourceManager.GetString("sz03452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03453() As String
            Get
                Return ResourceManager.GetString("sz03453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03454() As String
            Get
                Return ResourceManager.GetString("sz03454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03455() As String
            Get
                Return ResourceManager.GetString("sz03455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03456() As String
            Get
                Return ResourceManager.GetString("sz03456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03457() As String
            Get
                Return ResourceManager.GetString("sz03457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03458() As String
            Get
                Return ResourceManager.GetString("sz03458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03459() As String
            Get
                Return ResourceManager.GetString("sz03459", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03460() As String
            Get
                Return ResourceManager.GetString("sz03460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03461() As String
            Get
                Return ResourceManager.GetString("sz03461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03462() As String
            Get
                Return ResourceManager.GetString("sz03462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03463() As String
            Get
                Return ResourceManager.GetString("sz03463", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03464() As String
            Get
                Return ResourceManager.GetString("sz03464", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03465() As String
            Get
                Return ResourceManager.GetString("sz03465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03466() As String
            Get
                Return ResourceManager.GetString("sz03466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03467() As String
            Get
                Return ResourceManager.GetString("sz03467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03468() As String
            Get
                Return ResourceManager.GetString("sz03468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03469() As String
            Get
                Return ResourceManager.GetString("sz03469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03470() As String
            Get
                Return ResourceManager.GetString("sz03470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03471() As String
            Get
                Return ResourceManager.GetString("sz03471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03472() As String
            Get
                Return ResourceManager.GetString("sz03472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03473() As String
            Get
                Return ResourceManager.GetString("sz03473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03474() As String
            Get
                Return ResourceManager.GetString("sz03474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03475() As String
            Get
                Return ResourceManager.GetString("sz03475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03476() As String
            Get
                Return ResourceManager.GetString("sz03476", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03477() As String
            Get
                Return ResourceManager.GetString("sz03477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03478() As String
            Get
                Return ResourceManager.GetString("sz03478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03479() As String
            Get
                Return ResourceManager.GetString("sz03479", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03480() As String
            Get
                Return ResourceManager.GetString("sz03480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03481() As String
            Get
                Return ResourceManager.GetString("sz03481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03482() As String
            Get
                Return ResourceManager.GetString("sz03482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03483() As String
            Get
                Return ResourceManager.GetString("sz03483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03484() As String
            Get
                Return ResourceManager.GetString("sz03484", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03485() As String
            Get
                Return ResourceManager.GetString("sz03485", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03486() As String
            Get
                Return ResourceManager.GetString("sz03486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03487() As String
            Get
                Return ResourceManager.GetString("sz03487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03488() As String
            Get
                Return ResourceManager.GetString("sz03488", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03489() As String
            Get
                Return ResourceManager.GetString("sz03489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03490() As String
            Get
                Return ResourceManager.GetString("sz03490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03491() As String
            Get
                Return ResourceManager.GetString("sz03491", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03492() As String
            Get
                Return ResourceManager.GetString("sz03492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03493() As String
            Get
                Return ResourceManager.GetString("sz03493", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03494() As String
            Get
                Return ResourceManager.GetString("sz03494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03495() As String
            Get
                Return ResourceManager.GetString("sz03495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03496() As String
            Get
                Return ResourceManager.GetString("sz03496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03497() As String
            Get
                Return ResourceManager.GetString("sz03497", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03498() As String
            Get
                Return ResourceManager.GetString("sz03498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03499() As String
            Get
                Return ResourceManager.GetString("sz03499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03500() As String
            Get
                Return ResourceManager.GetString("sz03500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03501() As String
            Get
                Return ResourceManager.GetString("sz03501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03502() As String
            Get
                Return ResourceManager.GetString("sz03502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03503() As String
            Get
                Return ResourceManager.GetString("sz03503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03504() As String
            Get
                Return ResourceManager.GetString("sz03504", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03505() As String
            Get
                Return ResourceManager.GetString("sz03505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03506() As String
            Get
                Return ResourceManager.GetString("sz03506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03507() As String
            Get
                Return ResourceManager.GetString("sz03507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03508() As String
            Get
                Return ResourceManager.GetString("sz03508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03509() As String
            Get
                Return ResourceManager.GetString("sz03509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03510() As String
            Get
                Return ResourceManager.GetString("sz03510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03511() As String
            Get
                Return ResourceManager.GetString("sz03511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03512() As String
            Get
                Return ResourceManager.GetString("sz03512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03513() As String
            Get
                Return ResourceManager.GetString("sz03513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03521() As String
            Get
                Return ResourceManager.GetString("sz03521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03522() As String
            Get
                Return ResourceManager.GetString("sz03522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03523() As String
            Get
                Return ResourceManager.GetString("sz03523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03524() As String
            Get
                Return ResourceManager.GetString("sz03524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03525() As String
            Get
                Return ResourceManager.GetString("sz03525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03526() As String
            Get
                Return ResourceManager.GetString("sz03526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03527() As String
            Get
                Return ResourceManager.GetString("sz03527", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03528() As String
            Get
                Return ResourceManager.GetString("sz03528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03529() As String
            Get
                Return ResourceManager.GetString("sz03529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03530() As String
            Get
                Return ResourceManager.GetString("sz03530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03531() As String
            Get
                Return ResourceManager.GetString("sz03531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03532() As String
            Get
                Return ResourceManager.GetString("sz03532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03533() As String
            Get
                Return ResourceManager.GetString("sz03533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03534() As String
            Get
                Return ResourceManager.GetString("sz03534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03535() As String
            Get
                Return ResourceManager.GetString("sz03535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03536() As String
            Get
                Return ResourceManager.GetString("sz03536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03537() As String
            Get
                Return ResourceManager.GetString("sz03537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03538() As String
            Get
                Return ResourceManager.GetString("sz03538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03539() As String
            Get
                Return ResourceManager.GetString("sz03539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03540() As String
            Get
                Return ResourceManager.GetString("sz03540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03541() As String
            Get
                Return ResourceManager.GetString("sz03541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03542() As String
            Get
                Return ResourceManager.GetString("sz03542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03543() As String
            Get
                Return ResourceManager.GetString("sz03543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03544() As String
            Get
                Return ResourceManager.GetString("sz03544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03545() As String
            Get
                Return ResourceManager.GetString("sz03545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03546() As String
            Get
                Return ResourceManager.GetString("sz03546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03547() As String
            Get
                Return ResourceManager.GetString("sz03547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03548() As String
            Get
                Return ResourceManager.GetString("sz03548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03549() As String
            Get
                Return ResourceManager.GetString("sz03549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03550() As String
            Get
                Return ResourceManager.GetString("sz03550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03551() As String
            Get
                Return ResourceManager.GetString("sz03551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03552() As String
            Get
                Return ResourceManager.GetString("sz03552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03553() As String
            Get
                Return ResourceManager.GetString("sz03553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03569() As String
            Get
                Return ResourceManager.GetString("sz03569", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03570() As String
            Get
                Return ResourceManager.GetString("sz03570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03571() As String
            Get
                Return ResourceManager.GetString("sz03571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03572() As String
            Get
                Return ResourceManager.GetString("sz03572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03573() As String
            Get
                Return ResourceManager.GetString("sz03573", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03574() As String
            Get
                Return ResourceManager.GetString("sz03574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03575() As String
            Get
                Return ResourceManager.GetString("sz03575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03576() As String
            Get
                Return ResourceManager.GetString("sz03576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03577() As String
            Get
                Return ResourceManager.GetString("sz03577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03578() As String
            Get
                Return ResourceManager.GetString("sz03578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03579() As String
            Get
                Return ResourceManager.GetString("sz03579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03580() As String
            Get
                Return ResourceManager.GetString("sz03580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03581() As String
            Get
                Return ResourceManager.GetString("sz03581", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03582() As String
            Get
                Return ResourceManager.GetString("sz03582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03585() As String
            Get
                Return ResourceManager.GetString("sz03585", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03617() As String
            Get
                Return ResourceManager.GetString("sz03617", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03618() As String
            Get
                Return ResourceManager.GetString("sz03618", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03619() As String
            Get
                Return ResourceManager.GetString("sz03619", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03620() As String
            Get
                Return ResourceManager.GetString("sz03620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03621() As String
            Get
                Return ResourceManager.GetString("sz03621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03622() As String
            Get
                Return ResourceManager.GetString("sz03622", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03623() As String
            Get
                Return ResourceManager.GetString("sz03623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03625() As String
            Get
                Return ResourceManager.GetString("sz03625", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03626() As String
            Get
                Return ResourceManager.GetString("sz03626", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03627() As String
            Get
                Return ResourceManager.GetString("sz03627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03628() As String
            Get
                Return ResourceManager.GetString("sz03628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03629() As String
            Get
                Return ResourceManager.GetString("sz03629", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03630() As String
            Get
                Return ResourceManager.GetString("sz03630", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03631() As String
            Get
                Return ResourceManager.GetString("sz03631", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03632() As String
            Get
                Return ResourceManager.GetString("sz03632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03633() As String
            Get
                Return ResourceManager.GetString("sz03633", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03634() As String
            Get
                Return ResourceManager.GetString("sz03634", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03635() As String
            Get
                Return ResourceManager.GetString("sz03635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03636() As String
            Get
                Return ResourceManager.GetString("sz03636", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03637() As String
            Get
                Return ResourceManager.GetString("sz03637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03638() As String
            Get
                Return ResourceManager.GetString("sz03638", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03639() As String
            Get
                Return ResourceManager.GetString("sz03639", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03640() As String
            Get
                Return ResourceManager.GetString("sz03640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03641() As String
            Get
                Return ResourceManager.GetString("sz03641", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03642() As String
            Get
                Return ResourceManager.GetString("sz03642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03643() As String
            Get
                Return ResourceManager.GetString("sz03643", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03644() As String
            Get
                Return ResourceManager.GetString("sz03644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03645() As String
            Get
                Return ResourceManager.GetString("sz03645", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03646() As String
            Get
                Return ResourceManager.GetString("sz03646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03647() As String
            Get
                Return ResourceManager.GetString("sz03647", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03648() As String
            Get
                Return ResourceManager.GetString("sz03648", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03649() As String
            Get
                Return ResourceManager.GetString("sz03649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03650() As String
            Get
                Return ResourceManager.GetString("sz03650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03651() As String
            Get
                Return ResourceManager.GetString("sz03651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03652() As String
            Get
                Return ResourceManager.GetString("sz03652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03653() As String
            Get
                Return ResourceManager.GetString("sz03653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03654() As String
            Get
                Return ResourceManager.GetString("sz03654", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03655() As String
            Get
                Return ResourceManager.GetString("sz03655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03656() As String
            Get
                Return ResourceManager.GetString("sz03656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03657() As String
            Get
                Return ResourceManager.GetString("sz03657", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03658() As String
            Get
                Return ResourceManager.GetString("sz03658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03659() As String
            Get
                Return ResourceManager.GetString("sz03659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03660() As String
            Get
                Return ResourceManager.GetString("sz03660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03661() As String
            Get
                Return ResourceManager.GetString("sz03661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03662() As String
            Get
                Return ResourceManager.GetString("sz03662", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03663() As String
            Get
                Return ResourceManager.GetString("sz03663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03664() As String
            Get
                Return ResourceManager.GetString("sz03664", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03665() As String
            Get
                Return ResourceManager.GetString("sz03665", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03666() As String
            Get
                Return ResourceManager.GetString("sz03666", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03667() As String
            Get
                Return ResourceManager.GetString("sz03667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03668() As String
            Get
                Return ResourceManager.GetString("sz03668", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03669() As String
            Get
                Return ResourceManager.GetString("sz03669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03670() As String
            Get
                Return ResourceManager.GetString("sz03670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03671() As String
            Get
                Return ResourceManager.GetString("sz03671", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03672() As String
            Get
                Return ResourceManager.GetString("sz03672", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03673() As String
            Get
                Return ResourceManager.GetString("sz03673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03674() As String
            Get
                Return ResourceManager.GetString("sz03674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03675() As String
            Get
                Return ResourceManager.GetString("sz03675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03676() As String
            Get
                Return ResourceManager.GetString("sz03676", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03677() As String
            Get
                Return ResourceManager.GetString("sz03677", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03678() As String
            Get
                Return ResourceManager.GetString("sz03678", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03679() As String
            Get
                Return ResourceManager.GetString("sz03679", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03680() As String
            Get
                Return ResourceManager.GetString("sz03680", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
