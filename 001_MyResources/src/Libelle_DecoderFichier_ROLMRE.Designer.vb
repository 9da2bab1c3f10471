Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DecoderFichier_ROLMRE
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DecoderFichier_ROLMRE", GetType(Libelle_DecoderFichier_ROLMRE).Assembly)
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
        
        Friend Shared ReadOnly Property ROL_0() As String
            Get
                Return ResourceManager.GetString("ROL_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_ADR() As String
            Get
                Return ResourceManager.GetString("ROL_ADR", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_ART() As String
            Get
                Return ResourceManager.GetString("ROL_ART", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_ASS() As String
            Get
                Return ResourceManager.GetString("ROL_ASS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_CLE1() As String
            Get
                Return ResourceManager.GetString("ROL_CLE1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_CLE2() As String
            Get
                Return ResourceManager.GetString("ROL_CLE2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_CLI() As String
            Get
                Return ResourceManager.GetString("ROL_CLI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_CNM() As String
            Get
                Return ResourceManager.GetString("ROL_CNM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_COL() As String
            Get
                Return ResourceManager.GetString("ROL_COL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_CP() As String
            Get
                Return ResourceManager.GetString("ROL_CP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_CVI() As String
            Get
                Return ResourceManager.GetString("ROL_CVI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_DAT() As String
            Get
                Return ResourceManager.GetString("ROL_DAT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_DEB() As String
            Get
                Return ResourceManager.GetString("ROL_DEB", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_DET() As String
            Get
                Return ResourceManager.GetString("ROL_DET", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_DIS() As String
            Get
                Return ResourceManager.GetString("ROL_DIS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_EAU() As String
            Get
                Return ResourceManager.GetString("ROL_EAU", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_ESPACE() As String
            Get
                Return ResourceManager.GetString("ROL_ESPACE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_EX() As String
            Get
                Return ResourceManager.GetString("ROL_EX", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_FILLER() As String
            Get
                Return ResourceManager.GetString("ROL_FILLER", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_LOC() As String
            Get
                Return ResourceManager.GetString("ROL_LOC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_MONNAI() As String
            Get
                Return ResourceManager.GetString("ROL_MONNAI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_MVT() As String
            Get
                Return ResourceManager.GetString("ROL_MVT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_NAT() As String
            Get
                Return ResourceManager.GetString("ROL_NAT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_NMAJ() As String
            Get
                Return ResourceManager.GetString("ROL_NMAJ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_NOM() As String
            Get
                Return ResourceManager.GetString("ROL_NOM", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_ORU() As String
            Get
                Return ResourceManager.GetString("ROL_ORU", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_OVI() As String
            Get
                Return ResourceManager.GetString("ROL_OVI", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_PER() As String
            Get
                Return ResourceManager.GetString("ROL_PER", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_PRE() As String
            Get
                Return ResourceManager.GetString("ROL_PRE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_RCL() As String
            Get
                Return ResourceManager.GetString("ROL_RCL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_RCO() As String
            Get
                Return ResourceManager.GetString("ROL_RCO", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_REC() As String
            Get
                Return ResourceManager.GetString("ROL_REC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_RET() As String
            Get
                Return ResourceManager.GetString("ROL_RET", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_RGU() As String
            Get
                Return ResourceManager.GetString("ROL_RGU", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_ROL() As String
            Get
                Return ResourceManager.GetString("ROL_ROL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_SCH() As String
            Get
                Return ResourceManager.GetString("ROL_SCH", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_TIT() As String
            Get
                Return ResourceManager.GetString("ROL_TIT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_TOT() As String
            Get
                Return ResourceManager.GetString("ROL_TOT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_TVA() As String
            Get
                Return ResourceManager.GetString("ROL_TVA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_TVE() As String
            Get
                Return ResourceManager.GetString("ROL_TVE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ROL_VER() As String
            Get
                Return ResourceManager.GetString("ROL_VER", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
