Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz03681() As String
            Get
                Return ResourceManager.GetString("sz03681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03682() As String
            Get
                Return ResourceManager.GetString("sz03682", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03683() As String
            Get
                Return ResourceManager.GetString("sz03683", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03684() As String
            Get
                Return ResourceManager.GetString("sz03684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03685() As String
            Get
                Return ResourceManager.GetString("sz03685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03686() As String
            Get
                Return ResourceManager.GetString("sz03686", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03687() As String
            Get
                Return ResourceManager.GetString("sz03687", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03688() As String
            Get
                Return ResourceManager.GetString("sz03688", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03689() As String
            Get
                Return ResourceManager.GetString("sz03689", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03690() As String
            Get
                Return ResourceManager.GetString("sz03690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03691() As String
            Get
                Return ResourceManager.GetString("sz03691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03692() As String
            Get
                Return ResourceManager.GetString("sz03692", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03693() As String
            Get
                Return ResourceManager.GetString("sz03693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03694() As String
            Get
                Return ResourceManager.GetString("sz03694", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03695() As String
            Get
                Return ResourceManager.GetString("sz03695", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03696() As String
            Get
                Return ResourceManager.GetString("sz03696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03697() As String
            Get
                Return ResourceManager.GetString("sz03697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03698() As String
            Get
                Return ResourceManager.GetString("sz03698", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03699() As String
            Get
                Return ResourceManager.GetString("sz03699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03700() As String
            Get
                Return ResourceManager.GetString("sz03700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03701() As String
            Get
                Return ResourceManager.GetString("sz03701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03702() As String
            Get
                Return ResourceManager.GetString("sz03702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03703() As String
            Get
                Return ResourceManager.GetString("sz03703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03704() As String
            Get
                Return ResourceManager.GetString("sz03704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03705() As String
            Get
                Return ResourceManager.GetString("sz03705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03706() As String
            Get
                Return ResourceManager.GetString("sz03706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03707() As String
            Get
                Return ResourceManager.GetString("sz03707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03708() As String
            Get
                Return ResourceManager.GetString("sz03708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03709() As String
            Get
                Return ResourceManager.GetString("sz03709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03710() As String
            Get
                Return ResourceManager.GetString("sz03710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03711() As String
            Get
                Return ResourceManager.GetString("sz03711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03712() As String
            Get
                Return ResourceManager.GetString("sz03712", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03713() As String
            Get
                Return ResourceManager.GetString("sz03713", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03714() As String
            Get
                Return ResourceManager.GetString("sz03714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03715() As String
            Get
                Return ResourceManager.GetString("sz03715", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03716() As String
            Get
                Return ResourceManager.GetString("sz03716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03717() As String
            Get
                Return ResourceManager.GetString("sz03717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03718() As String
            Get
                Return ResourceManager.GetString("sz03718", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03719() As String
            Get
                Return ResourceManager.GetString("sz03719", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03720() As String
            Get
                Return ResourceManager.GetString("sz03720", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03721() As String
            Get
                Return ResourceManager.GetString("sz03721", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03722() As String
            Get
                Return ResourceManager.GetString("sz03722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03723() As String
            Get
                Return ResourceManager.GetString("sz03723", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03724() As String
            Get
                Return ResourceManager.GetString("sz03724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03725() As String
            Get
                Return ResourceManager.GetString("sz03725", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03726() As String
            Get
                Return ResourceManager.GetString("sz03726", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03727() As String
            Get
                Return ResourceManager.GetString("sz03727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03728() As String
            Get
                Return ResourceManager.GetString("sz03728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03729() As String
            Get
                Return ResourceManager.GetString("sz03729", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03730() As String
            Get
                Return ResourceManager.GetString("sz03730", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03731() As String
            Get
                Return ResourceManager.GetString("sz03731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03732() As String
            Get
                Return ResourceManager.GetString("sz03732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03733() As String
            Get
                Return ResourceManager.GetString("sz03733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03734() As String
            Get
                Return ResourceManager.GetString("sz03734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03735() As String
            Get
                Return ResourceManager.GetString("sz03735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03736() As String
            Get
                Return ResourceManager.GetString("sz03736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03737() As String
            Get
                Return ResourceManager.GetString("sz03737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03738() As String
            Get
                Return ResourceManager.GetString("sz03738", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03739() As String
            Get
                Return ResourceManager.GetString("sz03739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03740() As String
            Get
                Return ResourceManager.GetString("sz03740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03741() As String
            Get
                Return ResourceManager.GetString("sz03741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03742() As String
            Get
                Return ResourceManager.GetString("sz03742", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03743() As String
            Get
                Return ResourceManager.GetString("sz03743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03744() As String
            Get
                Return ResourceManager.GetString("sz03744", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03745() As String
            Get
                Return ResourceManager.GetString("sz03745", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03793() As String
            Get
                Return ResourceManager.GetString("sz03793", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03794() As String
            Get
                Return ResourceManager.GetString("sz03794", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03795() As String
            Get
                Return ResourceManager.GetString("sz03795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03796() As String
            Get
                Return ResourceManager.GetString("sz03796", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03809() As String
            Get
                Return ResourceManager.GetString("sz03809", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03810() As String
            Get
                Return ResourceManager.GetString("sz03810", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03811() As String
            Get
                Return ResourceManager.GetString("sz03811", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03812() As String
            Get
                Return ResourceManager.GetString("sz03812", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03813() As String
            Get
                Return ResourceManager.GetString("sz03813", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03814() As String
            Get
                Return ResourceManager.GetString("sz03814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03815() As String
            Get
                Return ResourceManager.GetString("sz03815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03816() As String
            Get
                Return ResourceManager.GetString("sz03816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03825() As String
            Get
                Return ResourceManager.GetString("sz03825", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03826() As String
            Get
                Return ResourceManager.GetString("sz03826", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03827() As String
            Get
                Return ResourceManager.GetString("sz03827", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03828() As String
            Get
                Return ResourceManager.GetString("sz03828", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03829() As String
            Get
                Return ResourceManager.GetString("sz03829", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03830() As String
            Get
                Return ResourceManager.GetString("sz03830", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03831() As String
            Get
                Return ResourceManager.GetString("sz03831", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03832() As String
            Get
                Return ResourceManager.GetString("sz03832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03833() As String
            Get
                Return ResourceManager.GetString("sz03833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03834() As String
            Get
                Return ResourceManager.GetString("sz03834", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03835() As String
            Get
                Return ResourceManager.GetString("sz03835", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03836() As String
            Get
                Return ResourceManager.GetString("sz03836", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03837() As String
            Get
                Return ResourceManager.GetString("sz03837", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03838() As String
            Get
                Return ResourceManager.GetString("sz03838", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03839() As String
            Get
                Return ResourceManager.GetString("sz03839", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03840() As String
            Get
                Return ResourceManager.GetString("sz03840", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03841() As String
            Get
                Return ResourceManager.GetString("sz03841", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03842() As String
            Get
                Return ResourceManager.GetString("sz03842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03843() As String
            Get
                Return ResourceManager.GetString("sz03843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03844() As String
            Get
                Return ResourceManager.GetString("sz03844", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03845() As String
            Get
                Return ResourceManager.GetString("sz03845", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03846() As String
            Get
                Return ResourceManager.GetString("sz03846", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03847() As String
            Get
                Return ResourceManager.GetString("sz03847", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03848() As String
            Get
                Return ResourceManager.GetString("sz03848", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03849() As String
            Get
                Return ResourceManager.GetString("sz03849", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03850() As String
            Get
                Return ResourceManager.GetString("sz03850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03851() As String
            Get
                Return ResourceManager.GetString("sz03851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03852() As String
            Get
                Return ResourceManager.GetString("sz03852", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03853() As String
            Get
                Return ResourceManager.GetString("sz03853", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03854() As String
            Get
                Return ResourceManager.GetString("sz03854", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03855() As String
            Get
                Return ResourceManager.GetString("sz03855", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03856() As String
            Get
                Return ResourceManager.GetString("sz03856", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03857() As String
            Get
                Return ResourceManager.GetString("sz03857", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03858() As String
            Get
                Return ResourceManager.GetString("sz03858", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03889() As String
            Get
                Return ResourceManager.GetString("sz03889", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03890() As String
            Get
                Return ResourceManager.GetString("sz03890", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03891() As String
            Get
                Return ResourceManager.GetString("sz03891", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03892() As String
            Get
                Return ResourceManager.GetString("sz03892", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03893() As String
            Get
                Return ResourceManager.GetString("sz03893", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03894() As String
            Get
                Return ResourceManager.GetString("sz03894", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03895() As String
            Get
                Return ResourceManager.GetString("sz03895", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03905() As String
            Get
                Return ResourceManager.GetString("sz03905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03906() As String
            Get
                Return ResourceManager.GetString("sz03906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03907() As String
            Get
                Return ResourceManager.GetString("sz03907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03908() As String
            Get
                Return ResourceManager.GetString("sz03908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03909() As String
            Get
                Return ResourceManager.GetString("sz03909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03910() As String
            Get
                Return ResourceManager.GetString("sz03910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03911() As String
            Get
                Return ResourceManager.GetString("sz03911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03912() As String
            Get
                Return ResourceManager.GetString("sz03912", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03913() As String
            Get
                Return ResourceManager.GetString("sz03913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03914() As String
            Get
                Return ResourceManager.GetString("sz03914", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03915() As String
            Get
                Return ResourceManager.GetString("sz03915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03916() As String
            Get
                Return ResourceManager.GetString("sz03916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03917() As String
            Get
                Return ResourceManager.GetString("sz03917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03918() As String
            Get
                Return ResourceManager.GetString("sz03918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03919() As String
            Get
                Return ResourceManager.GetString("sz03919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03920() As String
            Get
                Return ResourceManager.GetString("sz03920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03921() As String
            Get
                Return ResourceManager.GetString("sz03921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03922() As String
            Get
                Return ResourceManager.GetString("sz03922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03923() As String
            Get
                Return ResourceManager.GetString("sz03923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03924() As String
            Get
                Return ResourceManager.GetString("sz03924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03925() As String
            Get
                Return ResourceManager.GetString("sz03925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03926() As String
            Get
                Return ResourceManager.GetString("sz03926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03927() As String
            Get
                Return ResourceManager.GetString("sz03927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03928() As String
            Get
                Return ResourceManager.GetString("sz03928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03929() As String
            Get
                Return ResourceManager.GetString("sz03929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03930() As String
            Get
                Return ResourceManager.GetString("sz03930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03931() As String
            Get
                Return ResourceManager.GetString("sz03931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03932() As String
            Get
                Return ResourceManager.GetString("sz03932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03933() As String
            Get
                Return ResourceManager.GetString("sz03933", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03934() As String
            Get
                Return ResourceManager.GetString("sz03934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03935() As String
            Get
                Return ResourceManager.GetString("sz03935", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03936() As String
            Get
                Return ResourceManager.GetString("sz03936", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03937() As String
            Get
                Return ResourceManager.GetString("sz03937", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03938() As String
            Get
                Return ResourceManager.GetString("sz03938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03939() As String
            Get
                Return ResourceManager.GetString("sz03939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03940() As String
            Get
                Return ResourceManager.GetString("sz03940", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03953() As String
            Get
                Return ResourceManager.GetString("sz03953", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03954() As String
            Get
                Return ResourceManager.GetString("sz03954", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03955() As String
            Get
                Return ResourceManager.GetString("sz03955", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03956() As String
            Get
                Return ResourceManager.GetString("sz03956", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03957() As String
            Get
                Return ResourceManager.GetString("sz03957", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03958() As String
            Get
                Return ResourceManager.GetString("sz03958", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03959() As String
            Get
                Return ResourceManager.GetString("sz03959", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03960() As String
            Get
                Return ResourceManager.GetString("sz03960", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03961() As String
            Get
                Return ResourceManager.GetString("sz03961", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03962() As String
            Get
                Return ResourceManager.GetString("sz03962", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03963() As String
            Get
                Return ResourceManager.GetString("sz03963", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03964() As String
            Get
                Return ResourceManager.GetString("sz03964", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03965() As String
            Get
                Return ResourceManager.GetString("sz03965", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03966() As String
            Get
                Return ResourceManager.GetString("sz03966", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03967() As String
            Get
                Return ResourceManager.GetString("sz03967", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03968() As String
            Get
                Return ResourceManager.GetString("sz03968", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03969() As String
            Get
                Return ResourceManager.GetString("sz03969", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03970() As String
            Get
                Return ResourceManager.GetString("sz03970", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03971() As String
            Get
                Return ResourceManager.GetString("sz03971", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03972() As String
            Get
                Return ResourceManager.GetString("sz03972", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03973() As String
            Get
                Return ResourceManager.GetString("sz03973", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03974() As String
            Get
                Return ResourceManager.GetString("sz03974", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03975() As String
            Get
                Return ResourceManager.GetString("sz03975", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03976() As String
            Get
                Return ResourceManager.GetString("sz03976", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03977() As String
            Get
                Return ResourceManager.GetString("sz03977", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03978() As String
            Get
                Return ResourceManager.GetString("sz03978", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03979() As String
            Get
                Return ResourceManager.GetString("sz03979", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03980() As String
            Get
                Return ResourceManager.GetString("sz03980", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03981() As String
            Get
                Return ResourceManager.GetString("sz03981", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03982() As String
            Get
                Return ResourceManager.GetString("sz03982", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03983() As String
            Get
                Return ResourceManager.GetString("sz03983", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03984() As String
            Get
                Return ResourceManager.GetString("sz03984", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03985() As String
            Get
                Return ResourceManager.GetString("sz03985", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03986() As String
            Get
                Return ResourceManager.GetString("sz03986", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03987() As String
            Get
                Return ResourceManager.GetString("sz03987", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03988() As String
            Get
                Return ResourceManager.GetString("sz03988", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03989() As String
            Get
                Return ResourceManager.GetString("sz03989", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz03990() As String
            Get
                Return ResourceManager.GetString("sz03990", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04001() As String
            Get
                Return ResourceManager.GetString("sz04001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04002() As String
            Get
                Return ResourceManager.GetString("sz04002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04003() As String
            Get
                Return ResourceManager.GetString("sz04003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04004() As String
            Get
                Return ResourceManager.GetString("sz04004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04005() As String
            Get
                Return ResourceManager.GetString("sz04005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04006() As String
            Get
                Return ResourceManager.GetString("sz04006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04007() As String
            Get
                Return ResourceManager.GetString("sz04007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04008() As String
            Get
                Return ResourceManager.GetString("sz04008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04009() As String
            Get
                Return ResourceManager.GetString("sz04009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04010() As String
            Get
                Return ResourceManager.GetString("sz04010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04011() As String
            Get
                Return ResourceManager.GetString("sz04011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04012() As String
            Get
                Return ResourceManager.GetString("sz04012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04013() As String
            Get
                Return ResourceManager.GetString("sz04013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04014() As String
            Get
                Return ResourceManager.GetString("sz04014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04015() As String
            Get
                Return ResourceManager.GetString("sz04015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04016() As String
            Get
                Return ResourceManager.GetString("sz04016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04017() As String
            Get
                Return ResourceManager.GetString("sz04017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04018() As String
            Get
                Return ResourceManager.GetString("sz04018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04019() As String
            Get
                Return ResourceManager.GetString("sz04019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04020() As String
            Get
                Return ResourceManager.GetString("sz04020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04021() As String
            Get
                Return ResourceManager.GetString("sz04021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04022() As String
            Get
                Return ResourceManager.GetString("sz04022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04023() As String
            Get
                Return ResourceManager.GetString("sz04023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04024() As String
            Get
                Return ResourceManager.GetString("sz04024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04025() As String
            Get
                Return ResourceManager.GetString("sz04025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04026() As String
            Get
                Return ResourceManager.GetString("sz04026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04027() As String
            Get
                Return ResourceManager.GetString("sz04027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04028() As String
            Get
                Return ResourceManager.GetString("sz04028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04029() As String
            Get
                Return ResourceManager.GetString("sz04029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04030() As String
            Get
                Return ResourceManager.GetString("sz04030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04031() As String
            Get
                Return ResourceManager.GetString("sz04031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04032() As String
            Get
                Return ResourceManager.GetString("sz04032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04033() As String
            Get
                Return ResourceManager.GetString("sz04033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04034() As String
            Get
                Return ResourceManager.GetString("sz04034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04035() As String
            Get
                Return ResourceManager.GetString("sz04035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04036() As String
            Get
                Return ResourceManager.GetString("sz04036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04037() As String
            Get
                Return ResourceManager.GetString("sz04037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04038() As String
            Get
                Return ResourceManager.GetString("sz04038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04039() As String
            Get
                Return ResourceManager.GetString("sz04039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04040() As String
            Get
                Return ResourceManager.GetString("sz04040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04041() As String
            Get
                Return ResourceManager.GetString("sz04041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04042() As String
            Get
                Return ResourceManager.GetString("sz04042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04043() As String
            Get
                Return ResourceManager.GetString("sz04043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04044() As String
            Get
                Return ResourceManager.GetString("sz04044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04045() As String
            Get
                Return ResourceManager.GetString("sz04045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04046() As String
            Get
                Return ResourceManager.GetString("sz04046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04047() As String
            Get
                Return ResourceManager.GetString("sz04047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04048() As String
            Get
                Return ResourceManager.GetString("sz04048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04049() As String
            Get
                Return ResourceManager.GetString("sz04049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04050() As String
            Get
                Return ResourceManager.GetString("sz04050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04051() As String
            Get
                Return ResourceManager.GetString("sz04051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04052() As String
            Get
                Return ResourceManager.GetString("sz04052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04053() As String
            Get
                Return ResourceManager.GetString("sz04053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04054() As String
            Get
                Return ResourceManager.GetString("sz04054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04055() As String
            Get
                Return ResourceManager.GetString("sz04055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04056() As String
            Get
                Return ResourceManager.GetString("sz04056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04057() As String
            Get
                Return ResourceManager.GetString("sz04057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04058() As String
            Get
                Return ResourceManager.GetString("sz04058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04059() As String
            Get
                Return ResourceManager.GetString("sz04059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04060() As String
            Get
                Return ResourceManager.GetString("sz04060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04061() As String
            Get
                Return ResourceManager.GetString("sz04061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04062() As String
            Get
                Return ResourceManager.GetString("sz04062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04063() As String
            Get
                Return ResourceManager.GetString("sz04063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04064() As String
            Get
                Return ResourceManager.GetString("sz04064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04065() As String
            Get
                Return ResourceManager.GetString("sz04065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04066() As String
            Get
                Return ResourceManager.GetString("sz04066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04067() As String
            Get
                Return ResourceManager.GetString("sz04067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04068() As String
            Get
                Return ResourceManager.GetString("sz04068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04069() As String
            Get
                Return ResourceManager.GetString("sz04069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04070() As String
            Get
                Return ResourceManager.GetString("sz04070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04071() As String
            Get
                Return ResourceManager.GetString("sz04071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04072() As String
            Get
                Return ResourceManager.GetString("sz04072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04073() As String
            Get
                Return ResourceManager.GetString("sz04073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04074() As String
            Get
                Return ResourceManager.GetString("sz04074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04081() As String
            Get
                Return ResourceManager.GetString("sz04081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04082() As String
            Get
                Return ResourceManager.GetString("sz04082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04083() As String
            Get
                Return ResourceManager.GetString("sz04083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04084() As String
            Get
                Return ResourceManager.GetString("sz04084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04085() As String
            Get
                Return ResourceManager.GetString("sz04085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04113() As String
            Get
                Return ResourceManager.GetString("sz04113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz04114() As String
            Get
                Return ResourceManager.GetString("sz04114", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
