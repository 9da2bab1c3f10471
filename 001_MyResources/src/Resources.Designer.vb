Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Message_DRC

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Message_DRC", GetType(Message_DRC).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxBourseExiste() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxBourseExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxBoursePeriodeExiste() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxBoursePeriodeExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxBourseUtiliseeMaisNonConfiguree() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxBourseUtiliseeMaisNonConfiguree", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxNonSupprBourse() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxNonSupprBourse", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxNonSupprBoursePeriode() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxNonSupprBoursePeriode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxSelectBourse() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxSelectBourse", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxSelectBoursePeriode() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxSelectBoursePeriode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxSupprBourse() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxSupprBourse", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmBourse_MsgBoxSupprBoursePeriode() As String
            Get
                Return ResourceManager.GetString("frmBourse.MsgBoxSupprBoursePeriode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxCloture1() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxCloture1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxCloture2() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxCloture2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxCloture3() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxCloture3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxClotureImpossible() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxClotureImpossible", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxClotureKo() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxClotureKo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxClotureOk() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxClotureOk", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxSelectCloture() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxSelectCloture", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmClotureDrc_MsgBoxSupprCloture() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.MsgBoxSupprCloture", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxSelectConstat() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxSelectConstat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxSelectSource() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxSelectSource", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxSelectTypeAvance() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxSelectTypeAvance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxSourceUtilisee() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxSourceUtilisee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxSupprSource() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxSupprSource", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxSupprTypeAvance() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxSupprTypeAvance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmDRC_MsgBoxTypeAvanceUtilise() As String
            Get
                Return ResourceManager.GetString("frmDRC.MsgBoxTypeAvanceUtilise", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxForfaitExiste() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxForfaitExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxForfaitUtilise() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxForfaitUtilise", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxJourPourRepartir() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxJourPourRepartir", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxRepartirMontantAnnuel() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxRepartirMontantAnnuel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxSelectForfait() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxSelectForfait", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmForfait_MsgBoxSupprForfait() As String
            Get
                Return ResourceManager.GetString("frmForfait.MsgBoxSupprForfait", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmHote_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmHote.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmHote_NbJoursTotal() As String
            Get
                Return ResourceManager.GetString("frmHote.NbJoursTotal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmListeBlocage_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmListeBlocage_MsgBoxDeverrouillageConstat() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.MsgBoxDeverrouillageConstat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmListeBlocage_MsgBoxDeverrouillageCreance() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.MsgBoxDeverrouillageCreance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmListeBlocage_MsgBoxSelectConstat() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.MsgBoxSelectConstat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmListeDoublon_MsgAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmListeDoublon.MsgAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmMain_MsgBoxQuitter() As String
            Get
                Return ResourceManager.GetString("frmMain.MsgBoxQuitter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmMain_MsgBoxRenseignerPeriodes() As String
            Get
                Return ResourceManager.GetString("frmMain.MsgBoxRenseignerPeriodes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmMain_SynchroHeure() As String
            Get
                Return ResourceManager.GetString("frmMain.SynchroHeure", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmMotifRO_MsgBoxMotifExiste() As String
            Get
                Return ResourceManager.GetString("frmMotifRO.MsgBoxMotifExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmMotifRO_MsgBoxSelectMotif() As String
            Get
                Return ResourceManager.GetString("frmMotifRO.MsgBoxSelectMotif", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmMotifRO_MsgBoxSupprMotifRO() As String
            Get
                Return ResourceManager.GetString("frmMotifRO.MsgBoxSupprMotifRO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxConfirm1() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxConfirm1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxConfirm2() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxConfirm2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxConfirm3() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxConfirm3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxCorrigerConfirm1() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxCorrigerConfirm1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxNonSupprHistoPaiementSepare() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxNonSupprHistoPaiementSepare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxRegenererDiskTG() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxRegenererDiskTG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxSelectHistoPaiementSepare() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxSelectHistoPaiementSepare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxSelectPaiementSepareEnAttente() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxSelectPaiementSepareEnAttente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxSuppr1HistoPaiementSepare() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxSuppr1HistoPaiementSepare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxSupprHistoPaiementSepare() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxSupprHistoPaiementSepare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxSupprNHistoPaiementSepare() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxSupprNHistoPaiementSepare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxSupprPaiementSepareEnAttente() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxSupprPaiementSepareEnAttente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPaiementSepare_MsgBoxValidePaiementSepare() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.MsgBoxValidePaiementSepare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPeriode_MsgBoxNonSupprPeriode() As String
            Get
                Return ResourceManager.GetString("frmPeriode.MsgBoxNonSupprPeriode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmPeriode_MsgBoxSelectPeriode() As String
            Get
                Return ResourceManager.GetString("frmPeriode.MsgBoxSelectPeriode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmReaffect_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmReaffect.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmReaffect_MsgBoxNonSupprReaffect() As String
            Get
                Return ResourceManager.GetString("frmReaffect.MsgBoxNonSupprReaffect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmReaffect_MsgBoxNonSupprReaffectEtabNonAutorise() As String
            Get
                Return ResourceManager.GetString("frmReaffect.MsgBoxNonSupprReaffectEtabNonAutorise", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmReaffect_MsgBoxSelectReaffect() As String
            Get
                Return ResourceManager.GetString("frmReaffect.MsgBoxSelectReaffect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmReaffect_MsgBoxSupprReaffect() As String
            Get
                Return ResourceManager.GetString("frmReaffect.MsgBoxSupprReaffect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSaisieMultiple_MsgBoxNonSupprSaisieMultipleCreanceEtabNonAutorise() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.MsgBoxNonSupprSaisieMultipleCreanceEtabNonAutorise", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSaisieMultiple_MsgBoxNonSupprSaisieMultipleEncaiss() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.MsgBoxNonSupprSaisieMultipleEncaiss", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSaisieMultiple_MsgBoxNonSupprSaisieMultipleReaffect() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.MsgBoxNonSupprSaisieMultipleReaffect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSaisieMultiple_MsgBoxSelectSaisieMultiple() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.MsgBoxSelectSaisieMultiple", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmStatDRC_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmStatDRC_MsgBoxSelectStatDRC() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.MsgBoxSelectStatDRC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmStatDRC_MsgBoxStatDRCExiste() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.MsgBoxStatDRCExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmStatDRC_MsgBoxSupprStatDRC() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.MsgBoxSupprStatDRC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxNonSupprSubvention() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxNonSupprSubvention", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxNonSupprSubventionVar() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxNonSupprSubventionVar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxNonSupprSubventionVarTranche() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxNonSupprSubventionVarTranche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSelectSubvention() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSelectSubvention", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSelectSubventionMotif() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSelectSubventionMotif", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSelectSubventionVar() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSelectSubventionVar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSelectSubventionVarTranche() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSelectSubventionVarTranche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSubventionExiste() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSubventionExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSubventionMotifExiste() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSubventionMotifExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSubventionUtiliseeMaisNonConfiguree() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSubventionUtiliseeMaisNonConfiguree", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSubventionVarExiste() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSubventionVarExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSubventionVarTrancheExiste() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSubventionVarTrancheExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSubventionVarTrancheUtiliseeMaisNonConfiguree() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSubventionVarTrancheUtiliseeMaisNonConfiguree", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSupprSubvention() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSupprSubvention", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSupprSubventionMotif() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSupprSubventionMotif", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSupprSubventionVar() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSupprSubventionVar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubvention_MsgBoxSupprSubventionVarTranche() As String
            Get
                Return ResourceManager.GetString("frmSubvention.MsgBoxSupprSubventionVarTranche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frmSubventionVar_MsgBoxAucuneDonnee() As String
            Get
                Return ResourceManager.GetString("frmSubventionVar.MsgBoxAucuneDonnee", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class EtatMailable

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.EtatMailable", GetType(EtatMailable).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property _110() As String
            Get
                Return ResourceManager.GetString("110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _111() As String
            Get
                Return ResourceManager.GetString("111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1121() As String
            Get
                Return ResourceManager.GetString("1121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1122() As String
            Get
                Return ResourceManager.GetString("1122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1123() As String
            Get
                Return ResourceManager.GetString("1123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1124() As String
            Get
                Return ResourceManager.GetString("1124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1125() As String
            Get
                Return ResourceManager.GetString("1125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1126() As String
            Get
                Return ResourceManager.GetString("1126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1162() As String
            Get
                Return ResourceManager.GetString("1162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1163() As String
            Get
                Return ResourceManager.GetString("1163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _1164() As String
            Get
                Return ResourceManager.GetString("1164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _20041() As String
            Get
                Return ResourceManager.GetString("20041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2007() As String
            Get
                Return ResourceManager.GetString("2007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2009() As String
            Get
                Return ResourceManager.GetString("2009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2010() As String
            Get
                Return ResourceManager.GetString("2010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2011() As String
            Get
                Return ResourceManager.GetString("2011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2020() As String
            Get
                Return ResourceManager.GetString("2020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2031() As String
            Get
                Return ResourceManager.GetString("2031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2032() As String
            Get
                Return ResourceManager.GetString("2032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2033() As String
            Get
                Return ResourceManager.GetString("2033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2035() As String
            Get
                Return ResourceManager.GetString("2035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2051() As String
            Get
                Return ResourceManager.GetString("2051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _2052() As String
            Get
                Return ResourceManager.GetString("2052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _405() As String
            Get
                Return ResourceManager.GetString("405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5008() As String
            Get
                Return ResourceManager.GetString("5008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5009() As String
            Get
                Return ResourceManager.GetString("5009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5010() As String
            Get
                Return ResourceManager.GetString("5010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5011() As String
            Get
                Return ResourceManager.GetString("5011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5012() As String
            Get
                Return ResourceManager.GetString("5012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5016() As String
            Get
                Return ResourceManager.GetString("5016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5017() As String
            Get
                Return ResourceManager.GetString("5017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5018() As String
            Get
                Return ResourceManager.GetString("5018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5019() As String
            Get
                Return ResourceManager.GetString("5019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5022() As String
            Get
                Return ResourceManager.GetString("5022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5023() As String
            Get
                Return ResourceManager.GetString("5023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5026() As String
            Get
                Return ResourceManager.GetString("5026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5031() As String
            Get
                Return ResourceManager.GetString("5031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _5414() As String
            Get
                Return ResourceManager.GetString("5414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _704() As String
            Get
                Return ResourceManager.GetString("704", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
