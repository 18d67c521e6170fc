Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz02899() As String
            Get
                Return ResourceManager.GetString("sz02899", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02900() As String
            Get
                Return ResourceManager.GetString("sz02900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02913() As String
            Get
                Return ResourceManager.GetString("sz02913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02914() As String
            Get
                Return ResourceManager.GetString("sz02914", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02915() As String
            Get
                Return ResourceManager.GetString("sz02915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02916() As String
            Get
                Return ResourceManager.GetString("sz02916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02917() As String
            Get
                Return ResourceManager.GetString("sz02917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02918() As String
            Get
                Return ResourceManager.GetString("sz02918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02919() As String
            Get
                Return ResourceManager.GetString("sz02919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02920() As String
            Get
                Return ResourceManager.GetString("sz02920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02921() As String
            Get
                Return ResourceManager.GetString("sz02921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02922() As String
            Get
                Return ResourceManager.GetString("sz02922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02923() As String
            Get
                Return ResourceManager.GetString("sz02923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02924() As String
            Get
                Return ResourceManager.GetString("sz02924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02925() As String
            Get
                Return ResourceManager.GetString("sz02925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02926() As String
            Get
                Return ResourceManager.GetString("sz02926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02927() As String
            Get
                Return ResourceManager.GetString("sz02927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02928() As String
            Get
                Return ResourceManager.GetString("sz02928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02929() As String
            Get
                Return ResourceManager.GetString("sz02929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02930() As String
            Get
                Return ResourceManager.GetString("sz02930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02931() As String
            Get
                Return ResourceManager.GetString("sz02931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02932() As String
            Get
                Return ResourceManager.GetString("sz02932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02933() As String
            Get
                Return ResourceManager.GetString("sz02933", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02934() As String
            Get
                Return ResourceManager.GetString("sz02934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02935() As String
            Get
                Return ResourceManager.GetString("sz02935", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02936() As String
            Get
                Return ResourceManager.GetString("sz02936", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02937() As String
            Get
                Return ResourceManager.GetString("sz02937", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02938() As String
            Get
                Return ResourceManager.GetString("sz02938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02939() As String
            Get
                Return ResourceManager.GetString("sz02939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02940() As String
            Get
                Return ResourceManager.GetString("sz02940", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02941() As String
            Get
                Return ResourceManager.GetString("sz02941", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02942() As String
            Get
                Return ResourceManager.GetString("sz02942", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02943() As String
            Get
                Return ResourceManager.GetString("sz02943", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02944() As String
            Get
                Return ResourceManager.GetString("sz02944", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02945() As String
            Get
                Return ResourceManager.GetString("sz02945", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02946() As String
            Get
                Return ResourceManager.GetString("sz02946", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02947() As String
            Get
                Return ResourceManager.GetString("sz02947", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02948() As String
            Get
                Return ResourceManager.GetString("sz02948", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02949() As String
            Get
                Return ResourceManager.GetString("sz02949", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02950() As String
            Get
                Return ResourceManager.GetString("sz02950", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02951() As String
            Get
                Return ResourceManager.GetString("sz02951", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02952() As String
            Get
                Return ResourceManager.GetString("sz02952", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02953() As String
            Get
                Return ResourceManager.GetString("sz02953", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02954() As String
            Get
                Return ResourceManager.GetString("sz02954", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02955() As String
            Get
                Return ResourceManager.GetString("sz02955", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02956() As String
            Get
                Return ResourceManager.GetString("sz02956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02957() As String
            Get
                Return ResourceManager.GetString("sz02957", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02958() As String
            Get
                Return ResourceManager.GetString("sz02958", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02959() As String
            Get
                Return ResourceManager.GetString("sz02959", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02960() As String
            Get
                Return ResourceManager.GetString("sz02960", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02961() As String
            Get
                Return ResourceManager.GetString("sz02961", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02962() As String
            Get
                Return ResourceManager.GetString("sz02962", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02963() As String
            Get
                Return ResourceManager.GetString("sz02963", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02964() As String
            Get
                Return ResourceManager.GetString("sz02964", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02965() As String
            Get
                Return ResourceManager.GetString("sz02965", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02966() As String
            Get
                Return ResourceManager.GetString("sz02966", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02967() As String
            Get
                Return ResourceManager.GetString("sz02967", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02968() As String
            Get
                Return ResourceManager.GetString("sz02968", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02969() As String
            Get
                Return ResourceManager.GetString("sz02969", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02970() As String
            Get
                Return ResourceManager.GetString("sz02970", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02971() As String
            Get
                Return ResourceManager.GetString("sz02971", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02972() As String
            Get
                Return ResourceManager.GetString("sz02972", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02973() As String
            Get
                Return ResourceManager.GetString("sz02973", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02974() As String
            Get
                Return ResourceManager.GetString("sz02974", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02975() As String
            Get
                Return ResourceManager.GetString("sz02975", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02976() As String
            Get
                Return ResourceManager.GetString("sz02976", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02977() As String
            Get
                Return ResourceManager.GetString("sz02977", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02978() As String
            Get
                Return ResourceManager.GetString("sz02978", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02979() As String
            Get
                Return ResourceManager.GetString("sz02979", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02980() As String
            Get
                Return ResourceManager.GetString("sz02980", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02981() As String
            Get
                Return ResourceManager.GetString("sz02981", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02982() As String
            Get
                Return ResourceManager.GetString("sz02982", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02983() As String
            Get
                Return ResourceManager.GetString("sz02983", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02984() As String
            Get
                Return ResourceManager.GetString("sz02984", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02985() As String
            Get
                Return ResourceManager.GetString("sz02985", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02986() As String
            Get
                Return ResourceManager.GetString("sz02986", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02987() As String
            Get
                Return ResourceManager.GetString("sz02987", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02988() As String
            Get
                Return ResourceManager.GetString("sz02988", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02989() As String
            Get
                Return ResourceManager.GetString("sz02989", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02990() As String
            Get
                Return ResourceManager.GetString("sz02990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02991() As String
            Get
                Return ResourceManager.GetString("sz02991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02992() As String
            Get
                Return ResourceManager.GetString("sz02992", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02993() As String
            Get
                Return ResourceManager.GetString("sz02993", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02994() As String
            Get
                Return ResourceManager.GetString("sz02994", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02995() As String
            Get
                Return ResourceManager.GetString("sz02995", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02996() As String
            Get
                Return ResourceManager.GetString("sz02996", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03009() As String
            Get
                Return ResourceManager.GetString("sz03009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03010() As String
            Get
                Return ResourceManager.GetString("sz03010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03011() As String
            Get
                Return ResourceManager.GetString("sz03011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03012() As String
            Get
                Return ResourceManager.GetString("sz03012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03013() As String
            Get
                Return ResourceManager.GetString("sz03013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03014() As String
            Get
                Return ResourceManager.GetString("sz03014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03025() As String
            Get
                Return ResourceManager.GetString("sz03025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03026() As String
            Get
                Return ResourceManager.GetString("sz03026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03027() As String
            Get
                Return ResourceManager.GetString("sz03027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03028() As String
            Get
                Return ResourceManager.GetString("sz03028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03029() As String
            Get
                Return ResourceManager.GetString("sz03029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03030() As String
            Get
                Return ResourceManager.GetString("sz03030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03031() As String
            Get
                Return ResourceManager.GetString("sz03031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03032() As String
            Get
                Return ResourceManager.GetString("sz03032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03033() As String
            Get
                Return ResourceManager.GetString("sz03033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03034() As String
            Get
                Return ResourceManager.GetString("sz03034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03035() As String
            Get
                Return ResourceManager.GetString("sz03035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03036() As String
            Get
                Return ResourceManager.GetString("sz03036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03037() As String
            Get
                Return ResourceManager.GetString("sz03037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03038() As String
            Get
                Return ResourceManager.GetString("sz03038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03039() As String
            Get
                Return ResourceManager.GetString("sz03039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03040() As String
            Get
                Return ResourceManager.GetString("sz03040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03041() As String
            Get
                Return ResourceManager.GetString("sz03041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03042() As String
            Get
                Return ResourceManager.GetString("sz03042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03043() As String
            Get
                Return ResourceManager.GetString("sz03043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03044() As String
            Get
                Return ResourceManager.GetString("sz03044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03045() As String
            Get
                Return ResourceManager.GetString("sz03045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03046() As String
            Get
                Return ResourceManager.GetString("sz03046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03047() As String
            Get
                Return ResourceManager.GetString("sz03047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03048() As String
            Get
                Return ResourceManager.GetString("sz03048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03049() As String
            Get
                Return ResourceManager.GetString("sz03049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03089() As String
            Get
                Return ResourceManager.GetString("sz03089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03090() As String
            Get
                Return ResourceManager.GetString("sz03090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03091() As String
            Get
                Return ResourceManager.GetString("sz03091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03092() As String
            Get
                Return ResourceManager.GetString("sz03092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03093() As String
            Get
                Return ResourceManager.GetString("sz03093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03094() As String
            Get
                Return ResourceManager.GetString("sz03094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03095() As String
            Get
                Return ResourceManager.GetString("sz03095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03096() As String
            Get
                Return ResourceManager.GetString("sz03096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03097() As String
            Get
                Return ResourceManager.GetString("sz03097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03098() As String
            Get
                Return ResourceManager.GetString("sz03098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03099() As String
            Get
                Return ResourceManager.GetString("sz03099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03100() As String
            Get
                Return ResourceManager.GetString("sz03100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03101() As String
            Get
                Return ResourceManager.GetString("sz03101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03102() As String
            Get
                Return ResourceManager.GetString("sz03102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03103() As String
            Get
                Return ResourceManager.GetString("sz03103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03104() As String
            Get
                Return ResourceManager.GetString("sz03104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03105() As String
            Get
                Return ResourceManager.GetString("sz03105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03121() As String
            Get
                Return ResourceManager.GetString("sz03121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03122() As String
            Get
                Return ResourceManager.GetString("sz03122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03123() As String
            Get
                Return ResourceManager.GetString("sz03123", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03124() As String
            Get
                Return ResourceManager.GetString("sz03124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03125() As String
            Get
                Return ResourceManager.GetString("sz03125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03126() As String
            Get
                Return ResourceManager.GetString("sz03126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03127() As String
            Get
                Return ResourceManager.GetString("sz03127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03128() As String
            Get
                Return ResourceManager.GetString("sz03128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03129() As String
            Get
                Return ResourceManager.GetString("sz03129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03130() As String
            Get
                Return ResourceManager.GetString("sz03130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03131() As String
            Get
                Return ResourceManager.GetString("sz03131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03132() As String
            Get
                Return ResourceManager.GetString("sz03132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03133() As String
            Get
                Return ResourceManager.GetString("sz03133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03134() As String
            Get
                Return ResourceManager.GetString("sz03134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03135() As String
            Get
                Return ResourceManager.GetString("sz03135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03136() As String
            Get
                Return ResourceManager.GetString("sz03136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03137() As String
            Get
                Return ResourceManager.GetString("sz03137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03138() As String
            Get
                Return ResourceManager.GetString("sz03138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03139() As String
            Get
                Return ResourceManager.GetString("sz03139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03140() As String
            Get
                Return ResourceManager.GetString("sz03140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03153() As String
            Get
                Return ResourceManager.GetString("sz03153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03154() As String
            Get
                Return ResourceManager.GetString("sz03154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03155() As String
            Get
                Return ResourceManager.GetString("sz03155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03156() As String
            Get
                Return ResourceManager.GetString("sz03156", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03157() As String
            Get
                Return ResourceManager.GetString("sz03157", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03158() As String
            Get
                Return ResourceManager.GetString("sz03158", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03159() As String
            Get
                Return ResourceManager.GetString("sz03159", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03160() As String
            Get
                Return ResourceManager.GetString("sz03160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03161() As String
            Get
                Return ResourceManager.GetString("sz03161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03162() As String
            Get
                Return ResourceManager.GetString("sz03162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03163() As String
            Get
                Return ResourceManager.GetString("sz03163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03164() As String
            Get
                Return ResourceManager.GetString("sz03164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03165() As String
            Get
                Return ResourceManager.GetString("sz03165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03166() As String
            Get
                Return ResourceManager.GetString("sz03166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03167() As String
            Get
                Return ResourceManager.GetString("sz03167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03168() As String
            Get
                Return ResourceManager.GetString("sz03168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03169() As String
            Get
                Return ResourceManager.GetString("sz03169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03170() As String
            Get
                Return ResourceManager.GetString("sz03170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03171() As String
            Get
                Return ResourceManager.GetString("sz03171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03172() As String
            Get
                Return ResourceManager.GetString("sz03172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03173() As String
            Get
                Return ResourceManager.GetString("sz03173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03174() As String
            Get
                Return ResourceManager.GetString("sz03174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03175() As String
            Get
                Return ResourceManager.GetString("sz03175", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03176() As String
            Get
                Return ResourceManager.GetString("sz03176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03177() As String
            Get
                Return ResourceManager.GetString("sz03177", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03178() As String
            Get
                Return ResourceManager.GetString("sz03178", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03179() As String
            Get
                Return ResourceManager.GetString("sz03179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03180() As String
            Get
                Return ResourceManager.GetString("sz03180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03181() As String
            Get
                Return ResourceManager.GetString("sz03181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03182() As String
            Get
                Return ResourceManager.GetString("sz03182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03183() As String
            Get
                Return ResourceManager.GetString("sz03183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03184() As String
            Get
                Return ResourceManager.GetString("sz03184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03185() As String
            Get
                Return ResourceManager.GetString("sz03185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03186() As String
            Get
                Return ResourceManager.GetString("sz03186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03187() As String
            Get
                Return ResourceManager.GetString("sz03187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03188() As String
            Get
                Return ResourceManager.GetString("sz03188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03189() As String
            Get
                Return ResourceManager.GetString("sz03189", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03190() As String
            Get
                Return ResourceManager.GetString("sz03190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03191() As String
            Get
                Return ResourceManager.GetString("sz03191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03192() As String
            Get
                Return ResourceManager.GetString("sz03192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03193() As String
            Get
                Return ResourceManager.GetString("sz03193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03194() As String
            Get
                Return ResourceManager.GetString("sz03194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03195() As String
            Get
                Return ResourceManager.GetString("sz03195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03196() As String
            Get
                Return ResourceManager.GetString("sz03196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03197() As String
            Get
                Return ResourceManager.GetString("sz03197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03198() As String
            Get
                Return ResourceManager.GetString("sz03198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03199() As String
            Get
                Return ResourceManager.GetString("sz03199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03200() As String
            Get
                Return ResourceManager.GetString("sz03200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03217() As String
            Get
                Return ResourceManager.GetString("sz03217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03218() As String
            Get
                Return ResourceManager.GetString("sz03218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03219() As String
            Get
                Return ResourceManager.GetString("sz03219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03220() As String
            Get
                Return ResourceManager.GetString("sz03220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03221() As String
            Get
                Return ResourceManager.GetString("sz03221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03222() As String
            Get
                Return ResourceManager.GetString("sz03222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03223() As String
            Get
                Return ResourceManager.GetString("sz03223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03233() As String
            Get
                Return ResourceManager.GetString("sz03233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03234() As String
            Get
                Return ResourceManager.GetString("sz03234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03235() As String
            Get
                Return ResourceManager.GetString("sz03235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03236() As String
            Get
                Return ResourceManager.GetString("sz03236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03237() As String
            Get
                Return ResourceManager.GetString("sz03237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03238() As String
            Get
                Return ResourceManager.GetString("sz03238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03239() As String
            Get
                Return ResourceManager.GetString("sz03239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03240() As String
            Get
                Return ResourceManager.GetString("sz03240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03241() As String
            Get
                Return ResourceManager.GetString("sz03241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03242() As String
            Get
                Return ResourceManager.GetString("sz03242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03243() As String
            Get
                Return ResourceManager.GetString("sz03243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03244() As String
            Get
                Return ResourceManager.GetString("sz03244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03249() As String
            Get
                Return ResourceManager.GetString("sz03249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03250() As String
            Get
                Return ResourceManager.GetString("sz03250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03251() As String
            Get
                Return ResourceManager.GetString("sz03251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03252() As String
            Get
                Return ResourceManager.GetString("sz03252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03253() As String
            Get
                Return ResourceManager.GetString("sz03253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03254() As String
            Get
                Return ResourceManager.GetString("sz03254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03255() As String
            Get
                Return ResourceManager.GetString("sz03255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03256() As String
            Get
                Return ResourceManager.GetString("sz03256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03257() As String
            Get
                Return ResourceManager.GetString("sz03257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03258() As String
            Get
                Return ResourceManager.GetString("sz03258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03259() As String
            Get
                Return ResourceManager.GetString("sz03259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03265() As String
            Get
                Return ResourceManager.GetString("sz03265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03266() As String
            Get
                Return ResourceManager.GetString("sz03266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03297() As String
            Get
                Return ResourceManager.GetString("sz03297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03298() As String
            Get
                Return ResourceManager.GetString("sz03298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03299() As String
            Get
                Return ResourceManager.GetString("sz03299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03300() As String
            Get
                Return ResourceManager.GetString("sz03300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03313() As String
            Get
                Return ResourceManager.GetString("sz03313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03314() As String
            Get
                Return ResourceManager.GetString("sz03314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03315() As String
            Get
                Return ResourceManager.GetString("sz03315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03316() As String
            Get
                Return ResourceManager.GetString("sz03316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03317() As String
            Get
                Return ResourceManager.GetString("sz03317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03318() As String
            Get
                Return ResourceManager.GetString("sz03318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03319() As String
            Get
                Return ResourceManager.GetString("sz03319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03320() As String
            Get
                Return ResourceManager.GetString("sz03320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03321() As String
            Get
                Return ResourceManager.GetString("sz03321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03322() As String
            Get
                Return ResourceManager.GetString("sz03322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03323() As String
            Get
                Return ResourceManager.GetString("sz03323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03324() As String
            Get
                Return ResourceManager.GetString("sz03324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03325() As String
            Get
                Return ResourceManager.GetString("sz03325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03326() As String
            Get
                Return ResourceManager.GetString("sz03326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03327() As String
            Get
                Return ResourceManager.GetString("sz03327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03328() As String
            Get
                Return ResourceManager.GetString("sz03328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03329() As String
            Get
                Return ResourceManager.GetString("sz03329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03330() As String
            Get
                Return ResourceManager.GetString("sz03330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03331() As String
            Get
                Return ResourceManager.GetString("sz03331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03332() As String
            Get
                Return ResourceManager.GetString("sz03332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03333() As String
            Get
                Return ResourceManager.GetString("sz03333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03334() As String
            Get
                Return ResourceManager.GetString("sz03334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03335() As String
            Get
                Return ResourceManager.GetString("sz03335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03336() As String
            Get
                Return ResourceManager.GetString("sz03336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03337() As String
            Get
                Return ResourceManager.GetString("sz03337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03338() As String
            Get
                Return ResourceManager.GetString("sz03338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03339() As String
            Get
                Return ResourceManager.GetString("sz03339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03340() As String
            Get
                Return ResourceManager.GetString("sz03340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03341() As String
            Get
                Return ResourceManager.GetString("sz03341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03342() As String
            Get
                Return ResourceManager.GetString("sz03342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03343() As String
            Get
                Return ResourceManager.GetString("sz03343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03344() As String
            Get
                Return ResourceManager.GetString("sz03344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03345() As String
            Get
                Return ResourceManager.GetString("sz03345", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03346() As String
            Get
                Return ResourceManager.GetString("sz03346", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03347() As String
            Get
                Return ResourceManager.GetString("sz03347", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
