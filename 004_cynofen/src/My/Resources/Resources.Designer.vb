Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("cynofen.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property sz00289() As String
            Get
                Return ResourceManager.GetString("sz00289", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00290() As String
            Get
                Return ResourceManager.GetString("sz00290", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00291() As String
            Get
                Return ResourceManager.GetString("sz00291", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00292() As String
            Get
                Return ResourceManager.GetString("sz00292", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00293() As String
            Get
                Return ResourceManager.GetString("sz00293", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00294() As String
            Get
                Return ResourceManager.GetString("sz00294", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00295() As String
            Get
                Return ResourceManager.GetString("sz00295", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00296() As String
            Get
                Return ResourceManager.GetString("sz00296", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00297() As String
            Get
                Return ResourceManager.GetString("sz00297", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00298() As String
            Get
                Return ResourceManager.GetString("sz00298", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00299() As String
            Get
                Return ResourceManager.GetString("sz00299", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00300() As String
            Get
                Return ResourceManager.GetString("sz00300", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00301() As String
            Get
                Return ResourceManager.GetString("sz00301", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00302() As String
            Get
                Return ResourceManager.GetString("sz00302", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00303() As String
            Get
                Return ResourceManager.GetString("sz00303", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00304() As String
            Get
                Return ResourceManager.GetString("sz00304", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00305() As String
            Get
                Return ResourceManager.GetString("sz00305", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00306() As String
            Get
                Return ResourceManager.GetString("sz00306", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00307() As String
            Get
                Return ResourceManager.GetString("sz00307", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00308() As String
            Get
                Return ResourceManager.GetString("sz00308", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00309() As String
            Get
                Return ResourceManager.GetString("sz00309", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00310() As String
            Get
                Return ResourceManager.GetString("sz00310", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00311() As String
            Get
                Return ResourceManager.GetString("sz00311", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00312() As String
            Get
                Return ResourceManager.GetString("sz00312", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00313() As String
            Get
                Return ResourceManager.GetString("sz00313", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00314() As String
            Get
                Return ResourceManager.GetString("sz00314", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00315() As String
            Get
                Return ResourceManager.GetString("sz00315", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00316() As String
            Get
                Return ResourceManager.GetString("sz00316", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00317() As String
            Get
                Return ResourceManager.GetString("sz00317", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00318() As String
            Get
                Return ResourceManager.GetString("sz00318", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00319() As String
            Get
                Return ResourceManager.GetString("sz00319", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00320() As String
            Get
                Return ResourceManager.GetString("sz00320", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00321() As String
            Get
                Return ResourceManager.GetString("sz00321", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00322() As String
            Get
                Return ResourceManager.GetString("sz00322", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00323() As String
            Get
                Return ResourceManager.GetString("sz00323", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00324() As String
            Get
                Return ResourceManager.GetString("sz00324", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00325() As String
            Get
                Return ResourceManager.GetString("sz00325", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00326() As String
            Get
                Return ResourceManager.GetString("sz00326", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00327() As String
            Get
                Return ResourceManager.GetString("sz00327", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00328() As String
            Get
                Return ResourceManager.GetString("sz00328", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00329() As String
            Get
                Return ResourceManager.GetString("sz00329", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00330() As String
            Get
                Return ResourceManager.GetString("sz00330", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00331() As String
            Get
                Return ResourceManager.GetString("sz00331", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00332() As String
            Get
                Return ResourceManager.GetString("sz00332", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00333() As String
            Get
                Return ResourceManager.GetString("sz00333", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00334() As String
            Get
                Return ResourceManager.GetString("sz00334", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00335() As String
            Get
                Return ResourceManager.GetString("sz00335", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00336() As String
            Get
                Return ResourceManager.GetString("sz00336", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00337() As String
            Get
                Return ResourceManager.GetString("sz00337", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00338() As String
            Get
                Return ResourceManager.GetString("sz00338", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00339() As String
            Get
                Return ResourceManager.GetString("sz00339", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00340() As String
            Get
                Return ResourceManager.GetString("sz00340", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00341() As String
            Get
                Return ResourceManager.GetString("sz00341", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00342() As String
            Get
                Return ResourceManager.GetString("sz00342", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00343() As String
            Get
                Return ResourceManager.GetString("sz00343", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00344() As String
            Get
                Return ResourceManager.GetString("sz00344", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00345() As String
            Get
                Return ResourceManager.GetString("sz00345", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00346() As String
            Get
                Return ResourceManager.GetString("sz00346", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00347() As String
            Get
                Return ResourceManager.GetString("sz00347", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00348() As String
            Get
                Return ResourceManager.GetString("sz00348", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00349() As String
            Get
                Return ResourceManager.GetString("sz00349", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00350() As String
            Get
                Return ResourceManager.GetString("sz00350", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00351() As String
            Get
                Return ResourceManager.GetString("sz00351", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00352() As String
            Get
                Return ResourceManager.GetString("sz00352", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00353() As String
            Get
                Return ResourceManager.GetString("sz00353", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00354() As String
            Get
                Return ResourceManager.GetString("sz00354", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00355() As String
            Get
                Return ResourceManager.GetString("sz00355", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00356() As String
            Get
                Return ResourceManager.GetString("sz00356", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00465() As String
            Get
                Return ResourceManager.GetString("sz00465", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00466() As String
            Get
                Return ResourceManager.GetString("sz00466", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00467() As String
            Get
                Return ResourceManager.GetString("sz00467", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00468() As String
            Get
                Return ResourceManager.GetString("sz00468", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00469() As String
            Get
                Return ResourceManager.GetString("sz00469", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00470() As String
            Get
                Return ResourceManager.GetString("sz00470", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00471() As String
            Get
                Return ResourceManager.GetString("sz00471", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00472() As String
            Get
                Return ResourceManager.GetString("sz00472", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00473() As String
            Get
                Return ResourceManager.GetString("sz00473", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00474() As String
            Get
                Return ResourceManager.GetString("sz00474", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00475() As String
            Get
                Return ResourceManager.GetString("sz00475", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00476() As String
            Get
                Return ResourceManager.GetString("sz00476", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00477() As String
            Get
                Return ResourceManager.GetString("sz00477", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00478() As String
            Get
                Return ResourceManager.GetString("sz00478", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00479() As String
            Get
                Return ResourceManager.GetString("sz00479", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00480() As String
            Get
                Return ResourceManager.GetString("sz00480", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00481() As String
            Get
                Return ResourceManager.GetString("sz00481", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00482() As String
            Get
                Return ResourceManager.GetString("sz00482", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00483() As String
            Get
                Return ResourceManager.GetString("sz00483", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00484() As String
            Get
                Return ResourceManager.GetString("sz00484", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00497() As String
            Get
                Return ResourceManager.GetString("sz00497", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00498() As String
            Get
                Return ResourceManager.GetString("sz00498", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00499() As String
            Get
                Return ResourceManager.GetString("sz00499", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00500() As String
            Get
                Return ResourceManager.GetString("sz00500", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00501() As String
            Get
                Return ResourceManager.GetString("sz00501", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00502() As String
            Get
                Return ResourceManager.GetString("sz00502", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00503() As String
            Get
                Return ResourceManager.GetString("sz00503", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00504() As String
            Get
                Return ResourceManager.GetString("sz00504", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00513() As String
            Get
                Return ResourceManager.GetString("sz00513", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00514() As String
            Get
                Return ResourceManager.GetString("sz00514", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00515() As String
            Get
                Return ResourceManager.GetString("sz00515", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00516() As String
            Get
                Return ResourceManager.GetString("sz00516", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00529() As String
            Get
                Return ResourceManager.GetString("sz00529", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00530() As String
            Get
                Return ResourceManager.GetString("sz00530", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00531() As String
            Get
                Return ResourceManager.GetString("sz00531", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00532() As String
            Get
                Return ResourceManager.GetString("sz00532", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00545() As String
            Get
                Return ResourceManager.GetString("sz00545", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00546() As String
            Get
                Return ResourceManager.GetString("sz00546", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00547() As String
            Get
                Return ResourceManager.GetString("sz00547", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00548() As String
            Get
                Return ResourceManager.GetString("sz00548", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00549() As String
            Get
                Return ResourceManager.GetString("sz00549", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00550() As String
            Get
                Return ResourceManager.GetString("sz00550", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00551() As String
            Get
                Return ResourceManager.GetString("sz00551", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00552() As String
            Get
                Return ResourceManager.GetString("sz00552", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00553() As String
            Get
                Return ResourceManager.GetString("sz00553", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00554() As String
            Get
                Return ResourceManager.GetString("sz00554", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00555() As String
            Get
                Return ResourceManager.GetString("sz00555", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00556() As String
            Get
                Return ResourceManager.GetString("sz00556", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00557() As String
            Get
                Return ResourceManager.GetString("sz00557", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00558() As String
            Get
                Return ResourceManager.GetString("sz00558", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00559() As String
            Get
                Return ResourceManager.GetString("sz00559", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00577() As String
            Get
                Return ResourceManager.GetString("sz00577", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00593() As String
            Get
                Return ResourceManager.GetString("sz00593", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00594() As String
            Get
                Return ResourceManager.GetString("sz00594", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00595() As String
            Get
                Return ResourceManager.GetString("sz00595", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00609() As String
            Get
                Return ResourceManager.GetString("sz00609", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00610() As String
            Get
                Return ResourceManager.GetString("sz00610", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00611() As String
            Get
                Return ResourceManager.GetString("sz00611", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00612() As String
            Get
                Return ResourceManager.GetString("sz00612", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00613() As String
            Get
                Return ResourceManager.GetString("sz00613", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00614() As String
            Get
                Return ResourceManager.GetString("sz00614", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00615() As String
            Get
                Return ResourceManager.GetString("sz00615", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00616() As String
            Get
                Return ResourceManager.GetString("sz00616", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00705() As String
            Get
                Return ResourceManager.GetString("sz00705", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00706() As String
            Get
                Return ResourceManager.GetString("sz00706", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00707() As String
            Get
                Return ResourceManager.GetString("sz00707", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00708() As String
            Get
                Return ResourceManager.GetString("sz00708", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00709() As String
            Get
                Return ResourceManager.GetString("sz00709", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00710() As String
            Get
                Return ResourceManager.GetString("sz00710", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00711() As String
            Get
                Return ResourceManager.GetString("sz00711", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00712() As String
            Get
                Return ResourceManager.GetString("sz00712", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00713() As String
            Get
                Return ResourceManager.GetString("sz00713", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00714() As String
            Get
                Return ResourceManager.GetString("sz00714", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00715() As String
            Get
                Return ResourceManager.GetString("sz00715", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00716() As String
            Get
                Return ResourceManager.GetString("sz00716", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00717() As String
            Get
                Return ResourceManager.GetString("sz00717", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00718() As String
            Get
                Return ResourceManager.GetString("sz00718", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00719() As String
            Get
                Return ResourceManager.GetString("sz00719", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00720() As String
            Get
                Return ResourceManager.GetString("sz00720", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00721() As String
            Get
                Return ResourceManager.GetString("sz00721", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00722() As String
            Get
                Return ResourceManager.GetString("sz00722", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00723() As String
            Get
                Return ResourceManager.GetString("sz00723", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00724() As String
            Get
                Return ResourceManager.GetString("sz00724", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00725() As String
            Get
                Return ResourceManager.GetString("sz00725", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00726() As String
            Get
                Return ResourceManager.GetString("sz00726", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00727() As String
            Get
                Return ResourceManager.GetString("sz00727", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00728() As String
            Get
                Return ResourceManager.GetString("sz00728", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00729() As String
            Get
                Return ResourceManager.GetString("sz00729", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00730() As String
            Get
                Return ResourceManager.GetString("sz00730", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00731() As String
            Get
                Return ResourceManager.GetString("sz00731", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00732() As String
            Get
                Return ResourceManager.GetString("sz00732", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00733() As String
            Get
                Return ResourceManager.GetString("sz00733", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00734() As String
            Get
                Return ResourceManager.GetString("sz00734", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00735() As String
            Get
                Return ResourceManager.GetString("sz00735", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00736() As String
            Get
                Return ResourceManager.GetString("sz00736", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00737() As String
            Get
                Return ResourceManager.GetString("sz00737", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00738() As String
            Get
                Return ResourceManager.GetString("sz00738", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00739() As String
            Get
                Return ResourceManager.GetString("sz00739", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00740() As String
            Get
                Return ResourceManager.GetString("sz00740", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00741() As String
            Get
                Return ResourceManager.GetString("sz00741", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00742() As String
            Get
                Return ResourceManager.GetString("sz00742", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00743() As String
            Get
                Return ResourceManager.GetString("sz00743", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00744() As String
            Get
                Return ResourceManager.GetString("sz00744", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00745() As String
            Get
                Return ResourceManager.GetString("sz00745", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00746() As String
            Get
                Return ResourceManager.GetString("sz00746", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00747() As String
            Get
                Return ResourceManager.GetString("sz00747", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00748() As String
            Get
                Return ResourceManager.GetString("sz00748", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00749() As String
            Get
                Return ResourceManager.GetString("sz00749", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00750() As String
            Get
                Return ResourceManager.GetString("sz00750", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00751() As String
            Get
                Return ResourceManager.GetString("sz00751", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00752() As String
            Get
                Return ResourceManager.GetString("sz00752", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00753() As String
            Get
                Return ResourceManager.GetString("sz00753", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00754() As String
            Get
                Return ResourceManager.GetString("sz00754", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00755() As String
            Get
                Return ResourceManager.GetString("sz00755", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00756() As String
            Get
                Return ResourceManager.GetString("sz00756", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00757() As String
            Get
                Return ResourceManager.GetString("sz00757", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00758() As String
            Get
                Return ResourceManager.GetString("sz00758", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00759() As String
            Get
                Return ResourceManager.GetString("sz00759", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00760() As String
            Get
                Return ResourceManager.GetString("sz00760", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00761() As String
            Get
                Return ResourceManager.GetString("sz00761", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00762() As String
            Get
                Return ResourceManager.GetString("sz00762", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00763() As String
            Get
                Return ResourceManager.GetString("sz00763", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00764() As String
            Get
                Return ResourceManager.GetString("sz00764", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00765() As String
            Get
                Return ResourceManager.GetString("sz00765", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00766() As String
            Get
                Return ResourceManager.GetString("sz00766", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00767() As String
            Get
                Return ResourceManager.GetString("sz00767", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00768() As String
            Get
                Return ResourceManager.GetString("sz00768", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00769() As String
            Get
                Return ResourceManager.GetString("sz00769", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00770() As String
            Get
                Return ResourceManager.GetString("sz00770", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00771() As String
            Get
                Return ResourceManager.GetString("sz00771", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00772() As String
            Get
                Return ResourceManager.GetString("sz00772", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00773() As String
            Get
                Return ResourceManager.GetString("sz00773", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00774() As String
            Get
                Return ResourceManager.GetString("sz00774", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00775() As String
            Get
                Return ResourceManager.GetString("sz00775", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00776() As String
            Get
                Return ResourceManager.GetString("sz00776", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00777() As String
            Get
                Return ResourceManager.GetString("sz00777", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00778() As String
            Get
                Return ResourceManager.GetString("sz00778", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00779() As String
            Get
                Return ResourceManager.GetString("sz00779", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00780() As String
            Get
                Return ResourceManager.GetString("sz00780", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00781() As String
            Get
                Return ResourceManager.GetString("sz00781", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00782() As String
            Get
                Return ResourceManager.GetString("sz00782", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00783() As String
            Get
                Return ResourceManager.GetString("sz00783", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00784() As String
            Get
                Return ResourceManager.GetString("sz00784", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00785() As String
            Get
                Return ResourceManager.GetString("sz00785", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00786() As String
            Get
                Return ResourceManager.GetString("sz00786", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00787() As String
            Get
                Return ResourceManager.GetString("sz00787", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00788() As String
            Get
                Return ResourceManager.GetString("sz00788", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00789() As String
            Get
                Return ResourceManager.GetString("sz00789", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00790() As String
            Get
                Return ResourceManager.GetString("sz00790", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00791() As String
            Get
                Return ResourceManager.GetString("sz00791", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00792() As String
            Get
                Return ResourceManager.GetString("sz00792", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00793() As String
            Get
                Return ResourceManager.GetString("sz00793", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00794() As String
            Get
                Return ResourceManager.GetString("sz00794", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00795() As String
            Get
                Return ResourceManager.GetString("sz00795", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00796() As String
            Get
                Return ResourceManager.GetString("sz00796", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00797() As String
            Get
                Return ResourceManager.GetString("sz00797", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00798() As String
            Get
                Return ResourceManager.GetString("sz00798", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00799() As String
            Get
                Return ResourceManager.GetString("sz00799", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00800() As String
            Get
                Return ResourceManager.GetString("sz00800", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00801() As String
            Get
                Return ResourceManager.GetString("sz00801", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00802() As String
            Get
                Return ResourceManager.GetString("sz00802", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00803() As String
            Get
                Return ResourceManager.GetString("sz00803", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00804() As String
            Get
                Return ResourceManager.GetString("sz00804", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00805() As String
            Get
                Return ResourceManager.GetString("sz00805", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00806() As String
            Get
                Return ResourceManager.GetString("sz00806", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00807() As String
            Get
                Return ResourceManager.GetString("sz00807", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00808() As String
            Get
                Return ResourceManager.GetString("sz00808", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00809() As String
            Get
                Return ResourceManager.GetString("sz00809", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00810() As String
            Get
                Return ResourceManager.GetString("sz00810", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00811() As String
            Get
                Return ResourceManager.GetString("sz00811", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00812() As String
            Get
                Return ResourceManager.GetString("sz00812", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00813() As String
            Get
                Return ResourceManager.GetString("sz00813", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00814() As String
            Get
                Return ResourceManager.GetString("sz00814", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00815() As String
            Get
                Return ResourceManager.GetString("sz00815", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00816() As String
            Get
                Return ResourceManager.GetString("sz00816", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00817() As String
            Get
                Return ResourceManager.GetString("sz00817", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00818() As String
            Get
                Return ResourceManager.GetString("sz00818", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00849() As String
            Get
                Return ResourceManager.GetString("sz00849", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00850() As String
            Get
                Return ResourceManager.GetString("sz00850", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00851() As String
            Get
                Return ResourceManager.GetString("sz00851", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00852() As String
            Get
                Return ResourceManager.GetString("sz00852", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00853() As String
            Get
                Return ResourceManager.GetString("sz00853", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00854() As String
            Get
                Return ResourceManager.GetString("sz00854", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00855() As String
            Get
                Return ResourceManager.GetString("sz00855", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00856() As String
            Get
                Return ResourceManager.GetString("sz00856", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00857() As String
            Get
                Return ResourceManager.GetString("sz00857", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00858() As String
            Get
                Return ResourceManager.GetString("sz00858", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00859() As String
            Get
                Return ResourceManager.GetString("sz00859", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00860() As String
            Get
                Return ResourceManager.GetString("sz00860", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00861() As String
            Get
                Return ResourceManager.GetString("sz00861", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00862() As String
            Get
                Return ResourceManager.GetString("sz00862", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00863() As String
            Get
                Return ResourceManager.GetString("sz00863", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00864() As String
            Get
                Return ResourceManager.GetString("sz00864", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00865() As String
            Get
                Return ResourceManager.GetString("sz00865", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00866() As String
            Get
                Return ResourceManager.GetString("sz00866", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00867() As String
            Get
                Return ResourceManager.GetString("sz00867", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00868() As String
            Get
                Return ResourceManager.GetString("sz00868", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sz00869() As String
            Get
                Return ResourceManager.GetString("sz00869", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
