Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("zalmeno.Report.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property MessageLLException() As String
            Get
                Return ResourceManager.GetString("MessageLLException", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageLLReportDirNotFoundException() As String
            Get
                Return ResourceManager.GetString("MessageLLReportDirNotFoundException", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageLLReportFileNotFoundException() As String
            Get
                Return ResourceManager.GetString("MessageLLReportFileNotFoundException", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageReportCreationException() As String
            Get
                Return ResourceManager.GetString("MessageReportCreationException", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageTitleText() As String
            Get
                Return ResourceManager.GetString("MessageTitleText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageTypeErrorText() As String
            Get
                Return ResourceManager.GetString("MessageTypeErrorText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageTypeExceptionText() As String
            Get
                Return ResourceManager.GetString("MessageTypeExceptionText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageTypeInfoText() As String
            Get
                Return ResourceManager.GetString("MessageTypeInfoText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportAnatomy3DCaption() As String
            Get
                Return ResourceManager.GetString("ReportAnatomy3DCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportEnergiestatusCaption() As String
            Get
                Return ResourceManager.GetString("ReportEnergiestatusCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportFooterCreatedOnText() As String
            Get
                Return ResourceManager.GetString("ReportFooterCreatedOnText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportFooterPageInfoText1() As String
            Get
                Return ResourceManager.GetString("ReportFooterPageInfoText1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportFooterPageInfoText2() As String
            Get
                Return ResourceManager.GetString("ReportFooterPageInfoText2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportPatientHandoutTitle() As String
            Get
                Return ResourceManager.GetString("ReportPatientHandoutTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportPatientTitleMen() As String
            Get
                Return ResourceManager.GetString("ReportPatientTitleMen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportPatientTitleWomen() As String
            Get
                Return ResourceManager.GetString("ReportPatientTitleWomen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportPriotestCaption() As String
            Get
                Return ResourceManager.GetString("ReportPriotestCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportVectorsCaption() As String
            Get
                Return ResourceManager.GetString("ReportVectorsCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportVectorsTitleChartA() As String
            Get
                Return ResourceManager.GetString("ReportVectorsTitleChartA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportVectorsTitleChartB() As String
            Get
                Return ResourceManager.GetString("ReportVectorsTitleChartB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportVectorsTitleChartC() As String
            Get
                Return ResourceManager.GetString("ReportVectorsTitleChartC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportVectorsTitleGV() As String
            Get
                Return ResourceManager.GetString("ReportVectorsTitleGV", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
