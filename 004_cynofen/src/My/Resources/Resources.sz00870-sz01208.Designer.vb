Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz00870() As String
            Get
                Return ResourceManager.GetString("sz00870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00871() As String
            Get
                Return ResourceManager.GetString("sz00871", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00872() As String
            Get
                Return ResourceManager.GetString("sz00872", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00873() As String
            Get
                Return ResourceManager.GetString("sz00873", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00874() As String
            Get
                Return ResourceManager.GetString("sz00874", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00875() As String
            Get
                Return ResourceManager.GetString("sz00875", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00876() As String
            Get
                Return ResourceManager.GetString("sz00876", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00877() As String
            Get
                Return ResourceManager.GetString("sz00877", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00878() As String
            Get
                Return ResourceManager.GetString("sz00878", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00879() As String
            Get
                Return ResourceManager.GetString("sz00879", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00880() As String
            Get
                Return ResourceManager.GetString("sz00880", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00881() As String
            Get
                Return ResourceManager.GetString("sz00881", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00882() As String
            Get
                Return ResourceManager.GetString("sz00882", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00883() As String
            Get
                Return ResourceManager.GetString("sz00883", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00897() As String
            Get
                Return ResourceManager.GetString("sz00897", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00898() As String
            Get
                Return ResourceManager.GetString("sz00898", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00899() As String
            Get
                Return ResourceManager.GetString("sz00899", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00900() As String
            Get
                Return ResourceManager.GetString("sz00900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00901() As String
            Get
                Return ResourceManager.GetString("sz00901", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00902() As String
            Get
                Return ResourceManager.GetString("sz00902", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00903() As String
            Get
                Return ResourceManager.GetString("sz00903", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00904() As String
            Get
                Return ResourceManager.GetString("sz00904", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00905() As String
            Get
                Return ResourceManager.GetString("sz00905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00906() As String
            Get
                Return ResourceManager.GetString("sz00906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00907() As String
            Get
                Return ResourceManager.GetString("sz00907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00908() As String
            Get
                Return ResourceManager.GetString("sz00908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00909() As String
            Get
                Return ResourceManager.GetString("sz00909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00910() As String
            Get
                Return ResourceManager.GetString("sz00910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00911() As String
            Get
                Return ResourceManager.GetString("sz00911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00912() As String
            Get
                Return ResourceManager.GetString("sz00912", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00913() As String
            Get
                Return ResourceManager.GetString("sz00913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00914() As String
            Get
                Return ResourceManager.GetString("sz00914", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00915() As String
            Get
                Return ResourceManager.GetString("sz00915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00916() As String
            Get
                Return ResourceManager.GetString("sz00916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00917() As String
            Get
                Return ResourceManager.GetString("sz00917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00918() As String
            Get
                Return ResourceManager.GetString("sz00918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00919() As String
            Get
                Return ResourceManager.GetString("sz00919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00920() As String
            Get
                Return ResourceManager.GetString("sz00920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00921() As String
            Get
                Return ResourceManager.GetString("sz00921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00922() As String
            Get
                Return ResourceManager.GetString("sz00922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00923() As String
            Get
                Return ResourceManager.GetString("sz00923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00924() As String
            Get
                Return ResourceManager.GetString("sz00924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00925() As String
            Get
                Return ResourceManager.GetString("sz00925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00926() As String
            Get
                Return ResourceManager.GetString("sz00926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00927() As String
            Get
                Return ResourceManager.GetString("sz00927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00928() As String
            Get
                Return ResourceManager.GetString("sz00928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00929() As String
            Get
                Return ResourceManager.GetString("sz00929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00930() As String
            Get
                Return ResourceManager.GetString("sz00930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00931() As String
            Get
                Return ResourceManager.GetString("sz00931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00945() As String
            Get
                Return ResourceManager.GetString("sz00945", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00946() As String
            Get
                Return ResourceManager.GetString("sz00946", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00947() As String
            Get
                Return ResourceManager.GetString("sz00947", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00948() As String
            Get
                Return ResourceManager.GetString("sz00948", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00949() As String
            Get
                Return ResourceManager.GetString("sz00949", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00950() As String
            Get
                Return ResourceManager.GetString("sz00950", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00977() As String
            Get
                Return ResourceManager.GetString("sz00977", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00978() As String
            Get
                Return ResourceManager.GetString("sz00978", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00979() As String
            Get
                Return ResourceManager.GetString("sz00979", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00980() As String
            Get
                Return ResourceManager.GetString("sz00980", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00981() As String
            Get
                Return ResourceManager.GetString("sz00981", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00982() As String
            Get
                Return ResourceManager.GetString("sz00982", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00983() As String
            Get
                Return ResourceManager.GetString("sz00983", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00984() As String
            Get
                Return ResourceManager.GetString("sz00984", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00985() As String
            Get
                Return ResourceManager.GetString("sz00985", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00986() As String
            Get
                Return ResourceManager.GetString("sz00986", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00987() As String
            Get
                Return ResourceManager.GetString("sz00987", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00988() As String
            Get
                Return ResourceManager.GetString("sz00988", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00989() As String
            Get
                Return ResourceManager.GetString("sz00989", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00990() As String
            Get
                Return ResourceManager.GetString("sz00990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00991() As String
            Get
                Return ResourceManager.GetString("sz00991", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00992() As String
            Get
                Return ResourceManager.GetString("sz00992", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00993() As String
            Get
                Return ResourceManager.GetString("sz00993", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00994() As String
            Get
                Return ResourceManager.GetString("sz00994", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00995() As String
            Get
                Return ResourceManager.GetString("sz00995", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00996() As String
            Get
                Return ResourceManager.GetString("sz00996", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00997() As String
            Get
                Return ResourceManager.GetString("sz00997", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00998() As String
            Get
                Return ResourceManager.GetString("sz00998", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz00999() As String
            Get
                Return ResourceManager.GetString("sz00999", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01000() As String
            Get
                Return ResourceManager.GetString("sz01000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01001() As String
            Get
                Return ResourceManager.GetString("sz01001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01002() As String
            Get
                Return ResourceManager.GetString("sz01002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01003() As String
            Get
                Return ResourceManager.GetString("sz01003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01004() As String
            Get
                Return ResourceManager.GetString("sz01004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01005() As String
            Get
                Return ResourceManager.GetString("sz01005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01006() As String
            Get
                Return ResourceManager.GetString("sz01006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01007() As String
            Get
                Return ResourceManager.GetString("sz01007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01008() As String
            Get
                Return ResourceManager.GetString("sz01008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01009() As String
            Get
                Return ResourceManager.GetString("sz01009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01010() As String
            Get
                Return ResourceManager.GetString("sz01010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01011() As String
            Get
                Return ResourceManager.GetString("sz01011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01012() As String
            Get
                Return ResourceManager.GetString("sz01012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01013() As String
            Get
                Return ResourceManager.GetString("sz01013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01014() As String
            Get
                Return ResourceManager.GetString("sz01014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01015() As String
            Get
                Return ResourceManager.GetString("sz01015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01016() As String
            Get
                Return ResourceManager.GetString("sz01016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01017() As String
            Get
                Return ResourceManager.GetString("sz01017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01018() As String
            Get
                Return ResourceManager.GetString("sz01018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01019() As String
            Get
                Return ResourceManager.GetString("sz01019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01020() As String
            Get
                Return ResourceManager.GetString("sz01020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01021() As String
            Get
                Return ResourceManager.GetString("sz01021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01022() As String
            Get
                Return ResourceManager.GetString("sz01022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01023() As String
            Get
                Return ResourceManager.GetString("sz01023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01024() As String
            Get
                Return ResourceManager.GetString("sz01024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01025() As String
            Get
                Return ResourceManager.GetString("sz01025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01026() As String
            Get
                Return ResourceManager.GetString("sz01026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01027() As String
            Get
                Return ResourceManager.GetString("sz01027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01028() As String
            Get
                Return ResourceManager.GetString("sz01028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01029() As String
            Get
                Return ResourceManager.GetString("sz01029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01030() As String
            Get
                Return ResourceManager.GetString("sz01030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01031() As String
            Get
                Return ResourceManager.GetString("sz01031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01032() As String
            Get
                Return ResourceManager.GetString("sz01032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01033() As String
            Get
                Return ResourceManager.GetString("sz01033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01034() As String
            Get
                Return ResourceManager.GetString("sz01034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01035() As String
            Get
                Return ResourceManager.GetString("sz01035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01036() As String
            Get
                Return ResourceManager.GetString("sz01036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01037() As String
            Get
                Return ResourceManager.GetString("sz01037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01038() As String
            Get
                Return ResourceManager.GetString("sz01038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01039() As String
            Get
                Return ResourceManager.GetString("sz01039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01040() As String
            Get
                Return ResourceManager.GetString("sz01040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01041() As String
            Get
                Return ResourceManager.GetString("sz01041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01042() As String
            Get
                Return ResourceManager.GetString("sz01042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01043() As String
            Get
                Return ResourceManager.GetString("sz01043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01044() As String
            Get
                Return ResourceManager.GetString("sz01044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01045() As String
            Get
                Return ResourceManager.GetString("sz01045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01046() As String
            Get
                Return ResourceManager.GetString("sz01046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01047() As String
            Get
                Return ResourceManager.GetString("sz01047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01048() As String
            Get
                Return ResourceManager.GetString("sz01048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01049() As String
            Get
                Return ResourceManager.GetString("sz01049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01050() As String
            Get
                Return ResourceManager.GetString("sz01050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01051() As String
            Get
                Return ResourceManager.GetString("sz01051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01052() As String
            Get
                Return ResourceManager.GetString("sz01052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01053() As String
            Get
                Return ResourceManager.GetString("sz01053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01054() As String
            Get
                Return ResourceManager.GetString("sz01054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01055() As String
            Get
                Return ResourceManager.GetString("sz01055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01056() As String
            Get
                Return ResourceManager.GetString("sz01056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01057() As String
            Get
                Return ResourceManager.GetString("sz01057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01058() As String
            Get
                Return ResourceManager.GetString("sz01058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01059() As String
            Get
                Return ResourceManager.GetString("sz01059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01060() As String
            Get
                Return ResourceManager.GetString("sz01060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01061() As String
            Get
                Return ResourceManager.GetString("sz01061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01062() As String
            Get
                Return ResourceManager.GetString("sz01062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01063() As String
            Get
                Return ResourceManager.GetString("sz01063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01064() As String
            Get
                Return ResourceManager.GetString("sz01064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01065() As String
            Get
                Return ResourceManager.GetString("sz01065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01066() As String
            Get
                Return ResourceManager.GetString("sz01066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01067() As String
            Get
                Return ResourceManager.GetString("sz01067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01068() As String
            Get
                Return ResourceManager.GetString("sz01068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01069() As String
            Get
                Return ResourceManager.GetString("sz01069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01070() As String
            Get
                Return ResourceManager.GetString("sz01070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01071() As String
            Get
                Return ResourceManager.GetString("sz01071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01072() As String
            Get
                Return ResourceManager.GetString("sz01072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01073() As String
            Get
                Return ResourceManager.GetString("sz01073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01074() As String
            Get
                Return ResourceManager.GetString("sz01074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01075() As String
            Get
                Return ResourceManager.GetString("sz01075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01076() As String
            Get
                Return ResourceManager.GetString("sz01076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01077() As String
            Get
                Return ResourceManager.GetString("sz01077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01078() As String
            Get
                Return ResourceManager.GetString("sz01078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01079() As String
            Get
                Return ResourceManager.GetString("sz01079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01080() As String
            Get
                Return ResourceManager.GetString("sz01080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01081() As String
            Get
                Return ResourceManager.GetString("sz01081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01082() As String
            Get
                Return ResourceManager.GetString("sz01082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01083() As String
            Get
                Return ResourceManager.GetString("sz01083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01084() As String
            Get
                Return ResourceManager.GetString("sz01084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01085() As String
            Get
                Return ResourceManager.GetString("sz01085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01086() As String
            Get
                Return ResourceManager.GetString("sz01086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01087() As String
            Get
                Return ResourceManager.GetString("sz01087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01088() As String
            Get
                Return ResourceManager.GetString("sz01088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01089() As String
            Get
                Return ResourceManager.GetString("sz01089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01090() As String
            Get
                Return ResourceManager.GetString("sz01090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01091() As String
            Get
                Return ResourceManager.GetString("sz01091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01092() As String
            Get
                Return ResourceManager.GetString("sz01092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01093() As String
            Get
                Return ResourceManager.GetString("sz01093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01094() As String
            Get
                Return ResourceManager.GetString("sz01094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01095() As String
            Get
                Return ResourceManager.GetString("sz01095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01096() As String
            Get
                Return ResourceManager.GetString("sz01096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01097() As String
            Get
                Return ResourceManager.GetString("sz01097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01098() As String
            Get
                Return ResourceManager.GetString("sz01098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01099() As String
            Get
                Return ResourceManager.GetString("sz01099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01100() As String
            Get
                Return ResourceManager.GetString("sz01100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01101() As String
            Get
                Return ResourceManager.GetString("sz01101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01102() As String
            Get
                Return ResourceManager.GetString("sz01102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01103() As String
            Get
                Return ResourceManager.GetString("sz01103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01104() As String
            Get
                Return ResourceManager.GetString("sz01104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01105() As String
            Get
                Return ResourceManager.GetString("sz01105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01106() As String
            Get
                Return ResourceManager.GetString("sz01106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01107() As String
            Get
                Return ResourceManager.GetString("sz01107", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01108() As String
            Get
                Return ResourceManager.GetString("sz01108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01109() As String
            Get
                Return ResourceManager.GetString("sz01109", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01110() As String
            Get
                Return ResourceManager.GetString("sz01110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01111() As String
            Get
                Return ResourceManager.GetString("sz01111", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01112() As String
            Get
                Return ResourceManager.GetString("sz01112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01113() As String
            Get
                Return ResourceManager.GetString("sz01113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01114() As String
            Get
                Return ResourceManager.GetString("sz01114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01115() As String
            Get
                Return ResourceManager.GetString("sz01115", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01116() As String
            Get
                Return ResourceManager.GetString("sz01116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01117() As String
            Get
                Return ResourceManager.GetString("sz01117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01118() As String
            Get
                Return ResourceManager.GetString("sz01118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01119() As String
            Get
                Return ResourceManager.GetString("sz01119", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01120() As String
            Get
                Return ResourceManager.GetString("sz01120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01121() As String
            Get
                Return ResourceManager.GetString("sz01121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01122() As String
            Get
                Return ResourceManager.GetString("sz01122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01123() As String
            Get
                Return ResourceManager.GetString("sz01123", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01124() As String
            Get
                Return ResourceManager.GetString("sz01124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01125() As String
            Get
                Return ResourceManager.GetString("sz01125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01126() As String
            Get
                Return ResourceManager.GetString("sz01126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01127() As String
            Get
                Return ResourceManager.GetString("sz01127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01128() As String
            Get
                Return ResourceManager.GetString("sz01128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01129() As String
            Get
                Return ResourceManager.GetString("sz01129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01130() As String
            Get
                Return ResourceManager.GetString("sz01130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01131() As String
            Get
                Return ResourceManager.GetString("sz01131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01132() As String
            Get
                Return ResourceManager.GetString("sz01132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01133() As String
            Get
                Return ResourceManager.GetString("sz01133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01134() As String
            Get
                Return ResourceManager.GetString("sz01134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01135() As String
            Get
                Return ResourceManager.GetString("sz01135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01136() As String
            Get
                Return ResourceManager.GetString("sz01136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01137() As String
            Get
                Return ResourceManager.GetString("sz01137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01138() As String
            Get
                Return ResourceManager.GetString("sz01138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01139() As String
            Get
                Return ResourceManager.GetString("sz01139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01140() As String
            Get
                Return ResourceManager.GetString("sz01140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01141() As String
            Get
                Return ResourceManager.GetString("sz01141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01142() As String
            Get
                Return ResourceManager.GetString("sz01142", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01143() As String
            Get
                Return ResourceManager.GetString("sz01143", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01144() As String
            Get
                Return ResourceManager.GetString("sz01144", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01145() As String
            Get
                Return ResourceManager.GetString("sz01145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01146() As String
            Get
                Return ResourceManager.GetString("sz01146", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01147() As String
            Get
                Return ResourceManager.GetString("sz01147", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01148() As String
            Get
                Return ResourceManager.GetString("sz01148", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01149() As String
            Get
                Return ResourceManager.GetString("sz01149", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01150() As String
            Get
                Return ResourceManager.GetString("sz01150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01151() As String
            Get
                Return ResourceManager.GetString("sz01151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01152() As String
            Get
                Return ResourceManager.GetString("sz01152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01153() As String
            Get
                Return ResourceManager.GetString("sz01153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01154() As String
            Get
                Return ResourceManager.GetString("sz01154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01155() As String
            Get
                Return ResourceManager.GetString("sz01155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01156() As String
            Get
                Return ResourceManager.GetString("sz01156", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01157() As String
            Get
                Return ResourceManager.GetString("sz01157", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01158() As String
            Get
                Return ResourceManager.GetString("sz01158", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01159() As String
            Get
                Return ResourceManager.GetString("sz01159", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01160() As String
            Get
                Return ResourceManager.GetString("sz01160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01161() As String
            Get
                Return ResourceManager.GetString("sz01161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01162() As String
            Get
                Return ResourceManager.GetString("sz01162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01163() As String
            Get
                Return ResourceManager.GetString("sz01163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01164() As String
            Get
                Return ResourceManager.GetString("sz01164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01165() As String
            Get
                Return ResourceManager.GetString("sz01165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01166() As String
            Get
                Return ResourceManager.GetString("sz01166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01167() As String
            Get
                Return ResourceManager.GetString("sz01167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01168() As String
            Get
                Return ResourceManager.GetString("sz01168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01169() As String
            Get
                Return ResourceManager.GetString("sz01169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01170() As String
            Get
                Return ResourceManager.GetString("sz01170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01185() As String
            Get
                Return ResourceManager.GetString("sz01185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01186() As String
            Get
                Return ResourceManager.GetString("sz01186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01187() As String
            Get
                Return ResourceManager.GetString("sz01187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01188() As String
            Get
                Return ResourceManager.GetString("sz01188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01189() As String
            Get
                Return ResourceManager.GetString("sz01189", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01190() As String
            Get
                Return ResourceManager.GetString("sz01190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01191() As String
            Get
                Return ResourceManager.GetString("sz01191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01192() As String
            Get
                Return ResourceManager.GetString("sz01192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01193() As String
            Get
                Return ResourceManager.GetString("sz01193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01194() As String
            Get
                Return ResourceManager.GetString("sz01194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01195() As String
            Get
                Return ResourceManager.GetString("sz01195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01196() As String
            Get
                Return ResourceManager.GetString("sz01196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01197() As String
            Get
                Return ResourceManager.GetString("sz01197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01198() As String
            Get
                Return ResourceManager.GetString("sz01198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01199() As String
            Get
                Return ResourceManager.GetString("sz01199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01200() As String
            Get
                Return ResourceManager.GetString("sz01200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01201() As String
            Get
                Return ResourceManager.GetString("sz01201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01202() As String
            Get
                Return ResourceManager.GetString("sz01202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01203() As String
            Get
                Return ResourceManager.GetString("sz01203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01204() As String
            Get
                Return ResourceManager.GetString("sz01204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01205() As String
            Get
                Return ResourceManager.GetString("sz01205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01206() As String
            Get
                Return ResourceManager.GetString("sz01206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01207() As String
            Get
                Return ResourceManager.GetString("sz01207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01208() As String
            Get
                Return ResourceManager.GetString("sz01208", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
