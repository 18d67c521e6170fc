Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz01860() As String
            Get
                Return ResourceManager.GetString("sz01860", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01861() As String
            Get
                Return ResourceManager.GetString("sz01861", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01862() As String
            Get
                Return ResourceManager.GetString("sz01862", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01863() As String
            Get
                Return ResourceManager.GetString("sz01863", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01864() As String
            Get
                Return ResourceManager.GetString("sz01864", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01865() As String
            Get
                Return ResourceManager.GetString("sz01865", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01866() As String
            Get
                Return ResourceManager.GetString("sz01866", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01867() As String
            Get
                Return ResourceManager.GetString("sz01867", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01868() As String
            Get
                Return ResourceManager.GetString("sz01868", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01869() As String
            Get
                Return ResourceManager.GetString("sz01869", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01870() As String
            Get
                Return ResourceManager.GetString("sz01870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01871() As String
            Get
                Return ResourceManager.GetString("sz01871", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01872() As String
            Get
                Return ResourceManager.GetString("sz01872", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01873() As String
            Get
                Return ResourceManager.GetString("sz01873", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01874() As String
            Get
                Return ResourceManager.GetString("sz01874", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01875() As String
            Get
                Return ResourceManager.GetString("sz01875", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01876() As String
            Get
                Return ResourceManager.GetString("sz01876", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01877() As String
            Get
                Return ResourceManager.GetString("sz01877", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01878() As String
            Get
                Return ResourceManager.GetString("sz01878", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01879() As String
            Get
                Return ResourceManager.GetString("sz01879", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01880() As String
            Get
                Return ResourceManager.GetString("sz01880", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01881() As String
            Get
                Return ResourceManager.GetString("sz01881", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01882() As String
            Get
                Return ResourceManager.GetString("sz01882", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01883() As String
            Get
                Return ResourceManager.GetString("sz01883", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01884() As String
            Get
                Return ResourceManager.GetString("sz01884", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01885() As String
            Get
                Return ResourceManager.GetString("sz01885", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01886() As String
            Get
                Return ResourceManager.GetString("sz01886", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01887() As String
            Get
                Return ResourceManager.GetString("sz01887", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01888() As String
            Get
                Return ResourceManager.GetString("sz01888", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01889() As String
            Get
                Return ResourceManager.GetString("sz01889", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01890() As String
            Get
                Return ResourceManager.GetString("sz01890", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01891() As String
            Get
                Return ResourceManager.GetString("sz01891", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01892() As String
            Get
                Return ResourceManager.GetString("sz01892", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01893() As String
            Get
                Return ResourceManager.GetString("sz01893", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01894() As String
            Get
                Return ResourceManager.GetString("sz01894", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01895() As String
            Get
                Return ResourceManager.GetString("sz01895", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01896() As String
            Get
                Return ResourceManager.GetString("sz01896", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01897() As String
            Get
                Return ResourceManager.GetString("sz01897", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01898() As String
            Get
                Return ResourceManager.GetString("sz01898", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01899() As String
            Get
                Return ResourceManager.GetString("sz01899", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01905() As String
            Get
                Return ResourceManager.GetString("sz01905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01906() As String
            Get
                Return ResourceManager.GetString("sz01906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01907() As String
            Get
                Return ResourceManager.GetString("sz01907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01908() As String
            Get
                Return ResourceManager.GetString("sz01908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01909() As String
            Get
                Return ResourceManager.GetString("sz01909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01910() As String
            Get
                Return ResourceManager.GetString("sz01910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01911() As String
            Get
                Return ResourceManager.GetString("sz01911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01912() As String
            Get
                Return ResourceManager.GetString("sz01912", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01913() As String
            Get
                Return ResourceManager.GetString("sz01913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01914() As String
            Get
                Return ResourceManager.GetString("sz01914", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01915() As String
            Get
                Return ResourceManager.GetString("sz01915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01916() As String
            Get
                Return ResourceManager.GetString("sz01916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01917() As String
            Get
                Return ResourceManager.GetString("sz01917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01918() As String
            Get
                Return ResourceManager.GetString("sz01918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01919() As String
            Get
                Return ResourceManager.GetString("sz01919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01920() As String
            Get
                Return ResourceManager.GetString("sz01920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01921() As String
            Get
                Return ResourceManager.GetString("sz01921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01922() As String
            Get
                Return ResourceManager.GetString("sz01922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01923() As String
            Get
                Return ResourceManager.GetString("sz01923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01924() As String
            Get
                Return ResourceManager.GetString("sz01924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01925() As String
            Get
                Return ResourceManager.GetString("sz01925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01926() As String
            Get
                Return ResourceManager.GetString("sz01926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01927() As String
            Get
                Return ResourceManager.GetString("sz01927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01928() As String
            Get
                Return ResourceManager.GetString("sz01928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01929() As String
            Get
                Return ResourceManager.GetString("sz01929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01930() As String
            Get
                Return ResourceManager.GetString("sz01930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01937() As String
            Get
                Return ResourceManager.GetString("sz01937", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01938() As String
            Get
                Return ResourceManager.GetString("sz01938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01939() As String
            Get
                Return ResourceManager.GetString("sz01939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01940() As String
            Get
                Return ResourceManager.GetString("sz01940", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01941() As String
            Get
                Return ResourceManager.GetString("sz01941", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01942() As String
            Get
                Return ResourceManager.GetString("sz01942", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01943() As String
            Get
                Return ResourceManager.GetString("sz01943", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01953() As String
            Get
                Return ResourceManager.GetString("sz01953", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01954() As String
            Get
                Return ResourceManager.GetString("sz01954", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01955() As String
            Get
                Return ResourceManager.GetString("sz01955", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01956() As String
            Get
                Return ResourceManager.GetString("sz01956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01957() As String
            Get
                Return ResourceManager.GetString("sz01957", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01969() As String
            Get
                Return ResourceManager.GetString("sz01969", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01970() As String
            Get
                Return ResourceManager.GetString("sz01970", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01971() As String
            Get
                Return ResourceManager.GetString("sz01971", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01972() As String
            Get
                Return ResourceManager.GetString("sz01972", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01973() As String
            Get
                Return ResourceManager.GetString("sz01973", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01974() As String
            Get
                Return ResourceManager.GetString("sz01974", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01975() As String
            Get
                Return ResourceManager.GetString("sz01975", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01976() As String
            Get
                Return ResourceManager.GetString("sz01976", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01977() As String
            Get
                Return ResourceManager.GetString("sz01977", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01978() As String
            Get
                Return ResourceManager.GetString("sz01978", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01979() As String
            Get
                Return ResourceManager.GetString("sz01979", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01980() As String
            Get
                Return ResourceManager.GetString("sz01980", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01981() As String
            Get
                Return ResourceManager.GetString("sz01981", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01982() As String
            Get
                Return ResourceManager.GetString("sz01982", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01983() As String
            Get
                Return ResourceManager.GetString("sz01983", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01984() As String
            Get
                Return ResourceManager.GetString("sz01984", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01985() As String
            Get
                Return ResourceManager.GetString("sz01985", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01986() As String
            Get
                Return ResourceManager.GetString("sz01986", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01987() As String
            Get
                Return ResourceManager.GetString("sz01987", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01988() As String
            Get
                Return ResourceManager.GetString("sz01988", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01989() As String
            Get
                Return ResourceManager.GetString("sz01989", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01990() As String
            Get
                Return ResourceManager.GetString("sz01990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01991() As String
            Get
                Return ResourceManager.GetString("sz01991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01992() As String
            Get
                Return ResourceManager.GetString("sz01992", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01993() As String
            Get
                Return ResourceManager.GetString("sz01993", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01994() As String
            Get
                Return ResourceManager.GetString("sz01994", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01995() As String
            Get
                Return ResourceManager.GetString("sz01995", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01996() As String
            Get
                Return ResourceManager.GetString("sz01996", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01997() As String
            Get
                Return ResourceManager.GetString("sz01997", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01998() As String
            Get
                Return ResourceManager.GetString("sz01998", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01999() As String
            Get
                Return ResourceManager.GetString("sz01999", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02000() As String
            Get
                Return ResourceManager.GetString("sz02000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02001() As String
            Get
                Return ResourceManager.GetString("sz02001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02002() As String
            Get
                Return ResourceManager.GetString("sz02002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02003() As String
            Get
                Return ResourceManager.GetString("sz02003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02004() As String
            Get
                Return ResourceManager.GetString("sz02004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02005() As String
            Get
                Return ResourceManager.GetString("sz02005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02006() As String
            Get
                Return ResourceManager.GetString("sz02006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02007() As String
            Get
                Return ResourceManager.GetString("sz02007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02008() As String
            Get
                Return ResourceManager.GetString("sz02008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02009() As String
            Get
                Return ResourceManager.GetString("sz02009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02010() As String
            Get
                Return ResourceManager.GetString("sz02010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02011() As String
            Get
                Return ResourceManager.GetString("sz02011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02012() As String
            Get
                Return ResourceManager.GetString("sz02012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02013() As String
            Get
                Return ResourceManager.GetString("sz02013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02014() As String
            Get
                Return ResourceManager.GetString("sz02014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02015() As String
            Get
                Return ResourceManager.GetString("sz02015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02016() As String
            Get
                Return ResourceManager.GetString("sz02016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02017() As String
            Get
                Return ResourceManager.GetString("sz02017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02018() As String
            Get
                Return ResourceManager.GetString("sz02018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02019() As String
            Get
                Return ResourceManager.GetString("sz02019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02020() As String
            Get
                Return ResourceManager.GetString("sz02020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02021() As String
            Get
                Return ResourceManager.GetString("sz02021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02022() As String
            Get
                Return ResourceManager.GetString("sz02022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02023() As String
            Get
                Return ResourceManager.GetString("sz02023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02024() As String
            Get
                Return ResourceManager.GetString("sz02024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02025() As String
            Get
                Return ResourceManager.GetString("sz02025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02026() As String
            Get
                Return ResourceManager.GetString("sz02026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02027() As String
            Get
                Return ResourceManager.GetString("sz02027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02028() As String
            Get
                Return ResourceManager.GetString("sz02028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02029() As String
            Get
                Return ResourceManager.GetString("sz02029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02030() As String
            Get
                Return ResourceManager.GetString("sz02030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02031() As String
            Get
                Return ResourceManager.GetString("sz02031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02065() As String
            Get
                Return ResourceManager.GetString("sz02065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02066() As String
            Get
                Return ResourceManager.GetString("sz02066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02067() As String
            Get
                Return ResourceManager.GetString("sz02067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02068() As String
            Get
                Return ResourceManager.GetString("sz02068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02069() As String
            Get
                Return ResourceManager.GetString("sz02069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02070() As String
            Get
                Return ResourceManager.GetString("sz02070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02071() As String
            Get
                Return ResourceManager.GetString("sz02071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02072() As String
            Get
                Return ResourceManager.GetString("sz02072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02073() As String
            Get
                Return ResourceManager.GetString("sz02073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02074() As String
            Get
                Return ResourceManager.GetString("sz02074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02075() As String
            Get
                Return ResourceManager.GetString("sz02075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02076() As String
            Get
                Return ResourceManager.GetString("sz02076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02077() As String
            Get
                Return ResourceManager.GetString("sz02077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02078() As String
            Get
                Return ResourceManager.GetString("sz02078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02079() As String
            Get
                Return ResourceManager.GetString("sz02079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02080() As String
            Get
                Return ResourceManager.GetString("sz02080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02081() As String
            Get
                Return ResourceManager.GetString("sz02081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02082() As String
            Get
                Return ResourceManager.GetString("sz02082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02083() As String
            Get
                Return ResourceManager.GetString("sz02083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02084() As String
            Get
                Return ResourceManager.GetString("sz02084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02085() As String
            Get
                Return ResourceManager.GetString("sz02085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02086() As String
            Get
                Return ResourceManager.GetString("sz02086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02087() As String
            Get
                Return ResourceManager.GetString("sz02087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02088() As String
            Get
                Return ResourceManager.GetString("sz02088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02089() As String
            Get
                Return ResourceManager.GetString("sz02089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02090() As String
            Get
                Return ResourceManager.GetString("sz02090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02091() As String
            Get
                Return ResourceManager.GetString("sz02091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02092() As String
            Get
                Return ResourceManager.GetString("sz02092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02093() As String
            Get
                Return ResourceManager.GetString("sz02093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02094() As String
            Get
                Return ResourceManager.GetString("sz02094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02095() As String
            Get
                Return ResourceManager.GetString("sz02095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02096() As String
            Get
                Return ResourceManager.GetString("sz02096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02097() As String
            Get
                Return ResourceManager.GetString("sz02097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02098() As String
            Get
                Return ResourceManager.GetString("sz02098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02099() As String
            Get
                Return ResourceManager.GetString("sz02099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02100() As String
            Get
                Return ResourceManager.GetString("sz02100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02101() As String
            Get
                Return ResourceManager.GetString("sz02101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02102() As String
            Get
                Return ResourceManager.GetString("sz02102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02103() As String
            Get
                Return ResourceManager.GetString("sz02103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02104() As String
            Get
                Return ResourceManager.GetString("sz02104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02105() As String
            Get
                Return ResourceManager.GetString("sz02105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02106() As String
            Get
                Return ResourceManager.GetString("sz02106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02107() As String
            Get
                Return ResourceManager.GetString("sz02107", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02108() As String
            Get
                Return ResourceManager.GetString("sz02108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02109() As String
            Get
                Return ResourceManager.GetString("sz02109", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02110() As String
            Get
                Return ResourceManager.GetString("sz02110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02111() As String
            Get
                Return ResourceManager.GetString("sz02111", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02112() As String
            Get
                Return ResourceManager.GetString("sz02112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02113() As String
            Get
                Return ResourceManager.GetString("sz02113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02114() As String
            Get
                Return ResourceManager.GetString("sz02114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02115() As String
            Get
                Return ResourceManager.GetString("sz02115", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02116() As String
            Get
                Return ResourceManager.GetString("sz02116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02117() As String
            Get
                Return ResourceManager.GetString("sz02117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02118() As String
            Get
                Return ResourceManager.GetString("sz02118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02119() As String
            Get
                Return ResourceManager.GetString("sz02119", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02120() As String
            Get
                Return ResourceManager.GetString("sz02120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02121() As String
            Get
                Return ResourceManager.GetString("sz02121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02122() As String
            Get
                Return ResourceManager.GetString("sz02122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02123() As String
            Get
                Return ResourceManager.GetString("sz02123", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02124() As String
            Get
                Return ResourceManager.GetString("sz02124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02125() As String
            Get
                Return ResourceManager.GetString("sz02125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02126() As String
            Get
                Return ResourceManager.GetString("sz02126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02127() As String
            Get
                Return ResourceManager.GetString("sz02127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02128() As String
            Get
                Return ResourceManager.GetString("sz02128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02129() As String
            Get
                Return ResourceManager.GetString("sz02129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02130() As String
            Get
                Return ResourceManager.GetString("sz02130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02131() As String
            Get
                Return ResourceManager.GetString("sz02131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02132() As String
            Get
                Return ResourceManager.GetString("sz02132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02133() As String
            Get
                Return ResourceManager.GetString("sz02133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02134() As String
            Get
                Return ResourceManager.GetString("sz02134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02135() As String
            Get
                Return ResourceManager.GetString("sz02135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02136() As String
            Get
                Return ResourceManager.GetString("sz02136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02137() As String
            Get
                Return ResourceManager.GetString("sz02137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02138() As String
            Get
                Return ResourceManager.GetString("sz02138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02139() As String
            Get
                Return ResourceManager.GetString("sz02139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02140() As String
            Get
                Return ResourceManager.GetString("sz02140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02141() As String
            Get
                Return ResourceManager.GetString("sz02141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02142() As String
            Get
                Return ResourceManager.GetString("sz02142", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02143() As String
            Get
                Return ResourceManager.GetString("sz02143", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02144() As String
            Get
                Return ResourceManager.GetString("sz02144", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02145() As String
            Get
                Return ResourceManager.GetString("sz02145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02146() As String
            Get
                Return ResourceManager.GetString("sz02146", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02147() As String
            Get
                Return ResourceManager.GetString("sz02147", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02148() As String
            Get
                Return ResourceManager.GetString("sz02148", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02149() As String
            Get
                Return ResourceManager.GetString("sz02149", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02150() As String
            Get
                Return ResourceManager.GetString("sz02150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02151() As String
            Get
                Return ResourceManager.GetString("sz02151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02152() As String
            Get
                Return ResourceManager.GetString("sz02152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02153() As String
            Get
                Return ResourceManager.GetString("sz02153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02154() As String
            Get
                Return ResourceManager.GetString("sz02154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02155() As String
            Get
                Return ResourceManager.GetString("sz02155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02156() As String
            Get
                Return ResourceManager.GetString("sz02156", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02157() As String
            Get
                Return ResourceManager.GetString("sz02157", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02158() As String
            Get
                Return ResourceManager.GetString("sz02158", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02159() As String
            Get
                Return ResourceManager.GetString("sz02159", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02160() As String
            Get
                Return ResourceManager.GetString("sz02160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02161() As String
            Get
                Return ResourceManager.GetString("sz02161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02162() As String
            Get
                Return ResourceManager.GetString("sz02162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02163() As String
            Get
                Return ResourceManager.GetString("sz02163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02164() As String
            Get
                Return ResourceManager.GetString("sz02164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02165() As String
            Get
                Return ResourceManager.GetString("sz02165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02166() As String
            Get
                Return ResourceManager.GetString("sz02166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02167() As String
            Get
                Return ResourceManager.GetString("sz02167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02168() As String
            Get
                Return ResourceManager.GetString("sz02168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02169() As String
            Get
                Return ResourceManager.GetString("sz02169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02170() As String
            Get
                Return ResourceManager.GetString("sz02170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02171() As String
            Get
                Return ResourceManager.GetString("sz02171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02172() As String
            Get
                Return ResourceManager.GetString("sz02172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02173() As String
            Get
                Return ResourceManager.GetString("sz02173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02174() As String
            Get
                Return ResourceManager.GetString("sz02174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02175() As String
            Get
                Return ResourceManager.GetString("sz02175", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02176() As String
            Get
                Return ResourceManager.GetString("sz02176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02177() As String
            Get
                Return ResourceManager.GetString("sz02177", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02178() As String
            Get
                Return ResourceManager.GetString("sz02178", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02179() As String
            Get
                Return ResourceManager.GetString("sz02179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02180() As String
            Get
                Return ResourceManager.GetString("sz02180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02181() As String
            Get
                Return ResourceManager.GetString("sz02181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02182() As String
            Get
                Return ResourceManager.GetString("sz02182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02183() As String
            Get
                Return ResourceManager.GetString("sz02183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02184() As String
            Get
                Return ResourceManager.GetString("sz02184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02185() As String
            Get
                Return ResourceManager.GetString("sz02185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02186() As String
            Get
                Return ResourceManager.GetString("sz02186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02187() As String
            Get
                Return ResourceManager.GetString("sz02187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02188() As String
            Get
                Return ResourceManager.GetString("sz02188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02189() As String
            Get
                Return ResourceManager.GetString("sz02189", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02190() As String
            Get
                Return ResourceManager.GetString("sz02190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02191() As String
            Get
                Return ResourceManager.GetString("sz02191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02192() As String
            Get
                Return ResourceManager.GetString("sz02192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02193() As String
            Get
                Return ResourceManager.GetString("sz02193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02194() As String
            Get
                Return ResourceManager.GetString("sz02194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02195() As String
            Get
                Return ResourceManager.GetString("sz02195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz02196() As String
            Get
                Return ResourceManager.GetString("sz02196", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
