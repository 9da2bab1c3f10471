Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DecoderFichier_TG_SEPA
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DecoderFichier_TG_SEPA", GetType(Libelle_DecoderFichier_TG_SEPA).Assembly)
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
        
        Friend Shared ReadOnly Property TG_SEPA_Amt_InstdAmt() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_Amt_InstdAmt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_Cdtr_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_Cdtr_Nm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_CdtrAcct_Id_IBAN() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_CdtrAcct_Id_IBAN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_CdtrAgt_FinInstnId_BIC() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_CdtrAgt_FinInstnId_BIC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_ChrgBr() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_ChrgBr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_CreDtTm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_CreDtTm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_CtrlSum() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_CtrlSum", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_Dbtr_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_Dbtr_Nm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_DbtrAcct_Id_IBAN() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_DbtrAcct_Id_IBAN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_DbtrAgt_FinInstnId_BIC() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_DbtrAgt_FinInstnId_BIC", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_InitgPty_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_InitgPty_Nm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_MsgId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_MsgId", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_MsgId_INUTILE() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_MsgId_INUTILE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_NbOfTxs() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_NbOfTxs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtId_EndToEndId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtId_EndToEndId", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtId_InstrId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtId_InstrId", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtInfId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtInfId", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtInfId_INUTILE() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtInfId_INUTILE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtMtd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtMtd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtTpInf_CtgyPurp_Cd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtTpInf_CtgyPurp_Cd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_PmtTpInf_SvcLvl_Cd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_PmtTpInf_SvcLvl_Cd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_ReqdExctnDt() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_ReqdExctnDt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TG_SEPA_RmtInf_Ustrd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_RmtInf_Ustrd", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
