Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DecoderFichier_CreancesGFC
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DecoderFichier_CreancesGFC", GetType(Libelle_DecoderFichier_CreancesGFC).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEADR1() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEADR1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEADR2() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEADR2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEANEX() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEANEX", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEANSCOL() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEANSCOL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMECL4() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMECL4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMECLD() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMECLD", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMECOM() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMECOM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEDATELIM() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEDATELIM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEDIV() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEDIV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEETA() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEETA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEETASCOL() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEETASCOL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEMONT() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEMONT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMENOCT() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMENOCT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMENOET() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMENOET", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEPAY() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEPAY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEREF() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEREF", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMERESP() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMERESP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMETRIM() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMETRIM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMETYPE() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMETYPE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreancesGFC_FMEVOYA() As String
            Get
                Return ResourceManager.GetString("CreancesGFC_FMEVOYA", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
