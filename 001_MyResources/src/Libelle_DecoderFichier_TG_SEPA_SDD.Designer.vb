Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DecoderFichier_TG_SEPA_SDD
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DecoderFichier_TG_SEPA_SDD", GetType(Libelle_DecoderFichier_TG_SEPA_SDD).Assembly)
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
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à InitgPty.Nm_TG01.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_Cdtr_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_Cdtr_Nm", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.DbtrAcct.Id.IBAN.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_CdtrAcct_Id_IBAN() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_CdtrAcct_Id_IBAN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.DbtrAgt.FinInstnId.BIC.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_CdtrAgt_FinInstnId_BIC() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_CdtrAgt_FinInstnId_BIC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtTpInf.CtgyPurp.Prtry.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_CdtrSchmeId_Id_PrvtId_Othr_Id() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_CdtrSchmeId_Id_PrvtId_Othr_Id", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtTpInf.CtgyPurp.Cd.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_CdtrSchmeId_Id_PrvtId_Othr_SchmeNm_Prtry() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_CdtrSchmeId_Id_PrvtId_Othr_SchmeNm_Prtry", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtInf.ChrgBr = &quot;SLEV&quot;.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_ChrgBr() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_ChrgBr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à GrpHdr.CreDtTm.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_CreDtTm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_CreDtTm", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à GrpHdr.CtrlSum.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_CtrlSum() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_CtrlSum", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.Dbtr.Nm.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_Dbtr_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_Dbtr_Nm", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.DbtrAcct.Id.IBAN.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_DbtrAcct_Id_IBAN() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_DbtrAcct_Id_IBAN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.DbtrAgt.FinInstnId.BIC.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_DbtrAgt_FinInstnId_BIC() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_DbtrAgt_FinInstnId_BIC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTx.MndtRltdInf.AmdmntInd.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_DrctDbtTx_MndtRltdInf_AmdmntInd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_DrctDbtTx_MndtRltdInf_AmdmntInd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTx.MndtRltdInf.DtOfSgntr.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_DrctDbtTx_MndtRltdInf_DtOfSgntr() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_DrctDbtTx_MndtRltdInf_DtOfSgntr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTx.MndtRltdInf.MndtId.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_DrctDbtTx_MndtRltdInf_MndtId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_DrctDbtTx_MndtRltdInf_MndtId", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à InitgPty.Nm_TG01.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_InitgPty_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_InitgPty_Nm", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.InstdAmt.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_InstdAmt() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_InstdAmt", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à GrpHdr.MsgId. 
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_MsgId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_MsgId", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à GrpHdr.MsgId.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_MsgId_INUTILE() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_MsgId_INUTILE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à GrpHdr.NbOfTxs.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_NbOfTxs() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_NbOfTxs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DirctDbtTxInf.PmtId.EndToEndId.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtId_EndToEndId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtId_EndToEndId", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtInf.PmtInfId.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtInfId() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtInfId", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtNf.PmtInfId.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtInfId_INUTILE() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtInfId_INUTILE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtInf.PmtMtd = &quot;DD&quot;.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtMtd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtMtd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtTpInf.LclInstrm.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtTpInf_LclInstrm_Cd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtTpInf_LclInstrm_Cd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtTpInf.SeqTp.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtTpInf_SeqTp() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtTpInf_SeqTp", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtTpInf.SvcLvl.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_PmtTpInf_SvcLvl_Cd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_PmtTpInf_SvcLvl_Cd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.ReqdColltnDt.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_ReqdColltnDt() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_ReqdColltnDt", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à DrctDbtTxInf.RmtInf.Ustrd.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_RmtInf_Ustrd() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_RmtInf_Ustrd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtInf.UltmtCdtr.Id.OrgId.Othr.Id.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_UltmtCdtr_Id_OrgId_Othr_Id() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_UltmtCdtr_Id_OrgId_Othr_Id", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une chaîne localisée semblable à PmtInf.UltmtCdtr.Nm.
        '''</summary>
        Friend Shared ReadOnly Property TG_SEPA_SDD_UltmtCdtr_Nm() As String
            Get
                Return ResourceManager.GetString("TG_SEPA_SDD_UltmtCdtr_Nm", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
