Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DecoderFichier_TG_GFC
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DecoderFichier_TG_GFC", GetType(Libelle_DecoderFichier_TG_GFC).Assembly)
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
        
        Friend Shared ReadOnly Property TG_GFC_54_INUTILE() As String
            Get
                Return ResourceManager.GetString("TG_GFC_54_INUTILE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_DOMICILIATION() As String
            Get
                Return ResourceManager.GetString("TG_GFC_DOMICILIATION", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_INUTILE6() As String
            Get
                Return ResourceManager.GetString("TG_GFC_INUTILE6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_INUTILE75() As String
            Get
                Return ResourceManager.GetString("TG_GFC_INUTILE75", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_LIBELLE() As String
            Get
                Return ResourceManager.GetString("TG_GFC_LIBELLE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_LIGNE() As String
            Get
                Return ResourceManager.GetString("TG_GFC_LIGNE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_MONTANT() As String
            Get
                Return ResourceManager.GetString("TG_GFC_MONTANT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_RIB() As String
            Get
                Return ResourceManager.GetString("TG_GFC_RIB", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_GFC_TITULAIRE() As String
            Get
                Return ResourceManager.GetString("TG_GFC_TITULAIRE", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
