' Seven Friend classes in My.Resources each turn named strings from one embedded resource set into
' typed, read-only properties, so callers write ChampsDispo.Hote_Elenom instead of passing a key
' string to a ResourceManager. Every class follows the same path: a property getter reads the
' shared ResourceManager property, which on first use builds a manager from "VELRELIA.Ressources."
' plus the class name and the class's own assembly. It then asks that manager for one key under
' the culture stored in the class. The manager and the culture are shared fields of each class, so
' they last for the application domain and are never shared between classes. No call order is
' needed: any property may be read first, and Culture may be set at any time to change the lookups
' that follow.
Namespace My.Resources
''' <summary>
''' GeneratedCodeAttribute names StronglyTypedResourceBuilder as the tool that produced the class.
''' DebuggerNonUserCodeAttribute makes the debugger step over these members when Just My Code is on,
''' so stopping inside a getter takes an explicit breakpoint with that option turned off.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class ChampsDispo
    
    ''' <summary>
    ''' Cached manager for the ChampsDispo resource set. It stays Nothing until the ResourceManager
    ''' getter first runs, and that one instance then serves every property of this class.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Culture passed to every GetString call in this class. It starts as Nothing, which makes
    ''' GetString use the calling thread's CurrentUICulture on each call, so a thread whose UI
    ''' culture changes gets labels in the new culture without touching this field.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    ''' <summary>
    ''' Every member is Shared, so no instance is needed to read a label. The Friend constructor
    ''' limits construction to this assembly, matching the Friend class, and the attribute quiets
    ''' the analysis rule about code that nothing calls.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        ' Only chains to Object's constructor, because the class holds no per-instance state.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this member from IntelliSense lists unless advanced
    ''' members are shown. It stays callable, for example to reach GetObject or GetStream on the
    ''' same resource set.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Lazy creation means the manager is built on the first label read rather than when
            ' the type loads. A class whose labels are never read therefore never opens its
            ' resource set.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name must match the embedded .resources name exactly, namespace
                ' included. If it does not, construction still succeeds, but the first GetString
                ' throws MissingManifestResourceException. Taking the assembly from GetType ties
                ' the lookup to the assembly that holds this class and its satellites, whichever
                ' assembly the caller lives in.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.ChampsDispo", GetType(ChampsDispo).Assembly)
                ' The manager is built in a local and stored afterwards, so the field goes from
                ' Nothing to a fully constructed manager in a single assignment.
                resourceMan = temp
            End If
            ' Returns the same instance on every later call, so the manager's internal cache of
            ' loaded resource sets is reused by all properties of the class.
            Return resourceMan
        End Get
    End Property
    
    ''' <summary>
    ''' Lets callers pin this class to one culture instead of following the thread's UI culture. The
    ''' value affects only ChampsDispo, because each of the seven classes keeps its own
    ''' resourceCulture field.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Returns Nothing until a culture has been set, and Nothing means lookups follow
            ' CurrentUICulture.
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Takes effect on the next property read, and nothing is reloaded here. Assigning
            ' Nothing puts the class back to following CurrentUICulture. For example, if an
            ' English culture is set and no English satellite exists for this set, GetString falls
            ' back through the parent cultures to the neutral resources in the main assembly.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each getter resolves its key at call time, so a key missing from the resource set returns
    ''' Nothing rather than failing at startup, and callers that concatenate or measure the text
    ''' must allow for Nothing. In this class each key string equals its property name, but the two
    ''' are not linked: renaming the property leaves the key unchanged, while renaming the key in
    ''' the resource file requires editing this literal.
    ''' </summary>
    Friend Shared ReadOnly Property AideDRC_Montant() As String
        Get
            Return ResourceManager.GetString("AideDRC_Montant", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Bourse_NbParts, Bourse_NbTaux, Bourse_Part and Bourse_Taux are four separate keys. Their
    ''' getters share only the manager and the culture, so each entry can be reworded or removed
    ''' without affecting the others.
    ''' </summary>
    Friend Shared ReadOnly Property Bourse_NbParts() As String
        Get
            Return ResourceManager.GetString("Bourse_NbParts", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Bourse_NbTaux() As String
        Get
            Return ResourceManager.GetString("Bourse_NbTaux", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Bourse_Part() As String
        Get
            Return ResourceManager.GetString("Bourse_Part", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Bourse_Taux() As String
        Get
            Return ResourceManager.GetString("Bourse_Taux", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Creance_Nb_Enfants_Charge and Creance_Revenu_Fiscal are distinct keys from
    ''' HoteInfos_Nb_Enfants_Charge and HoteInfos_Revenu_Fiscal further down, even though their
    ''' suffixes match. Changing the text of one pair leaves the other pair as it was.
    ''' </summary>
    Friend Shared ReadOnly Property Creance_Nb_Enfants_Charge() As String
        Get
            Return ResourceManager.GetString("Creance_Nb_Enfants_Charge", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Creance_Revenu_Fiscal() As String
        Get
            Return ResourceManager.GetString("Creance_Revenu_Fiscal", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Division_Divcod is read like any other entry, and a missing entry gives Nothing with no
    ''' exception.
    ''' </summary>
    Friend Shared ReadOnly Property Division_Divcod() As String
        Get
            Return ResourceManager.GetString("Division_Divcod", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The seven DroitRestoGrille_ getters differ only in their suffix: Dim, Jeu, Lun, Mar, Mer,
    ''' Sam and Ven. They appear in alphabetical order of key, so a caller that needs another order
    ''' must arrange the labels itself.
    ''' </summary>
    Friend Shared ReadOnly Property DroitRestoGrille_Dim() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Dim", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DroitRestoGrille_Jeu() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Jeu", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DroitRestoGrille_Lun() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Lun", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DroitRestoGrille_Mar() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Mar", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DroitRestoGrille_Mer() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Mer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DroitRestoGrille_Sam() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Sam", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DroitRestoGrille_Ven() As String
        Get
            Return ResourceManager.GetString("DroitRestoGrille_Ven", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The Encaiss_ keys stand apart from the HoteRib_ keys below. Encaiss_EtabPayeur and
    ''' Encaiss_LieuCompens have no underscore inside the last word, while HoteRib_Etab_Payeur and
    ''' HoteRib_Lieu_Compens do, so an edit to the resource file must use each exact spelling.
    ''' </summary>
    Friend Shared ReadOnly Property Encaiss_DateAction() As String
        Get
            Return ResourceManager.GetString("Encaiss_DateAction", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Encaiss_Detail() As String
        Get
            Return ResourceManager.GetString("Encaiss_Detail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Encaiss_EtabPayeur() As String
        Get
            Return ResourceManager.GetString("Encaiss_EtabPayeur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Encaiss_LieuCompens() As String
        Get
            Return ResourceManager.GetString("Encaiss_LieuCompens", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Encaiss_Montant() As String
        Get
            Return ResourceManager.GetString("Encaiss_Montant", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Encaiss_NumCheque() As String
        Get
            Return ResourceManager.GetString("Encaiss_NumCheque", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Encaiss_Titulaire() As String
        Get
            Return ResourceManager.GetString("Encaiss_Titulaire", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' ForfaitModule_ repeats the same seven suffixes as DroitRestoGrille_ under its own keys. Each
    ''' of the fourteen strings can therefore hold different text.
    ''' </summary>
    Friend Shared ReadOnly Property ForfaitModule_Dim() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Dim", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ForfaitModule_Jeu() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Jeu", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ForfaitModule_Lun() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Lun", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ForfaitModule_Mar() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Mar", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ForfaitModule_Mer() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Mer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ForfaitModule_Sam() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Sam", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ForfaitModule_Ven() As String
        Get
            Return ResourceManager.GetString("ForfaitModule_Ven", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Groupe_Lib and Regime_Lib further down share the _Lib suffix but are unrelated keys looked
    ''' up independently.
    ''' </summary>
    Friend Shared ReadOnly Property Groupe_Lib() As String
        Get
            Return ResourceManager.GetString("Groupe_Lib", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Hote_Carte and Hote_Carte2 are two separate keys, and the trailing digit is part of the key
    ''' string rather than an index.
    ''' </summary>
    Friend Shared ReadOnly Property Hote_Carte() As String
        Get
            Return ResourceManager.GetString("Hote_Carte", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Hote_Carte_Expiration is its own key too, so it has to exist in the resource set
    ''' independently of Hote_Carte.
    ''' </summary>
    Friend Shared ReadOnly Property Hote_Carte_Expiration() As String
        Get
            Return ResourceManager.GetString("Hote_Carte_Expiration", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Carte2() As String
        Get
            Return ResourceManager.GetString("Hote_Carte2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Date_Sortie() As String
        Get
            Return ResourceManager.GetString("Hote_Date_Sortie", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Elenom() As String
        Get
            Return ResourceManager.GetString("Hote_Elenom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Elepre() As String
        Get
            Return ResourceManager.GetString("Hote_Elepre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Elesexe() As String
        Get
            Return ResourceManager.GetString("Hote_Elesexe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Mode() As String
        Get
            Return ResourceManager.GetString("Hote_Mode", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Naissance() As String
        Get
            Return ResourceManager.GetString("Hote_Naissance", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Hote_Photo() As String
        Get
            Return ResourceManager.GetString("Hote_Photo", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Like every getter here, it returns whatever text the resource set stores under this key, and
    ''' nothing is computed from application data.
    ''' </summary>
    Friend Shared ReadOnly Property Hote_Pwd() As String
        Get
            Return ResourceManager.GetString("Hote_Pwd", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The HoteInfos_ group is the largest in the class, and all of its entries are resolved from
    ''' the same ChampsDispo resource set and culture.
    ''' </summary>
    Friend Shared ReadOnly Property HoteInfos_Elenoet() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Elenoet", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Ereadr1() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Ereadr1", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Each _Bis key sits beside a key with the same stem, such as HoteInfos_Ereadr1 and
    ''' HoteInfos_Ereadr1_Bis. The two are looked up independently, so a missing _Bis entry yields
    ''' Nothing even when its stem exists.
    ''' </summary>
    Friend Shared ReadOnly Property HoteInfos_Ereadr1_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Ereadr1_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Ereadr2() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Ereadr2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Ereadr2_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Ereadr2_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erecld() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erecld", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erecld_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erecld_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erelcom() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erelcom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erelcom_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erelcom_Bis", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' HoteInfos_Ereno has no _Bis partner, unlike HoteInfos_Erenom and HoteInfos_Erepre around it,
    ''' so code that pairs labels by stem cannot assume a partner exists.
    ''' </summary>
    Friend Shared ReadOnly Property HoteInfos_Ereno() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Ereno", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erenom() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erenom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erenom_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erenom_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erepre() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erepre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Erepre_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Erepre_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Gsm_Tuteur() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Gsm_Tuteur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Gsm_Tuteur_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Gsm_Tuteur_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Identifiant() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Identifiant", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Ine() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Ine", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' HoteInfos_Mail1 has no _Bis partner, while HoteInfos_Mail2 has HoteInfos_Mail2_Bis, so
    ''' pairing by stem has to handle both shapes.
    ''' </summary>
    Friend Shared ReadOnly Property HoteInfos_Mail1() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Mail1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Mail2() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Mail2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Mail2_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Mail2_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Nb_Enfants_Charge() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Nb_Enfants_Charge", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Redoublant() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Redoublant", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Revenu_Fiscal() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Revenu_Fiscal", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Two more stem-and-_Bis pairs follow: HoteInfos_Tel_Bur and HoteInfos_Tel_Bur_Bis, then
    ''' HoteInfos_Tel_Dom and HoteInfos_Tel_Dom_Bis.
    ''' </summary>
    Friend Shared ReadOnly Property HoteInfos_Tel_Bur() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Tel_Bur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Tel_Bur_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Tel_Bur_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Tel_Dom() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Tel_Dom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Tel_Dom_Bis() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Tel_Dom_Bis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteInfos_Web() As String
        Get
            Return ResourceManager.GetString("HoteInfos_Web", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' HoteProfil_Self and Solde_Self at the end of the class share a suffix but are different keys
    ''' with independent text.
    ''' </summary>
    Friend Shared ReadOnly Property HoteProfil_Self() As String
        Get
            Return ResourceManager.GetString("HoteProfil_Self", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The eight HoteRib_ getters form one group in the resource set. Their keys use underscores
    ''' between words, such as HoteRib_Code_Paiement, and that spelling has to match the resource
    ''' entry exactly.
    ''' </summary>
    Friend Shared ReadOnly Property HoteRib_AutorisePrelev() As String
        Get
            Return ResourceManager.GetString("HoteRib_AutorisePrelev", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Bic() As String
        Get
            Return ResourceManager.GetString("HoteRib_Bic", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Code_Paiement() As String
        Get
            Return ResourceManager.GetString("HoteRib_Code_Paiement", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Etab_Payeur() As String
        Get
            Return ResourceManager.GetString("HoteRib_Etab_Payeur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Iban() As String
        Get
            Return ResourceManager.GetString("HoteRib_Iban", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Lieu_Compens() As String
        Get
            Return ResourceManager.GetString("HoteRib_Lieu_Compens", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Rib() As String
        Get
            Return ResourceManager.GetString("HoteRib_Rib", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property HoteRib_Titulaire() As String
        Get
            Return ResourceManager.GetString("HoteRib_Titulaire", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Opposition_Debut and Opposition_HeureDebut are separate keys, as are Opposition_Fin and
    ''' Opposition_HeureFin, so a date label and a time label can be worded differently.
    ''' </summary>
    Friend Shared ReadOnly Property Opposition_Borne() As String
        Get
            Return ResourceManager.GetString("Opposition_Borne", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Opposition_Debut() As String
        Get
            Return ResourceManager.GetString("Opposition_Debut", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Opposition_Fin() As String
        Get
            Return ResourceManager.GetString("Opposition_Fin", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Opposition_HeureDebut() As String
        Get
            Return ResourceManager.GetString("Opposition_HeureDebut", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Opposition_HeureFin() As String
        Get
            Return ResourceManager.GetString("Opposition_HeureFin", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Opposition_Raison() As String
        Get
            Return ResourceManager.GetString("Opposition_Raison", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Regime_Lib() As String
        Get
            Return ResourceManager.GetString("Regime_Lib", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The three Reservation_ keys are read the same way and are independent of each other.
    ''' </summary>
    Friend Shared ReadOnly Property Reservation_Date() As String
        Get
            Return ResourceManager.GetString("Reservation_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Reservation_Quantite() As String
        Get
            Return ResourceManager.GetString("Reservation_Quantite", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Reservation_Usage() As String
        Get
            Return ResourceManager.GetString("Reservation_Usage", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Solde_Cafet, Solde_Photocopie and Solde_Self close the class, and each returns Nothing if
    ''' its entry is absent.
    ''' </summary>
    Friend Shared ReadOnly Property Solde_Cafet() As String
        Get
            Return ResourceManager.GetString("Solde_Cafet", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Solde_Photocopie() As String
        Get
            Return ResourceManager.GetString("Solde_Photocopie", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Solde_Self() As String
        Get
            Return ResourceManager.GetString("Solde_Self", resourceCulture)
        End Get
    End Property
End Class
End Namespace
Namespace My.Resources
''' <summary>
''' Follows the same pattern for the VELRELIA.Ressources.Libelle_ImportSiecle set. Here each key is
''' a form name and a field joined by a dot, and the property name turns that dot into an
''' underscore, because a dot cannot appear in a Visual Basic identifier.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Libelle_ImportSiecle
    
    ''' <summary>
    ''' A separate cache from ChampsDispo's, so reading a label here opens only this resource set.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Independent of ChampsDispo.Culture: setting one does not change the other.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    ''' <summary>
    ''' Shared-only access, like the other classes, so the constructor is never needed to read a
    ''' label.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' The first read of any property in this class builds the manager, and later reads go
            ' straight to the return.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name is VELRELIA.Ressources.Libelle_ImportSiecle. A mismatch with the
                ' embedded name shows up as MissingManifestResourceException on the first label
                ' read, not here.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_ImportSiecle", GetType(Libelle_ImportSiecle).Assembly)
                resourceMan = temp
            End If
            ' One manager per class is reused for all thirteen properties below.
            Return resourceMan
        End Get
    End Property
    
    ''' <summary>
    ''' Pins only this class's culture. The other classes keep following their own setting or
    ''' CurrentUICulture.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Applies to the next getter call. Nothing already returned is changed.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked example: frmAfficherAnomalies_hote_elenom asks for the key
    ''' frmAfficherAnomalies.hote_elenom. If the resource entry were renamed with an underscore in
    ''' place of the dot, this getter would return Nothing without raising an exception.
    ''' </summary>
    Friend Shared ReadOnly Property frmAfficherAnomalies_hote_elenom() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.hote_elenom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmAfficherAnomalies_hote_elepre() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.hote_elepre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmAfficherAnomalies_hote_naissance() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.hote_naissance", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmAfficherAnomalies_hoteinfos_elenoet() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.hoteinfos_elenoet", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmAfficherAnomalies_hoteinfos_ine() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.hoteinfos_ine", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The raison and source keys use the same frmAfficherAnomalies prefix, so all seven labels
    ''' with that prefix come from this one resource set.
    ''' </summary>
    Friend Shared ReadOnly Property frmAfficherAnomalies_raison() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.raison", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmAfficherAnomalies_source() As String
        Get
            Return ResourceManager.GetString("frmAfficherAnomalies.source", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The frmImportsPrecedents keys form a second group in the same set. The prefix only groups
    ''' keys: ResourceManager treats the whole string, dot included, as one name and does not
    ''' resolve it to any form.
    ''' </summary>
    Friend Shared ReadOnly Property frmImportsPrecedents_dateimport() As String
        Get
            Return ResourceManager.GetString("frmImportsPrecedents.dateimport", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmImportsPrecedents_etab() As String
        Get
            Return ResourceManager.GetString("frmImportsPrecedents.etab", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmImportsPrecedents_fichiereleves() As String
        Get
            Return ResourceManager.GetString("frmImportsPrecedents.fichiereleves", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The fichiereleves, fichieriban and fichierjours keys differ only after the prefix, and each
    ''' needs its own entry.
    ''' </summary>
    Friend Shared ReadOnly Property frmImportsPrecedents_fichieriban() As String
        Get
            Return ResourceManager.GetString("frmImportsPrecedents.fichieriban", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmImportsPrecedents_fichierjours() As String
        Get
            Return ResourceManager.GetString("frmImportsPrecedents.fichierjours", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmImportsPrecedents_rapportfin() As String
        Get
            Return ResourceManager.GetString("frmImportsPrecedents.rapportfin", resourceCulture)
        End Get
    End Property
End Class
End Namespace
Namespace My.Resources
''' <summary>
''' Holds two message strings under their own base name. These messages and the field labels in
''' Libelle_ImportSiecle are therefore loaded and localized as separate sets.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Message_ImportSiecle
    
    ''' <summary>
    ''' Manager for the Message_ImportSiecle set only, created on the first read of either property.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Culture for this class alone, Nothing until set.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' The same first-use check as the other classes, so an unused message class costs
            ' nothing at startup.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name must match VELRELIA.Ressources.Message_ImportSiecle exactly, or
                ' the first message read throws MissingManifestResourceException.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Message_ImportSiecle", GetType(Message_ImportSiecle).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Changes the language only for these two messages.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' The text comes back exactly as stored. The getter applies no String.Format, so a caller that
    ''' needs values inside the message must format it itself.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_import() As String
        Get
            Return ResourceManager.GetString("frmMain.import", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The frmMain.MsgBoxTermine key is looked up here. A key with the same text in another class's
    ''' set is a different entry.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_MsgBoxTermine() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxTermine", resourceCulture)
        End Get
    End Property
End Class
End Namespace
Namespace My.Resources
''' <summary>
''' Same lookup pattern over VELRELIA.Ressources.Libelle_VelreliaMdpSecret, with eleven frmMain.*
''' keys. A frmMain key with the same text in another class never collides, because each class reads
''' its own resource set.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Libelle_VelreliaMdpSecret
    
    ''' <summary>
    ''' Cached manager for this set, separate from those of the other six classes.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Per-class culture, Nothing by default, so this class follows CurrentUICulture until a
    ''' culture is set.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Built on the first label read, like the other managers.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name includes the class name Libelle_VelreliaMdpSecret. Renaming the
                ' class without renaming the embedded resource would break every lookup in it.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_VelreliaMdpSecret", GetType(Libelle_VelreliaMdpSecret).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Takes effect for the eleven getters below on their next call.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each getter in this group returns the text for its frmMain key, or Nothing if the entry is
    ''' absent.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_bloque() As String
        Get
            Return ResourceManager.GetString("frmMain.bloque", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_code_2p5() As String
        Get
            Return ResourceManager.GetString("frmMain.code_2p5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_contrat_logiciel_ok() As String
        Get
            Return ResourceManager.GetString("frmMain.contrat_logiciel_ok", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_cp() As String
        Get
            Return ResourceManager.GetString("frmMain.cp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_email() As String
        Get
            Return ResourceManager.GetString("frmMain.email", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_nom_etab() As String
        Get
            Return ResourceManager.GetString("frmMain.nom_etab", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Returns only the text stored under frmMain.pwd in the resource set, not any value entered or
    ''' held by the application.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_pwd() As String
        Get
            Return ResourceManager.GetString("frmMain.pwd", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_rne() As String
        Get
            Return ResourceManager.GetString("frmMain.rne", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_solde() As String
        Get
            Return ResourceManager.GetString("frmMain.solde", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_type_etab() As String
        Get
            Return ResourceManager.GetString("frmMain.type_etab", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_ville() As String
        Get
            Return ResourceManager.GetString("frmMain.ville", resourceCulture)
        End Get
    End Property
End Class
End Namespace
Namespace My.Resources
''' <summary>
''' Same pattern for VELRELIA.Ressources.Libelle_RecapInstall, with eight frmRecapInstall.* keys.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Libelle_RecapInstall
    
    ''' <summary>
    ''' Manager for this set, created on the first property read and kept for the application
    ''' domain.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' This class's culture, independent of the other classes.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' The first-use check means the set is opened only if a label here is actually read.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The embedded resource name has to be VELRELIA.Ressources.Libelle_RecapInstall
                ' for any of these getters to find text.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_RecapInstall", GetType(Libelle_RecapInstall).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Setting the culture here leaves the other classes' cultures untouched.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Key casing is mixed in this set: appli and borne are lower case, while DateModif, Fichier
    ''' and the rest are capitalized. ResourceManager matches keys case-sensitively by default, so
    ''' each literal must match the resource file exactly.
    ''' </summary>
    Friend Shared ReadOnly Property frmRecapInstall_appli() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.appli", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecapInstall_borne() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.borne", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecapInstall_DateModif() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.DateModif", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecapInstall_Fichier() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.Fichier", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecapInstall_Local() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.Local", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecapInstall_Serveur() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.Serveur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecapInstall_TypeFichier() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.TypeFichier", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The frmRecapInstall.Version key is read the same way as the others. A missing entry gives
    ''' Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property frmRecapInstall_Version() As String
        Get
            Return ResourceManager.GetString("frmRecapInstall.Version", resourceCulture)
        End Get
    End Property
End Class
End Namespace
Namespace My.Resources
''' <summary>
''' Same pattern for VELRELIA.Ressources.Libelle_RemoteManager. The keys are labels, while
''' Message_RemoteManager holds the messages under a separate base name.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Libelle_RemoteManager
    
    ''' <summary>
    ''' Cached manager for the Libelle_RemoteManager set only.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Per-class culture, Nothing until set.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Built lazily on the first label read.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name VELRELIA.Ressources.Libelle_RemoteManager must match the embedded
                ' resource, or the first read throws MissingManifestResourceException.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Libelle_RemoteManager", GetType(Libelle_RemoteManager).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Affects only the twelve getters of this class.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ten frmMain.* labels and then two frmRecupPcCfg.* labels share one resource set. The prefix
    ''' only groups the keys inside that set.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_connect_to_network() As String
        Get
            Return ResourceManager.GetString("frmMain.connect_to_network", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_date_time() As String
        Get
            Return ResourceManager.GetString("frmMain.date_time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_nbpccfg() As String
        Get
            Return ResourceManager.GetString("frmMain.nbpccfg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_numupdatets() As String
        Get
            Return ResourceManager.GetString("frmMain.numupdatets", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_oui() As String
        Get
            Return ResourceManager.GetString("frmMain.oui", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_pc_connexion() As String
        Get
            Return ResourceManager.GetString("frmMain.pc_connexion", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_pc_ipaddress() As String
        Get
            Return ResourceManager.GetString("frmMain.pc_ipaddress", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_pc_nom() As String
        Get
            Return ResourceManager.GetString("frmMain.pc_nom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_pc_started() As String
        Get
            Return ResourceManager.GetString("frmMain.pc_started", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_version_ts() As String
        Get
            Return ResourceManager.GetString("frmMain.version_ts", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The frmRecupPcCfg keys come from the same set and culture as the frmMain keys above.
    ''' </summary>
    Friend Shared ReadOnly Property frmRecupPcCfg_pccfg_date_modif() As String
        Get
            Return ResourceManager.GetString("frmRecupPcCfg.pccfg_date_modif", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmRecupPcCfg_pccfg_nom() As String
        Get
            Return ResourceManager.GetString("frmRecupPcCfg.pccfg_nom", resourceCulture)
        End Get
    End Property
End Class
End Namespace
Namespace My.Resources
''' <summary>
''' Same pattern for VELRELIA.Ressources.Message_RemoteManager, with eleven frmMain.MsgBox* keys and
''' two frmRecupPcCfg.MsgBox* keys.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Message_RemoteManager
    
    ''' <summary>
    ''' Manager for the message set, separate from the one in Libelle_RemoteManager, so labels and
    ''' messages can be localized separately.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Per-class culture. Setting Libelle_RemoteManager.Culture does not change it.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Built on the first message read and then reused.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name must match VELRELIA.Ressources.Message_RemoteManager exactly.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELRELIA.Ressources.Message_RemoteManager", GetType(Message_RemoteManager).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Takes effect for the thirteen message getters on their next call.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each getter returns raw text with no formatting. Values the message should contain have to
    ''' be inserted by the caller.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_MsgBoxCmdOk() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxCmdOk", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This getter and the next only supply confirmation text. They do not show a dialog or wait
    ''' for an answer.
    ''' </summary>
    Friend Shared ReadOnly Property frmMain_MsgBoxConfirmRestartPC() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxConfirmRestartPC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxConfirmStopPC() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxConfirmStopPC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxEnvoiMessage() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxEnvoiMessage", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxFileError() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxFileError", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxIpInvalide() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxIpInvalide", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxMacAddressHS() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxMacAddressHS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxReveilPc() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxReveilPc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxSelectNomPc() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxSelectNomPc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxSucces() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxSucces", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property frmMain_MsgBoxSupprNomPc() As String
        Get
            Return ResourceManager.GetString("frmMain.MsgBoxSupprNomPc", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The two frmRecupPcCfg messages come from the same set and culture as the frmMain messages
    ''' above.
    ''' </summary>
    Friend Shared ReadOnly Property frmRecupPcCfg_MsgBoxSelectFichierCfg() As String
        Get
            Return ResourceManager.GetString("frmRecupPcCfg.MsgBoxSelectFichierCfg", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' As with every getter in the file, a missing key returns Nothing, while a missing resource
    ''' set throws MissingManifestResourceException on the first read in this class.
    ''' </summary>
    Friend Shared ReadOnly Property frmRecupPcCfg_MsgBoxSupprFichierCfg() As String
        Get
            Return ResourceManager.GetString("frmRecupPcCfg.MsgBoxSupprFichierCfg", resourceCulture)
        End Get
    End Property
End Class
End Namespace
