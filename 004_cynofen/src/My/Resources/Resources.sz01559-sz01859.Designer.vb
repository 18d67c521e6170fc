Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property sz01559() As String
            Get
                Return ResourceManager.GetString("sz01559", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01560() As String
            Get
                Return ResourceManager.GetString("sz01560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01561() As String
            Get
                Return ResourceManager.GetString("sz01561", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01562() As String
            Get
                Return ResourceManager.GetString("sz01562", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01563() As String
            Get
                Return ResourceManager.GetString("sz01563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01564() As String
            Get
                Return ResourceManager.GetString("sz01564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01565() As String
            Get
                Return ResourceManager.GetString("sz01565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01566() As String
            Get
                Return ResourceManager.GetString("sz01566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01567() As String
            Get
                Return ResourceManager.GetString("sz01567", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01568() As String
            Get
                Return ResourceManager.GetString("sz01568", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01569() As String
            Get
                Return ResourceManager.GetString("sz01569", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01570() As String
            Get
                Return ResourceManager.GetString("sz01570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01571() As String
            Get
                Return ResourceManager.GetString("sz01571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01572() As String
            Get
                Return ResourceManager.GetString("sz01572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01573() As String
            Get
                Return ResourceManager.GetString("sz01573", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01574() As String
            Get
                Return ResourceManager.GetString("sz01574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01575() As String
            Get
                Return ResourceManager.GetString("sz01575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01576() As String
            Get
                Return ResourceManager.GetString("sz01576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01577() As String
            Get
                Return ResourceManager.GetString("sz01577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01578() As String
            Get
                Return ResourceManager.GetString("sz01578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01579() As String
            Get
                Return ResourceManager.GetString("sz01579", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01580() As String
            Get
                Return ResourceManager.GetString("sz01580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01581() As String
            Get
                Return ResourceManager.GetString("sz01581", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01582() As String
            Get
                Return ResourceManager.GetString("sz01582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01583() As String
            Get
                Return ResourceManager.GetString("sz01583", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01584() As String
            Get
                Return ResourceManager.GetString("sz01584", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01585() As String
            Get
                Return ResourceManager.GetString("sz01585", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01586() As String
            Get
                Return ResourceManager.GetString("sz01586", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01587() As String
            Get
                Return ResourceManager.GetString("sz01587", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01588() As String
            Get
                Return ResourceManager.GetString("sz01588", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01589() As String
            Get
                Return ResourceManager.GetString("sz01589", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01590() As String
            Get
                Return ResourceManager.GetString("sz01590", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01591() As String
            Get
                Return ResourceManager.GetString("sz01591", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01592() As String
            Get
                Return ResourceManager.GetString("sz01592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01593() As String
            Get
                Return ResourceManager.GetString("sz01593", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01594() As String
            Get
                Return ResourceManager.GetString("sz01594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01595() As String
            Get
                Return ResourceManager.GetString("sz01595", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01596() As String
            Get
                Return ResourceManager.GetString("sz01596", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01597() As String
            Get
                Return ResourceManager.GetString("sz01597", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01598() As String
            Get
                Return ResourceManager.GetString("sz01598", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01599() As String
            Get
                Return ResourceManager.GetString("sz01599", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01600() As String
            Get
                Return ResourceManager.GetString("sz01600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01601() As String
            Get
                Return ResourceManager.GetString("sz01601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01602() As String
            Get
                Return ResourceManager.GetString("sz01602", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01603() As String
            Get
                Return ResourceManager.GetString("sz01603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01604() As String
            Get
                Return ResourceManager.GetString("sz01604", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01605() As String
            Get
                Return ResourceManager.GetString("sz01605", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01606() As String
            Get
                Return ResourceManager.GetString("sz01606", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01607() As String
            Get
                Return ResourceManager.GetString("sz01607", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01608() As String
            Get
                Return ResourceManager.GetString("sz01608", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01609() As String
            Get
                Return ResourceManager.GetString("sz01609", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01610() As String
            Get
                Return ResourceManager.GetString("sz01610", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01611() As String
            Get
                Return ResourceManager.GetString("sz01611", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01612() As String
            Get
                Return ResourceManager.GetString("sz01612", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01613() As String
            Get
                Return ResourceManager.GetString("sz01613", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01614() As String
            Get
                Return ResourceManager.GetString("sz01614", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01615() As String
            Get
                Return ResourceManager.GetString("sz01615", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01616() As String
            Get
                Return ResourceManager.GetString("sz01616", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01617() As String
            Get
                Return ResourceManager.GetString("sz01617", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01618() As String
            Get
                Return ResourceManager.GetString("sz01618", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01619() As String
            Get
                Return ResourceManager.GetString("sz01619", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01620() As String
            Get
                Return ResourceManager.GetString("sz01620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01621() As String
            Get
                Return ResourceManager.GetString("sz01621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01622() As String
            Get
                Return ResourceManager.GetString("sz01622", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01623() As String
            Get
                Return ResourceManager.GetString("sz01623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01624() As String
            Get
                Return ResourceManager.GetString("sz01624", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01625() As String
            Get
                Return ResourceManager.GetString("sz01625", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01626() As String
            Get
                Return ResourceManager.GetString("sz01626", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01627() As String
            Get
                Return ResourceManager.GetString("sz01627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01628() As String
            Get
                Return ResourceManager.GetString("sz01628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01629() As String
            Get
                Return ResourceManager.GetString("sz01629", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01630() As String
            Get
                Return ResourceManager.GetString("sz01630", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01631() As String
            Get
                Return ResourceManager.GetString("sz01631", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01632() As String
            Get
                Return ResourceManager.GetString("sz01632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01633() As String
            Get
                Return ResourceManager.GetString("sz01633", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01634() As String
            Get
                Return ResourceManager.GetString("sz01634", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01635() As String
            Get
                Return ResourceManager.GetString("sz01635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01636() As String
            Get
                Return ResourceManager.GetString("sz01636", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01637() As String
            Get
                Return ResourceManager.GetString("sz01637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01638() As String
            Get
                Return ResourceManager.GetString("sz01638", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01639() As String
            Get
                Return ResourceManager.GetString("sz01639", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01640() As String
            Get
                Return ResourceManager.GetString("sz01640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01641() As String
            Get
                Return ResourceManager.GetString("sz01641", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01642() As String
            Get
                Return ResourceManager.GetString("sz01642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01643() As String
            Get
                Return ResourceManager.GetString("sz01643", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01644() As String
            Get
                Return ResourceManager.GetString("sz01644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01645() As String
            Get
                Return ResourceManager.GetString("sz01645", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01646() As String
            Get
                Return ResourceManager.GetString("sz01646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01647() As String
            Get
                Return ResourceManager.GetString("sz01647", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01648() As String
            Get
                Return ResourceManager.GetString("sz01648", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01649() As String
            Get
                Return ResourceManager.GetString("sz01649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01650() As String
            Get
                Return ResourceManager.GetString("sz01650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01651() As String
            Get
                Return ResourceManager.GetString("sz01651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01652() As String
            Get
                Return ResourceManager.GetString("sz01652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01653() As String
            Get
                Return ResourceManager.GetString("sz01653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01654() As String
            Get
                Return ResourceManager.GetString("sz01654", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01655() As String
            Get
                Return ResourceManager.GetString("sz01655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01656() As String
            Get
                Return ResourceManager.GetString("sz01656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01657() As String
            Get
                Return ResourceManager.GetString("sz01657", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01658() As String
            Get
                Return ResourceManager.GetString("sz01658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01659() As String
            Get
                Return ResourceManager.GetString("sz01659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01660() As String
            Get
                Return ResourceManager.GetString("sz01660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01661() As String
            Get
                Return ResourceManager.GetString("sz01661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01662() As String
            Get
                Return ResourceManager.GetString("sz01662", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01663() As String
            Get
                Return ResourceManager.GetString("sz01663", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01664() As String
            Get
                Return ResourceManager.GetString("sz01664", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01665() As String
            Get
                Return ResourceManager.GetString("sz01665", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01666() As String
            Get
                Return ResourceManager.GetString("sz01666", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01667() As String
            Get
                Return ResourceManager.GetString("sz01667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01668() As String
            Get
                Return ResourceManager.GetString("sz01668", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01669() As String
            Get
                Return ResourceManager.GetString("sz01669", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01670() As String
            Get
                Return ResourceManager.GetString("sz01670", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01671() As String
            Get
                Return ResourceManager.GetString("sz01671", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01672() As String
            Get
                Return ResourceManager.GetString("sz01672", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01673() As String
            Get
                Return ResourceManager.GetString("sz01673", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01674() As String
            Get
                Return ResourceManager.GetString("sz01674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01675() As String
            Get
                Return ResourceManager.GetString("sz01675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01676() As String
            Get
                Return ResourceManager.GetString("sz01676", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01677() As String
            Get
                Return ResourceManager.GetString("sz01677", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01678() As String
            Get
                Return ResourceManager.GetString("sz01678", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01679() As String
            Get
                Return ResourceManager.GetString("sz01679", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01680() As String
            Get
                Return ResourceManager.GetString("sz01680", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01681() As String
            Get
                Return ResourceManager.GetString("sz01681", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01682() As String
            Get
                Return ResourceManager.GetString("sz01682", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01683() As String
            Get
                Return ResourceManager.GetString("sz01683", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01684() As String
            Get
                Return ResourceManager.GetString("sz01684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01685() As String
            Get
                Return ResourceManager.GetString("sz01685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01686() As String
            Get
                Return ResourceManager.GetString("sz01686", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01687() As String
            Get
                Return ResourceManager.GetString("sz01687", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01688() As String
            Get
                Return ResourceManager.GetString("sz01688", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01689() As String
            Get
                Return ResourceManager.GetString("sz01689", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01690() As String
            Get
                Return ResourceManager.GetString("sz01690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01691() As String
            Get
                Return ResourceManager.GetString("sz01691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01692() As String
            Get
                Return ResourceManager.GetString("sz01692", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01693() As String
            Get
                Return ResourceManager.GetString("sz01693", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01694() As String
            Get
                Return ResourceManager.GetString("sz01694", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01695() As String
            Get
                Return ResourceManager.GetString("sz01695", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01696() As String
            Get
                Return ResourceManager.GetString("sz01696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01697() As String
            Get
                Return ResourceManager.GetString("sz01697", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01698() As String
            Get
                Return ResourceManager.GetString("sz01698", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01699() As String
            Get
                Return ResourceManager.GetString("sz01699", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01700() As String
            Get
                Return ResourceManager.GetString("sz01700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01701() As String
            Get
                Return ResourceManager.GetString("sz01701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01702() As String
            Get
                Return ResourceManager.GetString("sz01702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01703() As String
            Get
                Return ResourceManager.GetString("sz01703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01704() As String
            Get
                Return ResourceManager.GetString("sz01704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01705() As String
            Get
                Return ResourceManager.GetString("sz01705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01706() As String
            Get
                Return ResourceManager.GetString("sz01706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01707() As String
            Get
                Return ResourceManager.GetString("sz01707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01708() As String
            Get
                Return ResourceManager.GetString("sz01708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01709() As String
            Get
                Return ResourceManager.GetString("sz01709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01710() As String
            Get
                Return ResourceManager.GetString("sz01710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01711() As String
            Get
                Return ResourceManager.GetString("sz01711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01712() As String
            Get
                Return ResourceManager.GetString("sz01712", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01713() As String
            Get
                Return ResourceManager.GetString("sz01713", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01714() As String
            Get
                Return ResourceManager.GetString("sz01714", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01715() As String
            Get
                Return ResourceManager.GetString("sz01715", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01716() As String
            Get
                Return ResourceManager.GetString("sz01716", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01717() As String
            Get
                Return ResourceManager.GetString("sz01717", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01718() As String
            Get
                Return ResourceManager.GetString("sz01718", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01719() As String
            Get
                Return ResourceManager.GetString("sz01719", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01720() As String
            Get
                Return ResourceManager.GetString("sz01720", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01721() As String
            Get
                Return ResourceManager.GetString("sz01721", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01722() As String
            Get
                Return ResourceManager.GetString("sz01722", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01723() As String
            Get
                Return ResourceManager.GetString("sz01723", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01724() As String
            Get
                Return ResourceManager.GetString("sz01724", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01725() As String
            Get
                Return ResourceManager.GetString("sz01725", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01726() As String
            Get
                Return ResourceManager.GetString("sz01726", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01727() As String
            Get
                Return ResourceManager.GetString("sz01727", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01728() As String
            Get
                Return ResourceManager.GetString("sz01728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01729() As String
            Get
                Return ResourceManager.GetString("sz01729", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01730() As String
            Get
                Return ResourceManager.GetString("sz01730", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01731() As String
            Get
                Return ResourceManager.GetString("sz01731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01732() As String
            Get
                Return ResourceManager.GetString("sz01732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01733() As String
            Get
                Return ResourceManager.GetString("sz01733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01734() As String
            Get
                Return ResourceManager.GetString("sz01734", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01735() As String
            Get
                Return ResourceManager.GetString("sz01735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01736() As String
            Get
                Return ResourceManager.GetString("sz01736", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01737() As String
            Get
                Return ResourceManager.GetString("sz01737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01738() As String
            Get
                Return ResourceManager.GetString("sz01738", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01739() As String
            Get
                Return ResourceManager.GetString("sz01739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01740() As String
            Get
                Return ResourceManager.GetString("sz01740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01741() As String
            Get
                Return ResourceManager.GetString("sz01741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01742() As String
            Get
                Return ResourceManager.GetString("sz01742", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01743() As String
            Get
                Return ResourceManager.GetString("sz01743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01744() As String
            Get
                Return ResourceManager.GetString("sz01744", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01745() As String
            Get
                Return ResourceManager.GetString("sz01745", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01746() As String
            Get
                Return ResourceManager.GetString("sz01746", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01747() As String
            Get
                Return ResourceManager.GetString("sz01747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01748() As String
            Get
                Return ResourceManager.GetString("sz01748", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01749() As String
            Get
                Return ResourceManager.GetString("sz01749", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01750() As String
            Get
                Return ResourceManager.GetString("sz01750", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01751() As String
            Get
                Return ResourceManager.GetString("sz01751", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01752() As String
            Get
                Return ResourceManager.GetString("sz01752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01753() As String
            Get
                Return ResourceManager.GetString("sz01753", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01754() As String
            Get
                Return ResourceManager.GetString("sz01754", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01755() As String
            Get
                Return ResourceManager.GetString("sz01755", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01756() As String
            Get
                Return ResourceManager.GetString("sz01756", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01757() As String
            Get
                Return ResourceManager.GetString("sz01757", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01758() As String
            Get
                Return ResourceManager.GetString("sz01758", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01759() As String
            Get
                Return ResourceManager.GetString("sz01759", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01760() As String
            Get
                Return ResourceManager.GetString("sz01760", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01761() As String
            Get
                Return ResourceManager.GetString("sz01761", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01762() As String
            Get
                Return ResourceManager.GetString("sz01762", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01763() As String
            Get
                Return ResourceManager.GetString("sz01763", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01764() As String
            Get
                Return ResourceManager.GetString("sz01764", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01765() As String
            Get
                Return ResourceManager.GetString("sz01765", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01766() As String
            Get
                Return ResourceManager.GetString("sz01766", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01767() As String
            Get
                Return ResourceManager.GetString("sz01767", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01768() As String
            Get
                Return ResourceManager.GetString("sz01768", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01769() As String
            Get
                Return ResourceManager.GetString("sz01769", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01770() As String
            Get
                Return ResourceManager.GetString("sz01770", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01771() As String
            Get
                Return ResourceManager.GetString("sz01771", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01772() As String
            Get
                Return ResourceManager.GetString("sz01772", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01773() As String
            Get
                Return ResourceManager.GetString("sz01773", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01774() As String
            Get
                Return ResourceManager.GetString("sz01774", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01775() As String
            Get
                Return ResourceManager.GetString("sz01775", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01776() As String
            Get
                Return ResourceManager.GetString("sz01776", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01777() As String
            Get
                Return ResourceManager.GetString("sz01777", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01778() As String
            Get
                Return ResourceManager.GetString("sz01778", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01779() As String
            Get
                Return ResourceManager.GetString("sz01779", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01780() As String
            Get
                Return ResourceManager.GetString("sz01780", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01781() As String
            Get
                Return ResourceManager.GetString("sz01781", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01782() As String
            Get
                Return ResourceManager.GetString("sz01782", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01783() As String
            Get
                Return ResourceManager.GetString("sz01783", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01784() As String
            Get
                Return ResourceManager.GetString("sz01784", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01785() As String
            Get
                Return ResourceManager.GetString("sz01785", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01786() As String
            Get
                Return ResourceManager.GetString("sz01786", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01787() As String
            Get
                Return ResourceManager.GetString("sz01787", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01788() As String
            Get
                Return ResourceManager.GetString("sz01788", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01789() As String
            Get
                Return ResourceManager.GetString("sz01789", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01790() As String
            Get
                Return ResourceManager.GetString("sz01790", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01791() As String
            Get
                Return ResourceManager.GetString("sz01791", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01792() As String
            Get
                Return ResourceManager.GetString("sz01792", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01793() As String
            Get
                Return ResourceManager.GetString("sz01793", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01794() As String
            Get
                Return ResourceManager.GetString("sz01794", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01795() As String
            Get
                Return ResourceManager.GetString("sz01795", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01796() As String
            Get
                Return ResourceManager.GetString("sz01796", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01797() As String
            Get
                Return ResourceManager.GetString("sz01797", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01798() As String
            Get
                Return ResourceManager.GetString("sz01798", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01799() As String
            Get
                Return ResourceManager.GetString("sz01799", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01800() As String
            Get
                Return ResourceManager.GetString("sz01800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01801() As String
            Get
                Return ResourceManager.GetString("sz01801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01802() As String
            Get
                Return ResourceManager.GetString("sz01802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01803() As String
            Get
                Return ResourceManager.GetString("sz01803", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01804() As String
            Get
                Return ResourceManager.GetString("sz01804", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01805() As String
            Get
                Return ResourceManager.GetString("sz01805", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01806() As String
            Get
                Return ResourceManager.GetString("sz01806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01807() As String
            Get
                Return ResourceManager.GetString("sz01807", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01808() As String
            Get
                Return ResourceManager.GetString("sz01808", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01809() As String
            Get
                Return ResourceManager.GetString("sz01809", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01810() As String
            Get
                Return ResourceManager.GetString("sz01810", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01811() As String
            Get
                Return ResourceManager.GetString("sz01811", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01812() As String
            Get
                Return ResourceManager.GetString("sz01812", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01841() As String
            Get
                Return ResourceManager.GetString("sz01841", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01842() As String
            Get
                Return ResourceManager.GetString("sz01842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01843() As String
            Get
                Return ResourceManager.GetString("sz01843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01844() As String
            Get
                Return ResourceManager.GetString("sz01844", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01845() As String
            Get
                Return ResourceManager.GetString("sz01845", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01846() As String
            Get
                Return ResourceManager.GetString("sz01846", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01847() As String
            Get
                Return ResourceManager.GetString("sz01847", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01848() As String
            Get
                Return ResourceManager.GetString("sz01848", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01849() As String
            Get
                Return ResourceManager.GetString("sz01849", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01850() As String
            Get
                Return ResourceManager.GetString("sz01850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01851() As String
            Get
                Return ResourceManager.GetString("sz01851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01852() As String
            Get
                Return ResourceManager.GetString("sz01852", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01853() As String
            Get
                Return ResourceManager.GetString("sz01853", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01854() As String
            Get
                Return ResourceManager.GetString("sz01854", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01855() As String
            Get
                Return ResourceManager.GetString("sz01855", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01856() As String
            Get
                Return ResourceManager.GetString("sz01856", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01857() As String
            Get
                Return ResourceManager.GetString("sz01857", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01858() As String
            Get
                Return ResourceManager.GetString("sz01858", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sz01859() As String
            Get
                Return ResourceManager.GetString("sz01859", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
