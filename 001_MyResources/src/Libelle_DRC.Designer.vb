Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Libelle_DRC
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_DRC", GetType(Libelle_DRC).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_code_gep() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_code_gep", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_id() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_lib() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_lib_court() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_lib_court", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_nb_parttaux() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_nb_parttaux", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourse_remboursable() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourse_remboursable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourseperiode_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourseperiode_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourseperiode_mnt_defo() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourseperiode_mnt_defo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourseperiode_nb_jours() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourseperiode_nb_jours", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourseperiode_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourseperiode_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmBourse_bourseperiode_remboursable() As String
            Get
                Return ResourceManager.GetString("frmBourse.bourseperiode_remboursable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmClotureDrc_cloture_date() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.cloture_date", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmClotureDrc_cloture_user() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.cloture_user", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmClotureDrc_periode_lib() As String
            Get
                Return ResourceManager.GetString("frmClotureDrc.periode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_compte_id() As String
            Get
                Return ResourceManager.GetString("frmDRC.compte_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_date_heure_lib() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_date_heure_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_num() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_num", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_reconstat() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_reconstat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_a_verser() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_a_verser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_aide_apres_rp() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_aide_apres_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_aide_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_aide_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_bourse() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_bourse", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_du_par() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_du_par", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_forfait() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_forfait", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_non_deductible() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_non_deductible", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_ro() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_ro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_constat_total_rp() As String
            Get
                Return ResourceManager.GetString("frmDRC.constat_total_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_etab_id() As String
            Get
                Return ResourceManager.GetString("frmDRC.etab_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_hote_mode_lib() As String
            Get
                Return ResourceManager.GetString("frmDRC.hote_mode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_is_reconstat() As String
            Get
                Return ResourceManager.GetString("frmDRC.is_reconstat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_motif_lib() As String
            Get
                Return ResourceManager.GetString("frmDRC.motif_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_nbeleves() As String
            Get
                Return ResourceManager.GetString("frmDRC.nbeleves", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_nbfichesaconstater() As String
            Get
                Return ResourceManager.GetString("frmDRC.nbfichesaconstater", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_nbfichesareconstater() As String
            Get
                Return ResourceManager.GetString("frmDRC.nbfichesareconstater", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_nbfichesforfaitmanquant() As String
            Get
                Return ResourceManager.GetString("frmDRC.nbfichesforfaitmanquant", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_nbfichesinitialisees() As String
            Get
                Return ResourceManager.GetString("frmDRC.nbfichesinitialisees", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_nbfichesnoninitialisees() As String
            Get
                Return ResourceManager.GetString("frmDRC.nbfichesnoninitialisees", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_periode_id() As String
            Get
                Return ResourceManager.GetString("frmDRC.periode_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_source_lib() As String
            Get
                Return ResourceManager.GetString("frmDRC.source_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_subvention_lib() As String
            Get
                Return ResourceManager.GetString("frmDRC.subvention_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_total_a_verser() As String
            Get
                Return ResourceManager.GetString("frmDRC.total_a_verser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_total_arrete() As String
            Get
                Return ResourceManager.GetString("frmDRC.total_arrete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_total_du_par() As String
            Get
                Return ResourceManager.GetString("frmDRC.total_du_par", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_typeavance_id() As String
            Get
                Return ResourceManager.GetString("frmDRC.typeavance_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_typeavance_lib() As String
            Get
                Return ResourceManager.GetString("frmDRC.typeavance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmDRC_typeavance_num() As String
            Get
                Return ResourceManager.GetString("frmDRC.typeavance_num", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmEdition_edition_num() As String
            Get
                Return ResourceManager.GetString("frmEdition.edition_num", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmEdition_edition_titre() As String
            Get
                Return ResourceManager.GetString("frmEdition.edition_titre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmEdition_editiontexte_condition() As String
            Get
                Return ResourceManager.GetString("frmEdition.editiontexte_condition", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmEdition_editiontexte_lib() As String
            Get
                Return ResourceManager.GetString("frmEdition.editiontexte_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmEdition_editiontexte_position() As String
            Get
                Return ResourceManager.GetString("frmEdition.editiontexte_position", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_bareme_lib() As String
            Get
                Return ResourceManager.GetString("frmForfait.bareme_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_categorie_id() As String
            Get
                Return ResourceManager.GetString("frmForfait.categorie_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_forfait_avec_bareme() As String
            Get
                Return ResourceManager.GetString("frmForfait.forfait_avec_bareme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_mnt1jreversementsolidaire() As String
            Get
                Return ResourceManager.GetString("frmForfait.mnt1jreversementsolidaire", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_mnt1jro() As String
            Get
                Return ResourceManager.GetString("frmForfait.mnt1jro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_mntannuel() As String
            Get
                Return ResourceManager.GetString("frmForfait.mntannuel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_mntperiode() As String
            Get
                Return ResourceManager.GetString("frmForfait.mntperiode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_nb_jours() As String
            Get
                Return ResourceManager.GetString("frmForfait.nb_jours", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_periode_lib() As String
            Get
                Return ResourceManager.GetString("frmForfait.periode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_periode_num_trim() As String
            Get
                Return ResourceManager.GetString("frmForfait.periode_num_trim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmForfait_regime_id() As String
            Get
                Return ResourceManager.GetString("frmForfait.regime_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_Montant() As String
            Get
                Return ResourceManager.GetString("frmHote.Montant", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_rappel_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmHote.rappel_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_rappel_mnt_rappel() As String
            Get
                Return ResourceManager.GetString("frmHote.rappel_mnt_rappel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_rappel_motif() As String
            Get
                Return ResourceManager.GetString("frmHote.rappel_motif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_rappel_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmHote.rappel_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_rappel_remboursable() As String
            Get
                Return ResourceManager.GetString("frmHote.rappel_remboursable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_ro_jour() As String
            Get
                Return ResourceManager.GetString("frmHote.ro_jour", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_ro_mnt_ro() As String
            Get
                Return ResourceManager.GetString("frmHote.ro_mnt_ro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_ro_motif_ro() As String
            Get
                Return ResourceManager.GetString("frmHote.ro_motif_ro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_subvention_id() As String
            Get
                Return ResourceManager.GetString("frmHote.subvention_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_subventionattrib_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmHote.subventionattrib_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_subventionattrib_mnt() As String
            Get
                Return ResourceManager.GetString("frmHote.subventionattrib_mnt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_subventionattrib_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmHote.subventionattrib_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_subventionattrib_taux() As String
            Get
                Return ResourceManager.GetString("frmHote.subventionattrib_taux", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHote_subventionmotif_lib() As String
            Get
                Return ResourceManager.GetString("frmHote.subventionmotif_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_blocagecreance_date() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.blocagecreance_date", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_blocagecreance_detail() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.blocagecreance_detail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_blocagecreance_pc() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.blocagecreance_pc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_blocagecreance_user() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.blocagecreance_user", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_constatencours_date() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.constatencours_date", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_constatencours_pc() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.constatencours_pc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_constatencours_user() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.constatencours_user", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_creance_bloque_user() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.creance_bloque_user", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_creance_lib() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.creance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_etab_nom() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.etab_nom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_hote_carte() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.hote_carte", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_hote_mode() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.hote_mode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_periode_lib() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.periode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmListeBlocage_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmListeBlocage.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMotifRO_romotif_actif() As String
            Get
                Return ResourceManager.GetString("frmMotifRO.romotif_actif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMotifRO_romotif_lib() As String
            Get
                Return ResourceManager.GetString("frmMotifRO.romotif_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_bourse_id() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.bourse_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_bourseattrib_mnt_bourse_eleve() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.bourseattrib_mnt_bourse_eleve", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_bourseattrib_nb_jour() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.bourseattrib_nb_jour", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_bourseattrib_nb_part() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.bourseattrib_nb_part", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_bourseattrib_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.bourseattrib_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_hote_mode() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.hote_mode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiBourse_solde() As String
            Get
                Return ResourceManager.GetString("frmMultiBourse.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_detail() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.detail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_etabpayeur_id() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.etabpayeur_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_lieucompens_id() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.lieucompens_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_mntencaiss() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.mntencaiss", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_numchq() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.numchq", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_solde() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiEncaiss_tireur() As String
            Get
                Return ResourceManager.GetString("frmMultiEncaiss.tireur", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_creance_nb_enfants_charge() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.creance_nb_enfants_charge", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_creance_revenu_fiscal_float() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.creance_revenu_fiscal_float", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_hote_mode_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.hote_mode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiInfosFoyer_solde() As String
            Get
                Return ResourceManager.GetString("frmMultiInfosFoyer.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_creance_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.creance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_hote_mode_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.hote_mode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_lib_benef() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.lib_benef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_mntreaffectavance() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.mntreaffectavance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_mntreaffectcreance() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.mntreaffectcreance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_solde() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_solde_benef() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.solde_benef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_soldeavance() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.soldeavance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_typeavance_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.typeavance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiReaffect_typeavance_num() As String
            Get
                Return ResourceManager.GetString("frmMultiReaffect.typeavance_num", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_dim() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_dim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_jeu() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_jeu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_lun() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_lun", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_mar() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_mar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_mer() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_mer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_sam() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_sam", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_has_ven() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.has_ven", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_hote_mode() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.hote_mode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_mntfixero() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.mntfixero", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_nbjoursro() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.nbjoursro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiRO_solde() As String
            Get
                Return ResourceManager.GetString("frmMultiRO.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_hote_mode_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.hote_mode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_solde() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_subvention_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.subvention_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_subventionattrib_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.subventionattrib_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_subventionattrib_mnt_float() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.subventionattrib_mnt_float", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_subventionattrib_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.subventionattrib_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmMultiSubvention_subventionmotif_lib() As String
            Get
                Return ResourceManager.GetString("frmMultiSubvention.subventionmotif_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_compte_lib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.compte_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_compte_lib_cp() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.compte_lib_cp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_creance_lib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.creance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_deja_paye() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.deja_paye", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_disktg_mnt() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.disktg_mnt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_etabpayeur_lib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.etabpayeur_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hote_carte() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hote_carte", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hote_mode() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hote_mode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hoterib_bic() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hoterib_bic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hoterib_code_paiement() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hoterib_code_paiement", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hoterib_iban() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hoterib_iban", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hoterib_rib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hoterib_rib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_hoterib_titulaire() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.hoterib_titulaire", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_journal_date_heure() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.journal_date_heure", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_journal_mnt_debit() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.journal_mnt_debit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_journal_piece() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.journal_piece", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_mnt_a_payer_separement() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.mnt_a_payer_separement", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_mnt_payable() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.mnt_payable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_moypaiement_lib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.moypaiement_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_solde() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPaiementSepare_source_lib() As String
            Get
                Return ResourceManager.GetString("frmPaiementSepare.source_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPeriode_periode_debut() As String
            Get
                Return ResourceManager.GetString("frmPeriode.periode_debut", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPeriode_periode_fin() As String
            Get
                Return ResourceManager.GetString("frmPeriode.periode_fin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPeriode_periode_lib() As String
            Get
                Return ResourceManager.GetString("frmPeriode.periode_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPeriode_periode_nbr_jours() As String
            Get
                Return ResourceManager.GetString("frmPeriode.periode_nbr_jours", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmPeriode_periode_num_trim() As String
            Get
                Return ResourceManager.GetString("frmPeriode.periode_num_trim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_compte_avance() As String
            Get
                Return ResourceManager.GetString("frmReaffect.compte_avance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_creance_donat() As String
            Get
                Return ResourceManager.GetString("frmReaffect.creance_donat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_creance_lib() As String
            Get
                Return ResourceManager.GetString("frmReaffect.creance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_division_benef() As String
            Get
                Return ResourceManager.GetString("frmReaffect.division_benef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_division_donat() As String
            Get
                Return ResourceManager.GetString("frmReaffect.division_donat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_fqe_id_benef() As String
            Get
                Return ResourceManager.GetString("frmReaffect.fqe_id_benef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_fqe_id_donat() As String
            Get
                Return ResourceManager.GetString("frmReaffect.fqe_id_donat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_hote_benef() As String
            Get
                Return ResourceManager.GetString("frmReaffect.hote_benef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_hote_donat() As String
            Get
                Return ResourceManager.GetString("frmReaffect.hote_donat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_journal_date_heure_action() As String
            Get
                Return ResourceManager.GetString("frmReaffect.journal_date_heure_action", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_journal_mnt_debit() As String
            Get
                Return ResourceManager.GetString("frmReaffect.journal_mnt_debit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_journal_piece() As String
            Get
                Return ResourceManager.GetString("frmReaffect.journal_piece", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_montant() As String
            Get
                Return ResourceManager.GetString("frmReaffect.montant", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_montantavance() As String
            Get
                Return ResourceManager.GetString("frmReaffect.montantavance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_montantreaffect() As String
            Get
                Return ResourceManager.GetString("frmReaffect.montantreaffect", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_regime_benef() As String
            Get
                Return ResourceManager.GetString("frmReaffect.regime_benef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_regime_donat() As String
            Get
                Return ResourceManager.GetString("frmReaffect.regime_donat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_soldeavance() As String
            Get
                Return ResourceManager.GetString("frmReaffect.soldeavance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_soldecreance() As String
            Get
                Return ResourceManager.GetString("frmReaffect.soldecreance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_typeavance_id() As String
            Get
                Return ResourceManager.GetString("frmReaffect.typeavance_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_typeavance_lib() As String
            Get
                Return ResourceManager.GetString("frmReaffect.typeavance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_typeavance_num() As String
            Get
                Return ResourceManager.GetString("frmReaffect.typeavance_num", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmReaffect_vers() As String
            Get
                Return ResourceManager.GetString("frmReaffect.vers", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_creance_lib() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.creance_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_division_divcod() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.division_divcod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_has_bourse() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.has_bourse", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_has_prelev() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.has_prelev", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_hote_elenom() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.hote_elenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_hote_elepre() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.hote_elepre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_hote_mode() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.hote_mode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_nbcreances() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.nbcreances", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_periode_id() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.periode_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_saisiemultiplehisto_date() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.saisiemultiplehisto_date", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_saisiemultiplehisto_lib() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.saisiemultiplehisto_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_solde() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.solde", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSaisieMultiple_type_lib() As String
            Get
                Return ResourceManager.GetString("frmSaisieMultiple.type_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmStatDRC_categorie_id() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.categorie_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmStatDRC_regime_lib() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.regime_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmStatDRC_statdrc_lib() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.statdrc_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmStatDRC_statdrcforfait_taux() As String
            Get
                Return ResourceManager.GetString("frmStatDRC.statdrcforfait_taux", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_bareme_id() As String
            Get
                Return ResourceManager.GetString("frmSubvention.bareme_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_regime_libs() As String
            Get
                Return ResourceManager.GetString("frmSubvention.regime_libs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_source_id() As String
            Get
                Return ResourceManager.GetString("frmSubvention.source_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subvention_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subvention_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subvention_id() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subvention_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subvention_lib() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subvention_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subvention_lib_court() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subvention_lib_court", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subvention_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subvention_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subvention_remboursable() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subvention_remboursable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionmotif_lib() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionmotif_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionperiode_avant_rp() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionperiode_avant_rp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionperiode_mnt_defo() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionperiode_mnt_defo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionperiode_paiement_separe() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionperiode_paiement_separe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionperiode_remboursable() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionperiode_remboursable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionperiode_taux_defo() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionperiode_taux_defo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvar_departements() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvar_departements", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvar_id() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvar_id", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvar_lib() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvar_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvar_sansexcedent() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvar_sansexcedent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_base_sur_jour() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_base_sur_jour", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_lib() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_lib", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_mnt() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_mnt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_mnt_rp100() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_mnt_rp100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_mnt_rp20() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_mnt_rp20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_mnt_rp30() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_mnt_rp30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmSubvention_subventionvartranche_mnt_rp40() As String
            Get
                Return ResourceManager.GetString("frmSubvention.subventionvartranche_mnt_rp40", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
