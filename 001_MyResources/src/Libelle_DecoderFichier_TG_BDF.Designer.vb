Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DecoderFichier_TG_BDF
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DecoderFichier_TG_BDF", GetType(Libelle_DecoderFichier_TG_BDF).Assembly)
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
        
        Friend Shared ReadOnly Property TG_BDF_54_INUTILE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_54_INUTILE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_CPT_REMETTANT() As String
            Get
                Return ResourceManager.GetString("TG_BDF_CPT_REMETTANT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_DATE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_DATE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_DOMICILIATION() As String
            Get
                Return ResourceManager.GetString("TG_BDF_DOMICILIATION", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_ETAB() As String
            Get
                Return ResourceManager.GetString("TG_BDF_ETAB", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_GUICHET() As String
            Get
                Return ResourceManager.GetString("TG_BDF_GUICHET", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_INUTILE4() As String
            Get
                Return ResourceManager.GetString("TG_BDF_INUTILE4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_INUTILE5() As String
            Get
                Return ResourceManager.GetString("TG_BDF_INUTILE5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_INUTILE6() As String
            Get
                Return ResourceManager.GetString("TG_BDF_INUTILE6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_LIBELLE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_LIBELLE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_LIGNE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_LIGNE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_MONNAIE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_MONNAIE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_MONTANT() As String
            Get
                Return ResourceManager.GetString("TG_BDF_MONTANT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_NNE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_NNE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_NOM() As String
            Get
                Return ResourceManager.GetString("TG_BDF_NOM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_NUM_LIGNE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_NUM_LIGNE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_REMETTANT() As String
            Get
                Return ResourceManager.GetString("TG_BDF_REMETTANT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_RIB() As String
            Get
                Return ResourceManager.GetString("TG_BDF_RIB", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_TITULAIRE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_TITULAIRE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_BDF_TYPE() As String
            Get
                Return ResourceManager.GetString("TG_BDF_TYPE", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
