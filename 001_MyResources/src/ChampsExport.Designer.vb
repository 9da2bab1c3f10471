Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class ChampsExport

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.ChampsExport", GetType(ChampsExport).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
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

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Bareme_Lib.
        '''</summary>
        Friend Shared ReadOnly Property Bareme_Lib() As String
            Get
                Return ResourceManager.GetString("Bareme_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Part.
        '''</summary>
        Friend Shared ReadOnly Property Bourse_Part() As String
            Get
                Return ResourceManager.GetString("Bourse_Part", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mnt_Eleve.
        '''</summary>
        Friend Shared ReadOnly Property BourseAttrib_Mnt_Bourse_Eleve() As String
            Get
                Return ResourceManager.GetString("BourseAttrib_Mnt_Bourse_Eleve", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Nb_Jour.
        '''</summary>
        Friend Shared ReadOnly Property BourseAttrib_Nb_Jour() As String
            Get
                Return ResourceManager.GetString("BourseAttrib_Nb_Jour", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Nb_Part.
        '''</summary>
        Friend Shared ReadOnly Property BourseAttrib_Nb_Part() As String
            Get
                Return ResourceManager.GetString("BourseAttrib_Nb_Part", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cpt_Affect.
        '''</summary>
        Friend Shared ReadOnly Property Compte_Cpt_Affect() As String
            Get
                Return ResourceManager.GetString("Compte_Cpt_Affect", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Compte_Lib.
        '''</summary>
        Friend Shared ReadOnly Property Compte_Lib() As String
            Get
                Return ResourceManager.GetString("Compte_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à DateRepas.
        '''</summary>
        Friend Shared ReadOnly Property DateRepas() As String
            Get
                Return ResourceManager.GetString("DateRepas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Dimanche.
        '''</summary>
        Friend Shared ReadOnly Property Dimanche() As String
            Get
                Return ResourceManager.GetString("Dimanche", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Divcod.
        '''</summary>
        Friend Shared ReadOnly Property Division_Divcod() As String
            Get
                Return ResourceManager.GetString("Division_Divcod", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Division_Lib.
        '''</summary>
        Friend Shared ReadOnly Property Division_Lib() As String
            Get
                Return ResourceManager.GetString("Division_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Sortante.
        '''</summary>
        Friend Shared ReadOnly Property Division_Sortante() As String
            Get
                Return ResourceManager.GetString("Division_Sortante", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Etab_Nom.
        '''</summary>
        Friend Shared ReadOnly Property Etab_Nom() As String
            Get
                Return ResourceManager.GetString("Etab_Nom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à AcademieParis.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Academie() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Academie", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à AdrNumRue1.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Adr1() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Adr1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à AdrNumRue2.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Adr2() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Adr2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ape.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Ape() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Ape", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Code_2p5.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Code_2p5() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Code_2p5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Code_Pays.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Code_Pays() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Code_Pays", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Couleur.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Couleur() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Couleur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cp.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Cp() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Cp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Departement.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Departement() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Departement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Fax.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Fax() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Fax", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Fct_Autre.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Fct_Autre() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Fct_Autre", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Fct_Direction.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Fct_Direction() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Fct_Direction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Fct_Gestion.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Fct_Gestion() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Fct_Gestion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mail.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Mail() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Mail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Nom_Autre.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Nom_Autre() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Nom_Autre", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Nom_Direction.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Nom_Direction() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Nom_Direction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Nom_Gestion.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Nom_Gestion() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Nom_Gestion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Note.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Note() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Note", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Num_Etab.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Num_Etab() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Num_Etab", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Siret.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Siret() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Siret", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tel.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Tel() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Tel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ville.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Ville() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Ville", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Zone.
        '''</summary>
        Friend Shared ReadOnly Property EtabInfos_Zone() As String
            Get
                Return ResourceManager.GetString("EtabInfos_Zone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à EtabPayeur_Lib.
        '''</summary>
        Friend Shared ReadOnly Property EtabPayeur_Lib() As String
            Get
                Return ResourceManager.GetString("EtabPayeur_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cache.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Cache() As String
            Get
                Return ResourceManager.GetString("Hote_Cache", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Carte.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Carte() As String
            Get
                Return ResourceManager.GetString("Hote_Carte", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Carte_Expiration.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Carte_Expiration() As String
            Get
                Return ResourceManager.GetString("Hote_Carte_Expiration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Carte_Pass.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Carte_Pass() As String
            Get
                Return ResourceManager.GetString("Hote_Carte_Pass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Carte2.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Carte2() As String
            Get
                Return ResourceManager.GetString("Hote_Carte2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cas_Particulier.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Cas_Particulier() As String
            Get
                Return ResourceManager.GetString("Hote_Cas_Particulier", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Date_Sortie.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Date_Sortie() As String
            Get
                Return ResourceManager.GetString("Hote_Date_Sortie", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Elecom.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Elecom() As String
            Get
                Return ResourceManager.GetString("Hote_Elecom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Elenom.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Elenom() As String
            Get
                Return ResourceManager.GetString("Hote_Elenom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Elepre.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Elepre() As String
            Get
                Return ResourceManager.GetString("Hote_Elepre", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Elesexe.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Elesexe() As String
            Get
                Return ResourceManager.GetString("Hote_Elesexe", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Fiche_Bloque.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Fiche_Bloque() As String
            Get
                Return ResourceManager.GetString("Hote_Fiche_Bloque", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mode.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Mode() As String
            Get
                Return ResourceManager.GetString("Hote_Mode", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Naissance.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Naissance() As String
            Get
                Return ResourceManager.GetString("Hote_Naissance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Photo.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Photo() As String
            Get
                Return ResourceManager.GetString("Hote_Photo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Pwd.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Pwd() As String
            Get
                Return ResourceManager.GetString("Hote_Pwd", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à supprime.
        '''</summary>
        Friend Shared ReadOnly Property Hote_Supprime() As String
            Get
                Return ResourceManager.GetString("Hote_Supprime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Id.
        '''</summary>
        Friend Shared ReadOnly Property HoteExport_Id() As String
            Get
                Return ResourceManager.GetString("HoteExport_Id", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Annexe.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Annexe() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Annexe", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Corres_Debut.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Corres_Debut() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Corres_Debut", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Corres_Fin.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Corres_Fin() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Corres_Fin", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Creation.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Creation() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Creation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Elenoet.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Elenoet() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Elenoet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ereadr1.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Ereadr1() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Ereadr1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ereadr1_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Ereadr1_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Ereadr1_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ereadr2.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Ereadr2() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Ereadr2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ereadr2_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Ereadr2_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Ereadr2_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erecld.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erecld() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erecld", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erecld_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erecld_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erecld_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erelcom.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erelcom() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erelcom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erelcom_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erelcom_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erelcom_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ereno.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Ereno() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Ereno", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erenom.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erenom() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erenom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erenom_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erenom_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erenom_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erepre.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erepre() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erepre", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Erepre_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Erepre_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Erepre_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Gsm.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Gsm() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Gsm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Gsm_Tuteur.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Gsm_Tuteur() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Gsm_Tuteur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Gsm_Tuteur_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Gsm_Tuteur_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Gsm_Tuteur_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Identifiant.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Identifiant() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Identifiant", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Immatriculation.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Immatriculation() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Immatriculation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Ine.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Ine() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Ine", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Infos_Foyer_Forcees.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Infos_Foyer_Forcees() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Infos_Foyer_Forcees", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à LastModif.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_LastModif() As String
            Get
                Return ResourceManager.GetString("HoteInfos_LastModif", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mail1.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Mail1() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Mail1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mail2.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Mail2() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Mail2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mail2_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Mail2_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Mail2_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à NbEnfantsACharge.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Nb_Enfants_Charge() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Nb_Enfants_Charge", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Nom_Utilisateur.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Nom_Utilisateur() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Nom_Utilisateur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Prenom_Utilisateur.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Prenom_Utilisateur() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Prenom_Utilisateur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Redoublant.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Redoublant() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Redoublant", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Revenu_Fiscal.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Revenu_Fiscal() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Revenu_Fiscal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Statut.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Statut() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Statut", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tel_Bur.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Tel_Bur() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Tel_Bur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tel_Bur_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Tel_Bur_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Tel_Bur_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tel_Dom.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Tel_Dom() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Tel_Dom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tel_Dom_bis.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Tel_Dom_Bis() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Tel_Dom_Bis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Type_Just_Quotient.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_TypeJustQf() As String
            Get
                Return ResourceManager.GetString("HoteInfos_TypeJustQf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Web.
        '''</summary>
        Friend Shared ReadOnly Property HoteInfos_Web() As String
            Get
                Return ResourceManager.GetString("HoteInfos_Web", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Memo1.
        '''</summary>
        Friend Shared ReadOnly Property HoteMemo_Memo1() As String
            Get
                Return ResourceManager.GetString("HoteMemo_Memo1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Memo2.
        '''</summary>
        Friend Shared ReadOnly Property HoteMemo_Memo2() As String
            Get
                Return ResourceManager.GetString("HoteMemo_Memo2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Bic.
        '''</summary>
        Friend Shared ReadOnly Property HoteRib_Bic() As String
            Get
                Return ResourceManager.GetString("HoteRib_Bic", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Iban.
        '''</summary>
        Friend Shared ReadOnly Property HoteRib_Iban() As String
            Get
                Return ResourceManager.GetString("HoteRib_Iban", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Rib.
        '''</summary>
        Friend Shared ReadOnly Property HoteRib_Rib() As String
            Get
                Return ResourceManager.GetString("HoteRib_Rib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Titulaire.
        '''</summary>
        Friend Shared ReadOnly Property HoteRib_Titulaire() As String
            Get
                Return ResourceManager.GetString("HoteRib_Titulaire", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Jeudi.
        '''</summary>
        Friend Shared ReadOnly Property Jeudi() As String
            Get
                Return ResourceManager.GetString("Jeudi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Date Heure Action.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Date_Heure_Action() As String
            Get
                Return ResourceManager.GetString("Journal_Date_Heure_Action", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Detail.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Detail() As String
            Get
                Return ResourceManager.GetString("Journal_Detail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tarif.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Lib_Tarif() As String
            Get
                Return ResourceManager.GetString("Journal_Lib_Tarif", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Crédit.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Mnt_Credit() As String
            Get
                Return ResourceManager.GetString("Journal_Mnt_Credit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Débit.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Mnt_Debit() As String
            Get
                Return ResourceManager.GetString("Journal_Mnt_Debit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mode.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Mode() As String
            Get
                Return ResourceManager.GetString("Journal_Mode", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Code Tarif.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Num_Tarif() As String
            Get
                Return ResourceManager.GetString("Journal_Num_Tarif", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Pièce.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Piece() As String
            Get
                Return ResourceManager.GetString("Journal_Piece", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Usage.
        '''</summary>
        Friend Shared ReadOnly Property Journal_Usage() As String
            Get
                Return ResourceManager.GetString("Journal_Usage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Etab_Payeur.
        '''</summary>
        Friend Shared ReadOnly Property JournalEncaiss_Etab_Payeur() As String
            Get
                Return ResourceManager.GetString("JournalEncaiss_Etab_Payeur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Lieu_Compens.
        '''</summary>
        Friend Shared ReadOnly Property JournalEncaiss_Lieu_Compens() As String
            Get
                Return ResourceManager.GetString("JournalEncaiss_Lieu_Compens", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Num_Chq.
        '''</summary>
        Friend Shared ReadOnly Property JournalEncaiss_Num_Chq() As String
            Get
                Return ResourceManager.GetString("JournalEncaiss_Num_Chq", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tireur.
        '''</summary>
        Friend Shared ReadOnly Property JournalEncaiss_Tireur() As String
            Get
                Return ResourceManager.GetString("JournalEncaiss_Tireur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Borne.
        '''</summary>
        Friend Shared ReadOnly Property JournalResto_Borne() As String
            Get
                Return ResourceManager.GetString("JournalResto_Borne", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Lundi.
        '''</summary>
        Friend Shared ReadOnly Property Lundi() As String
            Get
                Return ResourceManager.GetString("Lundi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mardi.
        '''</summary>
        Friend Shared ReadOnly Property Mardi() As String
            Get
                Return ResourceManager.GetString("Mardi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Mercredi.
        '''</summary>
        Friend Shared ReadOnly Property Mercredi() As String
            Get
                Return ResourceManager.GetString("Mercredi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cpt_Affect.
        '''</summary>
        Friend Shared ReadOnly Property MoyPaiement_Cpt_Affect() As String
            Get
                Return ResourceManager.GetString("MoyPaiement_Cpt_Affect", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à MoyPaiement_Lib.
        '''</summary>
        Friend Shared ReadOnly Property MoyPaiement_Lib() As String
            Get
                Return ResourceManager.GetString("MoyPaiement_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cat_Forfait.
        '''</summary>
        Friend Shared ReadOnly Property Niveau_Cat_Forfait() As String
            Get
                Return ResourceManager.GetString("Niveau_Cat_Forfait", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Niveau_Lib.
        '''</summary>
        Friend Shared ReadOnly Property Niveau_Lib() As String
            Get
                Return ResourceManager.GetString("Niveau_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Acces.
        '''</summary>
        Friend Shared ReadOnly Property Profil_Acces() As String
            Get
                Return ResourceManager.GetString("Profil_Acces", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Cafet.
        '''</summary>
        Friend Shared ReadOnly Property Profil_Cafeteria() As String
            Get
                Return ResourceManager.GetString("Profil_Cafeteria", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Photocopie.
        '''</summary>
        Friend Shared ReadOnly Property Profil_Photocopie() As String
            Get
                Return ResourceManager.GetString("Profil_Photocopie", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Réserve.
        '''</summary>
        Friend Shared ReadOnly Property Profil_Reserve() As String
            Get
                Return ResourceManager.GetString("Profil_Reserve", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Self.
        '''</summary>
        Friend Shared ReadOnly Property Profil_Self() As String
            Get
                Return ResourceManager.GetString("Profil_Self", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Regime_Lib.
        '''</summary>
        Friend Shared ReadOnly Property Regime_Lib() As String
            Get
                Return ResourceManager.GetString("Regime_Lib", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Regime_Num.
        '''</summary>
        Friend Shared ReadOnly Property Regime_Num() As String
            Get
                Return ResourceManager.GetString("Regime_Num", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Retard_Acquitte.
        '''</summary>
        Friend Shared ReadOnly Property Retard_Acquitte() As String
            Get
                Return ResourceManager.GetString("Retard_Acquitte", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Date et heure.
        '''</summary>
        Friend Shared ReadOnly Property Retard_Date_Heure() As String
            Get
                Return ResourceManager.GetString("Retard_Date_Heure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Samedi.
        '''</summary>
        Friend Shared ReadOnly Property Samedi() As String
            Get
                Return ResourceManager.GetString("Samedi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Solde_Acces.
        '''</summary>
        Friend Shared ReadOnly Property Solde_Acces() As String
            Get
                Return ResourceManager.GetString("Solde_Acces", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Solde_Article.
        '''</summary>
        Friend Shared ReadOnly Property Solde_Article() As String
            Get
                Return ResourceManager.GetString("Solde_Article", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Solde_Cafet.
        '''</summary>
        Friend Shared ReadOnly Property Solde_Cafet() As String
            Get
                Return ResourceManager.GetString("Solde_Cafet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Solde_Photocopie.
        '''</summary>
        Friend Shared ReadOnly Property Solde_Photocopie() As String
            Get
                Return ResourceManager.GetString("Solde_Photocopie", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Solde_Self.
        '''</summary>
        Friend Shared ReadOnly Property Solde_Self() As String
            Get
                Return ResourceManager.GetString("Solde_Self", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tarif_Lib_Cafet.
        '''</summary>
        Friend Shared ReadOnly Property Tarif_Lib_Cafet() As String
            Get
                Return ResourceManager.GetString("Tarif_Lib_Cafet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tarif_Lib_Photocop.
        '''</summary>
        Friend Shared ReadOnly Property Tarif_Lib_Photocop() As String
            Get
                Return ResourceManager.GetString("Tarif_Lib_Photocop", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Tarif_Lib_Self.
        '''</summary>
        Friend Shared ReadOnly Property Tarif_Lib_Self() As String
            Get
                Return ResourceManager.GetString("Tarif_Lib_Self", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à TypeRepas.
        '''</summary>
        Friend Shared ReadOnly Property TypeRepas() As String
            Get
                Return ResourceManager.GetString("TypeRepas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Recherche une chaîne localisée semblable à Vendredi.
        '''</summary>
        Friend Shared ReadOnly Property Vendredi() As String
            Get
                Return ResourceManager.GetString("Vendredi", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
